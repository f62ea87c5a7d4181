' Declares the value structures used for duty, tax, supplementary-quantity and cost-ratio figures,
' together with database and import helpers in the shared utilities module. Most helpers build a
' query or stored-procedure name plus parallel arrays of parameter names and string values, and
' pass them to DataAccessLayer.generic_dataset. Hs-number relinking reads rows from
' missing_hsnumbers and sends each stock/tariff pair to update_inventory. The spreadsheet import
' reads the first worksheet row by row. For each stock number not already in cat_inventory, it
' checks the tariff against cat_tariff_book and then calls sp_cat_inventory to add the item.
Imports MySql.Data.MySqlClient
Partial Module utilities
    ''' <summary>
    ''' Five duties each have a full amount, an exemption and a due amount, but the admin and social
    ''' fees have only a single field with no exemption or due counterpart.
    ''' </summary>
    Public Structure duties_array
        Dim mimport_duty As Double
        Dim menvironmental_tax As Double
        Dim mexcise_duties As Double
        Dim mrevenue_replacement_duties As Double
        Dim mgross_sales_tax As Double
        Dim madmin_fee As Double
        Dim msocial_fee As Double
        Dim mimport_duty_exemptions As Double
        Dim menvironmental_tax_exemptions As Double
        Dim mexcise_duties_exemptions As Double
        Dim mrevenue_replacement_exemptions As Double
        Dim mgross_sales_tax_exemptions As Double

        Dim mimport_duty_due As Double
        Dim menvironmental_tax_due As Double
        Dim mexcise_duties_due As Double
        Dim mrevenue_replacement_due As Double
        Dim mgross_sales_tax_due As Double
    End Structure
    ''' <summary>
    ''' Holds the figures for one tax, identified by the integer tax_type: the full amount, the
    ''' exemption and the amount due.
    ''' </summary>
    Public Structure calculated_taxes
        Dim tax_type As Integer
        Dim full_tax As Double
        Dim exemption As Double
        Dim taxes_due As Double
    End Structure
    Public Structure supplementary_quantities
        Dim msupp_weight As Double
        Dim msupp_weightdesc As String
        Dim msupp_quantity As Double
        Dim msupp_quantitydesc As String
    End Structure
    Public Structure entry_ratios
        Dim BZ_Value As Decimal
        Dim BZ_Ratio As Decimal
        Dim FRT_ratio As Decimal
        Dim INS_ratio As Decimal
        Dim DRA_ratio As Decimal
        Dim OTH_ratio As Decimal
    End Structure

    Public Class MemoryManagement
        ''' <summary>
        ''' Win32 call used below; passing -1 for both the minimum and maximum sizes asks Windows to
        ''' trim as much of the process working set as it can.
        ''' </summary>
        Private Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal process As IntPtr,
                ByVal minimumWorkingSetSize As Integer, ByVal maximumWorkingSetSize As Integer) As Integer
        ''' <summary>
        ''' Collects garbage and waits for finalizers before trimming, so objects released by
        ''' finalization are gone before pages are given back. The trim is attempted only on
        ''' NT-family platforms, where the kernel32 call exists.
        ''' </summary>
        Public Shared Sub FlushMemory()
            GC.Collect()
            GC.WaitForPendingFinalizers()

            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                SetProcessWorkingSetSize(System.Diagnostics.Process.GetCurrentProcess().Handle, -1, -1)
            End If
        End Sub
    End Class
    Public Sub relink_hsnumbers()
        Dim mstock_no As String = ""
        Dim mtariff_no As String = ""
        Dim mdsiv As DataSet

        Dim msql_command As String
        msql_command = "select * from missing_hsnumbers"

        Dim myconnection As New MySqlConnection(get_connection_string)
        Dim mparams() As String = {}
        Dim mvalues() As String = {}
        mdsiv = DataAccessLayer.generic_dataset(CommandType.Text, msql_command, mparams, mvalues)

        ' Each row must supply both stock_no and tariff_no; the rows are applied one at a time, so
        ' earlier updates remain if a later one fails.
        For Each mrow As DataRow In mdsiv.Tables(0).Rows
            mstock_no = mrow.Item("stock_no")
            mtariff_no = mrow.Item("tariff_no")
            update_inventory(mstock_no, mtariff_no)
        Next
    End Sub
    ''' <summary>
    ''' Parameterised update of the tariff on every cat_inventory row with the given stock number;
    ''' if no row matches, nothing changes and no error is raised here.
    ''' </summary>
    Public Sub update_inventory(ByVal mstock_number As String, ByVal mtariff_number As String)
        Dim msql_command As String
        Dim mparams() As String = {"@mstock_no", "@mtariff_no"}
        Dim mvalues() As String = {mstock_number, mtariff_number}
        msql_command = "update cat_inventory set tariff_no = @mtariff_no where stock_no = @mstock_no"
        DataAccessLayer.generic_dataset(CommandType.Text, msql_command, mparams, mvalues)
    End Sub
    Public Sub get_previous_cost(ByVal mentry_no As Integer, ByVal mstock_no As String)
        Dim mrow_stock_no As String = ""
        Dim mtariff_no As String = ""
        Dim mdsiv As DataSet

        Dim msql_command As String
        msql_command = "select * from missing_hsnumbers"

        Dim myconnection As New MySqlConnection(get_connection_string)
        Dim mparams() As String = {}
        Dim mvalues() As String = {}
        ' Runs the stored procedure without passing any parameters, then applies each returned
        ' stock_no/tariff_no pair through update_inventory, just as relink_hsnumbers does.
        mdsiv = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_get_previous_cost", mparams, mvalues)

        For Each mrow As DataRow In mdsiv.Tables(0).Rows
            mrow_stock_no = mrow.Item("stock_no")
            mtariff_no = mrow.Item("tariff_no")
            update_inventory(mrow_stock_no, mtariff_no)
        Next
    End Sub
    ''' <summary>
    ''' Returns last_invoice when the header has one and falls back to invoice_number otherwise. For
    ''' example, invoice_number "A1" with a null last_invoice gives "A1", while last_invoice "A3"
    ''' gives "A3". The entry must exist, because Rows(0) fails on an empty result.
    ''' </summary>
    Function get_invoice_number(ByVal mentry_number As Integer) As String
        Dim mdsinv As DataSet
        Dim mparams(0) As String
        Dim mvals(0) As String
        Dim msql_command As String

        mparams(0) = "@mentry_no"
        mvals(0) = mentry_number
        msql_command = "select invoice_number, last_invoice "
        msql_command = msql_command & " from data_entryheader where entry_no = @mentry_no"
        mdsinv = DataAccessLayer.generic_dataset(CommandType.Text, msql_command, mparams, mvals)
        ' Appending "" turns a database null into an empty string, so the comparison below treats
        ' null and blank the same way.
        Dim minv_num As String = mdsinv.Tables(0).Rows(0).Item("invoice_number") & ""
        Dim mlast_invoice As String = mdsinv.Tables(0).Rows(0).Item("last_invoice") & ""
        If mlast_invoice = "" Then
            Return minv_num
        Else
            Return mlast_invoice
        End If
    End Function
    Public Function sp_temp_cost_sheet(ByVal moperation As String, ByVal mentry_number As Integer, _
                                   ByVal mcreated_by As String, mexchange_rate As Decimal, _
                                   ByVal mline_number As Integer, ByVal mwholesale_rate As Decimal, _
                                       ByVal minbond_rate As Decimal) As DataSet
        ' Names and values are matched by position, so both arrays must keep the same order. The
        ' numeric and decimal arguments are converted to strings when the value array is built.
        Dim mparamnames() As String = {"moperation", "mentry_number", "mcreated_by", "mexchange_rate", "mline_number", "mwholesale_rate", "minbond_rate"}
        Dim mparamvalues() As String = {moperation, mentry_number, mcreated_by, mexchange_rate, mline_number, mwholesale_rate, minbond_rate}
        Dim mdsadjusters As DataSet = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_temp_cost_sheet", mparamnames, mparamvalues)
        Return mdsadjusters
    End Function
    Public Function sp_get_cover_sheet(ByVal mentry_number As Integer) As DataSet
        Dim mparamnames() As String = {"mentry_number"}
        Dim mparamvalues() As String = {mentry_number}
        Dim mdsadjusters As DataSet = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_get_cover_sheet", mparamnames, mparamvalues)
        Return mdsadjusters
    End Function

    ''' <summary>
    ''' Despite the name, the file is opened through Excel interop, so any format Excel can open
    ''' works, and only the first worksheet is read. Existing stock numbers are skipped rather than
    ''' updated, so re-running an import adds only items that are new.
    ''' </summary>
    Public Sub import_invent_from_csv(ByVal mfile_name As String)
        Dim myconnection As New MySqlConnection(get_connection_string)
        Dim mobjXLapp As Microsoft.Office.Interop.Excel.Application
        Dim mexcelfilename As String
        Dim mcolheader As Integer

        Dim mstock_no As String
        Dim mdescription As String
        Dim mclass_code As String
        Dim mremarks As String
        Dim mnet_weight As Decimal
        Dim mgross_weight As Decimal

        Dim msupp_weightdesc As String
        Dim mwholesaleprice As Decimal
        Dim masycuda_number As String

        mexcelfilename = mfile_name
        mobjXLapp = New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim mobjBook As Microsoft.Office.Interop.Excel.Workbook
        mobjBook = mobjXLapp.Workbooks.Open(mexcelfilename)
        Dim mxlsheet As Microsoft.Office.Interop.Excel.Worksheet
        mxlsheet = mobjBook.Worksheets(1)
        mcolheader = 0

        mstock_no = ""
        Dim mtariff_code As String = ""
        Dim mclass_code_only As String = ""
        mdescription = ""
        mclass_code = ""
        mnet_weight = 0
        mgross_weight = 0
        mwholesaleprice = 0
        msupp_weightdesc = ""
        Dim msql_command As String = ""
        mremarks = ""
        Dim mmeasure_box As Decimal = 0
        masycuda_number = ""
        Dim mcategory_code As String = ""
        Dim mimport_duty As Decimal = 0
        Dim medt_rate As Decimal = 0
        Dim mremarks2 As String = ""
        Dim mwarranty As String = ""
        Dim mremarks3 As String = ""
        Dim msale_price As Decimal = 0
        Dim mrows_count As Integer = 0

        mxlsheet = mobjBook.Worksheets(1)
        ' Rows.Count is the full row capacity of the worksheet, not the used range. The loop
        ' therefore visits every row and relies on the empty-first-column check to skip the unused
        ' ones.
        mrows_count = mxlsheet.Rows.Count

        ' From here on, any runtime error jumps to L0, which resumes at the statement after the
        ' failing one. A bad cell or failed query therefore does not stop the import, and the loop
        ' carries on with whatever values the variables already hold.
        On Error GoTo L0
        For i As Integer = 1 To mrows_count
            If CStr(mxlsheet.Cells(i, 1).Value) <> "" Then
                ' The stock number is trimmed on both sides, so cells that differ only by
                ' surrounding spaces map to the same item.
                mstock_no = LTrim(RTrim(mxlsheet.Cells(i, 1).Value & "")) & ""
                mdescription = mxlsheet.Cells(i, 4).Value & ""
                mclass_code = mxlsheet.Cells(i, 34).Value & ""
                mtariff_code = mxlsheet.Cells(i, 38).value & ""
                ' Each numeric column follows the same pattern: the \N marker or non-numeric text
                ' becomes 0. Only text that passes IsNumeric reaches the implicit
                ' string-to-Decimal conversion, which follows the current culture's number format.
                If CStr(mxlsheet.Cells(i, 35).Value & "") = "\N" Then
                    mnet_weight = 0
                Else
                    If IsNumeric(CStr(mxlsheet.Cells(i, 35).Value & "")) Then
                        mnet_weight = CStr(mxlsheet.Cells(i, 35).Value & "")
                    Else
                        mnet_weight = 0
                    End If
                End If
                If CStr(mxlsheet.Cells(i, 36).Value & "") = "\N" Then
                    mgross_weight = 0
                Else
                    If IsNumeric(CStr(mxlsheet.Cells(i, 36).Value & "")) Then
                        mgross_weight = CStr(mxlsheet.Cells(i, 36).Value & "")
                    Else
                        mgross_weight = 0
                    End If
                End If
                If CStr(mxlsheet.Cells(i, 37).Value & "") = "\N" Then
                    mwholesaleprice = 0
                Else
                    If IsNumeric(CStr(mxlsheet.Cells(i, 37).Value & "")) Then
                        mwholesaleprice = CStr(mxlsheet.Cells(i, 37).Value & "")
                    Else
                        mwholesaleprice = 0
                    End If
                End If
                msupp_weightdesc = mxlsheet.Cells(i, 45).value & ""
                mremarks = mxlsheet.Cells(i, 46).value & ""
                If CStr(mxlsheet.Cells(i, 47).Value & "") = "\N" Then
                    mmeasure_box = 0
                Else
                    If IsNumeric(CStr(mxlsheet.Cells(i, 47).Value & "")) Then
                        mmeasure_box = CStr(mxlsheet.Cells(i, 47).Value & "")
                    Else
                        mmeasure_box = 0
                    End If
                End If
                masycuda_number = mxlsheet.Cells(i, 48).value & ""
                If CStr(mxlsheet.Cells(i, 49).Value & "") = "\N" Then
                    ' A \N category is stored as the single letter "N" rather than as an empty
                    ' value.
                    mcategory_code = "N"
                Else
                    mcategory_code = mxlsheet.Cells(i, 49).Value & ""
                End If

                If CStr(mxlsheet.Cells(i, 51).Value & "") = "\N" Then
                    mimport_duty = 0
                Else
                    If IsNumeric(CStr(mxlsheet.Cells(i, 51).Value & "")) Then
                        mimport_duty = CStr(mxlsheet.Cells(i, 51).Value & "")
                    Else
                        mimport_duty = 0
                    End If
                End If
                If CStr(mxlsheet.Cells(i, 52).Value & "") = "\N" Then
                    medt_rate = 0
                Else
                    If IsNumeric(CStr(mxlsheet.Cells(i, 52).Value & "")) Then
                        medt_rate = CStr(mxlsheet.Cells(i, 52).Value & "")
                    Else
                        medt_rate = 0
                    End If
                End If
                mremarks2 = mxlsheet.Cells(i, 8).Value & ""
                mwarranty = mxlsheet.Cells(i, 9).Value & ""
                mremarks3 = mxlsheet.Cells(i, 53).Value & ""
                If CStr(mxlsheet.Cells(i, 15).Value & "") = "\N" Then
                    msale_price = 0
                Else
                    If IsNumeric(CStr(mxlsheet.Cells(i, 15).Value & "")) Then
                        msale_price = CStr(mxlsheet.Cells(i, 15).Value & "")
                    Else
                        msale_price = 0
                    End If
                End If

                msql_command = "SELECT  * FROM cat_inventory where stock_no = @mstock_no"
                Dim msqldata As DataSet = DataAccessLayer.generic_dataset(CommandType.Text, msql_command, New String() {"@mstock_no"}, New String() {Trim(mstock_no)})
                ' Insertion happens only when no cat_inventory row already has this stock number.
                If msqldata.Tables(0).Rows.Count = 0 Then
                    'check tariff no 
                    msql_command = "SELECT  tariff_no FROM cat_tariff_book where tariff_no = @mtariff_no"
                    msqldata = DataAccessLayer.generic_dataset(CommandType.Text, msql_command, New String() {"@mtariff_no"}, New String() {mtariff_code})
                    ' A tariff not found in cat_tariff_book is replaced by the placeholder
                    ' "0000.0000", so every added item carries a tariff code, even an unknown one.
                    If msqldata.Tables(0).Rows.Count = 0 Then
                        mtariff_code = "0000.0000"
                    End If
                    ' Arguments are positional; the literal values fill fields that the
                    ' spreadsheet does not supply, and the current user is recorded as the
                    ' creator.
                    sp_cat_inventory("ADDITION", mstock_no, "NONE", mdescription, _
                                     "", mclass_code, mnet_weight, mgross_weight, mwholesaleprice, _
                                     mtariff_code, msupp_weightdesc, mremarks, mmeasure_box, _
                                     masycuda_number, mcategory_code, mimport_duty, medt_rate, _
                                     "IM4", mremarks2, "US", mwarranty, "000", _
                                     mremarks3, "", msale_price, main.musername)

                End If
            End If

        Next
        ' Closing with False discards any changes to the workbook. Quitting the Excel instance and
        ' clearing the references lets the COM objects be released.
        mobjBook.Close(False)
        mobjXLapp.Quit()
        mxlsheet = Nothing
        mobjBook = Nothing
        mobjXLapp = Nothing
        Exit Sub
' Error handler for the loop above; Resume Next continues at the statement after the one that
' raised the error.
L0:
        Resume Next

    End Sub

    ''' <summary>
    ''' Runs the given SQL text exactly as passed, with no parameters, on a connection the caller
    ''' owns. Fill opens the connection if it is closed and returns it to its earlier state
    ''' afterwards.
    ''' </summary>
    Public Function select_records(ByVal mquery_string As String, ByVal current_connection As MySqlConnection) As DataSet
        Dim dataset = New DataSet
        Dim msqldataadapter As New MySqlDataAdapter(mquery_string, current_connection)
        msqldataadapter.SelectCommand.CommandType = CommandType.Text
        msqldataadapter.Fill(dataset)
        Return dataset
    End Function
End Module
