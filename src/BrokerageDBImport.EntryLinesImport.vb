' Copies customs entry line items from the ce table into the application's line items through
' update_entry_items, with one call per ce row. The import reads every entry number from
' data_entryheader on its own short-lived connection. For each entry it reads that entry's ce
' rows, and for each row the matching vehicles row by entry number and line number, over the
' form's myconnection. Before each call it cleans the row: DBNull columns become empty strings,
' zeros or default codes, a long item description is split at its "Preceeding:" marker, and
' vehicle fields are filled or reset. One message box is shown after all entries are processed.
Imports MySql.Data.MySqlClient
Imports System.Math
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public Class BrokerageDBImport
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Locals are declared once and reused for every ce row, so each per-row value must be
    ''' reassigned on every pass. An exception from any query or from update_entry_items ends the
    ''' whole import, and rows already handed over stay handed over.
    ''' </summary>
    Private Sub import_entry_lines()

        Dim lineno As String = ""
        Dim pbrokerages As Integer = 0
        Dim pexportcountries As String = ""
        Dim pruleno As Integer = 0
        Dim pentrynumber As Integer = 0
        Dim pline As Integer = 0
        Dim vin As String = ""
        Dim vinclass As String = ""
        Dim ftyp As String = ""
        Dim engsize As String = ""
        Dim pdistance As Double = 0
        Dim pgrosswgt As Integer = 0
        Dim dvwe As String = ""
        Dim pfrom As String = ""
        Dim ppassengers As Integer = 0
        Dim pitemcount As Integer = 0
        Dim pto As String = ""
        Dim rem_desc As String = ""
        Dim poper As String = ""
        Dim phsnum As String = ""
        ' Record status is fixed at "X" for every imported line and is passed near the end of the
        ' argument list.
        Dim precordstatus As String = "X"
        Dim ipage As Integer = 0
        Dim pbzcost As Decimal = 0
        Dim pgoodsdesc As String = ""
        Dim porigindesc As String = ""

        Dim strsql As String
        Dim vehdataset, cetable As DataTable

        Dim fldvalues As String

        fldvalues = "select entry_no from data_entryheader"
        Dim entrysqlconn As MySqlConnection
        ' A separate connection serves only the header list. The Finally closes it even when
        ' select_records throws, and the exception still propagates, so the loop below never runs
        ' with a Nothing dataset.
        entrysqlconn = New MySqlConnection(get_connection_string())
        entrysqlconn.Open()

        Dim entryset As DataSet = Nothing
        Try
            entryset = select_records(fldvalues, entrysqlconn)
        Finally
            entrysqlconn.Close()
        End Try
        Dim rowquery As String = ""


        ' Entries are processed in the order data_entryheader returns them. An entry with no ce
        ' rows produces no update_entry_items call.
        For Each rw As DataRow In entryset.Tables(0).Rows

            rowquery = "select * from ce where entry_no = " & rw.Item("entry_no")
            ' The ce and vehicles lookups go through myconnection rather than entrysqlconn, which
            ' is already closed at this point.
            cetable = select_records(rowquery, myconnection).Tables(0)

            For Each ceR As DataRow In cetable.Rows

                With ceR
                    pentrynumber = .Item("entry_no")
                    ' convert_multiple turns the raw multiple column into the integer that is
                    ' later passed as pbrokerages.
                    pbrokerages = convert_multiple(.Item("multiple"))
                    pline = .Item("line_no")
                    ' Null text columns become empty strings and a null source_entry becomes page
                    ' 0, so later string and numeric uses never meet DBNull.
                    pgoodsdesc = IIf(IsDBNull(.Item("item_description")), "", .Item("item_description"))
                    porigindesc = IIf(IsDBNull(.Item("preceeding")), "", .Item("preceeding"))
                    ipage = IIf(IsDBNull(.Item("source_entry")), 0, .Item("source_entry"))
                    lineno = IIf(IsDBNull(.Item("exemption_id")), "", .Item("exemption_id"))
                    ' divide the goods description and origin description into two parts if necessary
                    If Len(pgoodsdesc) > 75 Then
                        ' A description is split only when it is over 75 characters and contains
                        ' the marker. A long description without the marker is kept whole, with
                        ' its origin taken from the preceeding column.
                        If .Item("item_description").Contains("Preceeding:") = True Then
                            Dim itemtext As String = .Item("item_description")
                            ' Example: for "Cotton shirts ... Preceeding: XX", the goods text ends
                            ' just before the marker. Because the marker is 11 characters long,
                            ' the country text is " XX", with its leading space kept.
                            Dim goodsdesc As String = itemtext.Substring(0, itemtext.IndexOf("Preceeding:"))
                            Dim countrydesc As String = itemtext.Substring(itemtext.IndexOf("Preceeding:") + 11)
                            pgoodsdesc = goodsdesc
                            ' Text after the marker fills the origin only when the preceeding
                            ' column was null or empty; a non-empty column value takes priority.
                            If porigindesc = "" Then
                                porigindesc = countrydesc
                            Else
                                ' do nothing ,
                            End If
                        End If
                    Else
                        ' Short descriptions keep their full text and take the origin straight
                        ' from the preceeding column.
                        porigindesc = IIf(IsDBNull(.Item("preceeding")), "", .Item("preceeding"))
                    End If
                    ' The vehicle lookup uses the outer entry number together with this row's line
                    ' number, so a vehicle is paired on both keys.
                    strsql = "select * from vehicles where entry_no = " & rw.Item("entry_no") & " and line_no = " & pline & ""

                    vehdataset = select_records(strsql, myconnection).Tables(0)
                    If vehdataset.Rows.Count > 0 Then
                        ' Only the first matching vehicles row is read, and any others for the
                        ' same entry and line are ignored. Each column is copied into the local
                        ' assigned beside it, with null text as empty and null numbers as 0.
                        With vehdataset.Rows(0)
                            vin = IIf(IsDBNull(.Item("vin")), "", .Item("vin"))
                            vinclass = IIf(IsDBNull(.Item("veh_year")), "", .Item("veh_year"))
                            ftyp = IIf(IsDBNull(.Item("make")), "", .Item("make"))
                            engsize = IIf(IsDBNull(.Item("color")), "", .Item("color"))
                            pdistance = IIf(IsDBNull(.Item("mileage")), 0, .Item("mileage"))
                            pgrosswgt = IIf(IsDBNull(.Item("gvw")), 0, .Item("gvw"))
                            dvwe = IIf(IsDBNull(.Item("eng_cap")), "", .Item("eng_cap"))
                            pfrom = IIf(IsDBNull(.Item("veh_class")), "", .Item("veh_class"))
                            ppassengers = IIf(IsDBNull(.Item("pass_cap")), 0, .Item("pass_cap"))
                            pto = IIf(IsDBNull(.Item("licence")), "", .Item("licence"))
                            rem_desc = IIf(IsDBNull(.Item("bill_sale")), "", .Item("bill_sale"))
                            poper = IIf(IsDBNull(.Item("vtyp")), "", .Item("vtyp"))
                            phsnum = IIf(IsDBNull(.Item("eng_size")), "", .Item("eng_size"))
                        End With
                    Else
                        ' Without this reset, a line with no vehicle row would reuse the previous
                        ' line's vehicle values, because these locals live across iterations.
                        vin = "" : vinclass = "" : ftyp = "" : engsize = ""
                        pdistance = 0 : pgrosswgt = 0 : dvwe = "" : pfrom = ""
                        ppassengers = 0 : pto = "" : rem_desc = "" : poper = "" : phsnum = ""
                    End If

                    ' Every ce row is passed with "ADDITION" as the first argument. Null columns
                    ' fall back to empty or 0, except carton description "CS", currency "USD",
                    ' regime "IM4", cpc "4000", country "US", nation status "MFN", and rrd and
                    ' calculation modes "D". The literal zeros, "Y", "P", 1 and empty strings fill
                    ' positions that the ce row does not supply, and main.musername is passed as
                    ' the user.
                    update_entry_items("ADDITION", "", _
                    IIf(IsDBNull(ceR.Item("stock_no")), "", ceR.Item("stock_no")), _
                    IIf(IsDBNull(ceR.Item("hsnum")), "", ceR.Item("hsnum")), _
                    IIf(IsDBNull(ceR.Item("placeorder")), 0, ceR.Item("placeorder")), _
                    pgoodsdesc, _
                    IIf(IsDBNull(ceR.Item("wgt_gr")), 0, ceR.Item("wgt_gr")), _
                    IIf(IsDBNull(ceR.Item("wgt_net")), 0, ceR.Item("wgt_net")), _
                    IIf(IsDBNull(ceR.Item("cartondesc")), "CS", ceR.Item("cartondesc")),
                    IIf(IsDBNull(ceR.Item("valuefob")), 0, ceR.Item("valuefob")),
                    IIf(IsDBNull(ceR.Item("add_chg")), 0, ceR.Item("add_chg")),
                    IIf(IsDBNull(ceR.Item("discount")), 0, ceR.Item("discount")),
                    IIf(IsDBNull(ceR.Item("currency_type")), "USD", ceR.Item("currency_type")),
                    IIf(IsDBNull(ceR.Item("currency_rate")), 0, ceR.Item("currency_rate")),
                    IIf(IsDBNull(ceR.Item("ce_regime")), "IM4", ceR.Item("ce_regime")),
                    IIf(IsDBNull(ceR.Item("cpc")), "4000", ceR.Item("cpc")), lineno, _
                    IIf(IsDBNull(ceR.Item("supp_weight")), 0, ceR.Item("supp_weight")),
                    IIf(IsDBNull(ceR.Item("supp_description")), "", ceR.Item("supp_description")), pbrokerages, _
                    IIf(IsDBNull(ceR.Item("inv_group")), 0, ceR.Item("inv_group")), _
                    IIf(IsDBNull(ceR.Item("country")), "US", ceR.Item("country")), pexportcountries,
                    porigindesc,
                    IIf(IsDBNull(ceR.Item("inv_num")), "", ceR.Item("inv_num")),
                    IIf(IsDBNull(ceR.Item("invoice_page")), 0, ceR.Item("invoice_page")),
                    IIf(IsDBNull(ceR.Item("order_no")), "", ceR.Item("order_no")),
                    IIf(IsDBNull(ceR.Item("license_no")), "", ceR.Item("license_no")), _
                    IIf(IsDBNull(ceR.Item("id_rate")), 0, ceR.Item("id_rate")),
IIf(IsDBNull(ceR.Item("st_rate")), 0, ceR.Item("st_rate")), _
IIf(IsDBNull(ceR.Item("et_rate")), 0, ceR.Item("et_rate")),
IIf(IsDBNull(ceR.Item("rrd_rate")), 0, ceR.Item("rrd_rate")),
IIf(IsDBNull(ceR.Item("nation_status")), "MFN", ceR.Item("nation_status")),
IIf(IsDBNull(ceR.Item("rrd_units")), 0, ceR.Item("rrd_units")), _
IIf(IsDBNull(ceR.Item("rrd_mode")), "D", ceR.Item("rrd_mode")),
IIf(IsDBNull(ceR.Item("supp_weight_unit")), "", ceR.Item("supp_weight_unit")), pruleno,
IIf(IsDBNull(ceR.Item("pct_exempt")), 0, ceR.Item("pct_exempt")), 0.0, 0.0, 0.0,
IIf(IsDBNull(ceR.Item("calculation_mode")), "D", ceR.Item("calculation_mode")), _
IIf(IsDBNull(ceR.Item("supp_quantity")), 0, ceR.Item("supp_quantity")),
vin, vinclass, ftyp, engsize, pdistance, pgrosswgt, dvwe, pfrom, ppassengers, pto, rem_desc, pbzcost, poper, phsnum,
IIf(IsDBNull(ceR.Item("wse")), 0, ceR.Item("wse")), pentrynumber, 0, _
    IIf(IsDBNull(ceR.Item("numcartons")), 0, ceR.Item("numcartons")), 0,
                    convert_date_to_string(ceR.Item("invoice_date")), "", main.musername, precordstatus, ipage, 0.0, 0, 0,
                    IIf(IsDBNull(ceR.Item("valuecif")), 0, ceR.Item("valuecif")),
                    IIf(IsDBNull(ceR.Item("duty")), 0, ceR.Item("duty")),
                    IIf(IsDBNull(ceR.Item("duty_st")), 0, ceR.Item("duty_st")),
                    IIf(IsDBNull(ceR.Item("duty_rr")), 0, ceR.Item("duty_rr")),
                    IIf(IsDBNull(ceR.Item("duty_et")), 0, ceR.Item("duty_et")),
                    IIf(IsDBNull(ceR.Item("freight")), 0, ceR.Item("freight")),
                    IIf(IsDBNull(ceR.Item("bz_cost")), 0, ceR.Item("bz_cost")),
                    IIf(IsDBNull(ceR.Item("land_cost")), 0, ceR.Item("land_cost")),
                    pline, "Y", "P", 1, 0.0, 0.0, 0, "", "", "")


                End With
            Next
        Next
        ' Shown once, after every entry and all of its ce rows have been handled.
        MessageBox.Show(" records have been imported into the line items table.", "Imported ce table", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


End Class
