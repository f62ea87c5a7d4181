' Builds the customs summary for one declaration entry on the main form. It works out per-row
' social and admin fees, and it reloads totals, charges, currency rates, taxes and grouping from
' the LOAD result of sp_summary_control. Grouping and entry-body creation are driven through
' stored procedures. Every database call goes through generic_dataset with a parameter-name array
' and a value array of equal length. The start button checks line items and a tariff approval
' count, then calls reload_summary_totals, which fills the form's controls and GridControl4.
' Currency combo handlers keep each rate box in step with the chosen currency, and focus handlers
' set mmode.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPivotGrid.PivotGridCustomization
Imports DevExpress.XtraPivotGrid.ViewInfo
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Writes one SOCIAL FEE amount per row through update_fees, keyed by record_number. A row
    ''' whose charge_social_fee is not "Y", or whose unit is not GAL, CIF or QUANTITY, gets 0, so
    ''' each row's stored fee is still written even when nothing is charged.
    ''' </summary>
    Private Sub calculate_social_fee(ByVal social_fee_records As DataTable)
        Dim mfee As Decimal = 0.0
        Dim mfield() As String = {"@mentry_number", "@mrow_id"}
        Dim mvalue() As String = New String() {0, 0}
        For Each ls As DataRow In social_fee_records.Rows
            mfee = 0.0
            If ls("charge_social_fee") = "Y" Then
                Select Case ls("social_fee_unit")
                    Case "GAL"
                        ' GAL charges the rate per unit of suppl_weight: a weight of 120 at rate
                        ' 0.25 gives 30.00.
                        mfee = Math.Round(ls("suppl_weight") * ls("social_fee_rate"), 2)
                    Case "CIF"
                        ' CIF treats the rate as a percentage of cif_value: 5000 at rate 2 gives
                        ' 5000 * 2 / 100 = 100.00.
                        mfee = Math.Round((ls("cif_value") * ls("social_fee_rate") / 100), 2)
                    Case "QUANTITY"
                        ' QUANTITY divides suppl_qty by coefficient before applying the rate, and
                        ' this Round has no digit count, so the fee is a whole number: 48 / 12 =
                        ' 4, times rate 2.6 = 10.4, stored as 10.
                        mfee = Math.Round((ls("suppl_qty") / ls("coefficient")) * ls("social_fee_rate"))
                End Select
            End If
            update_fees("SOCIAL FEE", ls("record_number"), mfee)
        Next
        Erase mfield
        Erase mvalue
    End Sub
    ''' <summary>
    ''' Same scheme as calculate_social_fee, but driven by the charge_admin_fee, admin_fee_unit and
    ''' admin_fee_rate columns and written as ADMIN FEE; the QUANTITY case again rounds to whole
    ''' units.
    ''' </summary>
    Private Sub calculate_admin_fee(ByVal social_fee_records As DataTable)
        Dim mfee As Decimal = 0.0
        Dim mfield() As String = {"@mentry_number", "@mrow_id"}
        Dim mvalue() As String = New String() {0, 0}
        For Each ls As DataRow In social_fee_records.Rows
            mfee = 0.0
            If ls("charge_admin_fee") = "Y" Then
                Select Case ls("admin_fee_unit")
                    Case "GAL"
                        mfee = Math.Round(ls("suppl_weight") * ls("admin_fee_rate"), 2)
                    Case "CIF"
                        mfee = Math.Round((ls("cif_value") * ls("admin_fee_rate") / 100), 2)
                    Case "QUANTITY"
                        mfee = Math.Round((ls("suppl_qty") / ls("coefficient")) * ls("admin_fee_rate"))
                End Select
            End If
            update_fees("ADMIN FEE", ls("record_number"), mfee)
        Next
        Erase mfield
        Erase mvalue
    End Sub

    ''' <summary>
    ''' Runs sp_summary_control for the entry with the BUILD_SUMMARY operation and returns whatever
    ''' dataset the procedure produces.
    ''' </summary>
    Private Function sp_summary_control(ByVal mresponse As String, ByVal entry_number As String, ByVal attach_stock As String, ByVal mtransaction_type As String) As DataSet
        Dim moperation_type As String
        If mresponse = "Y" Then
            moperation_type = "COPY_RECORDS"
        Else
            moperation_type = "CLEAR_SUMMARY"
        End If

        Dim mfield() As String = {"@mentry_no", "moperation_type"}
        Dim mvalue() As String = New String() {entry_number, "BUILD_SUMMARY"}
        Dim mset As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_summary_control", mfield, mvalue)
        Erase mfield
        Erase mvalue
        Return mset
    End Function

    Private Sub btnstartprocess_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnstartprocess.Click
        ' With no line items in GridView1 there is nothing to summarise, so the handler stops
        ' before any database call.
        If GridView1.RowCount = 0 Then
            MessageBox.Show("Cannot create summary.  No line items have been added to this declaration", "Missing Line Items", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Dim mset As DataSet = select_invalid_tariff(mentryNumber, "CHECK_SUMMARY")
        ' select_invalid_tariff with CHECK_SUMMARY must return at least one row; a positive
        ' approved count ticks chkdelete, and zero or less clears it.
        If mset.Tables(0).Rows(0)("approved") > 0 Then
            chkdelete.Checked = True
        Else
            chkdelete.Checked = False
        End If
        ' After the reload, focus moves to the grouping mode combo so the grouping choice comes
        ' next.
        reload_summary_totals(mentryNumber)
        cbogroupingmode.Focus()
    End Sub

    ''' <summary>
    ''' Calls sp_summary_control with LOAD and reads its result sets by position: table 0 holds
    ''' totals, 1 charges, currencies, rates, ratio and landing GST, 2 grouping mode and attach
    ''' stock, 3 tax totals, 4 the last grouping, and 14 the grid rows. The result needs at least 15
    ''' tables; tables 1 to 4 are skipped when empty, which leaves their controls unchanged.
    ''' </summary>
    Public Sub reload_summary_totals(ByVal selected_entry_number As Long)
        Dim mvalue() As String
        Dim mfield() As String
        Dim mset As DataSet
        ' ltaxes carries landing GST from table 1 into the total tax figure; it stays 0 when table
        ' 1 has no rows.
        Dim ltaxes As Decimal = 0.0
        mfield = {"mentry_no", "moperation_type"}
        mvalue = {selected_entry_number, "LOAD"}
        mset = generic_dataset(CommandType.StoredProcedure, "sp_summary_control", mfield, mvalue)
        If mset.Tables(0).Rows.Count > 0 Then
            Dim mrow = mset.Tables(0).Rows(0)
            texttotalfob.Text = mrow("totalvalue").ToString
            TextEdit8.EditValue = mrow("totalvalue").ToString
            mrow = Nothing
        Else
            texttotalfob.EditValue = 0
            TextEdit8.EditValue = 0

        End If
        ' Copied after either branch, so BEIFob matches texttotalfob whether it was loaded or
        ' zeroed.
        BEIFob.EditValue = texttotalfob.EditValue

        If mset.Tables(1).Rows.Count > 0 Then
            Dim mrow = mset.Tables(1).Rows(0)

            textsummaryfreight.Text = mrow("freight").ToString
            textsummaryinsurance.Text = mrow("insurance").ToString
            textdrayage.Text = mrow("drayage").ToString
            textother.Text = mrow("other_charges").ToString
            textlanding.Text = mrow("landing_charge").ToString


            ' Setting these combos raises their EditValueChanged handlers, which put the lookup's
            ' exchange rate into the matching rate boxes.
            cbo_cat_fobcurrency.EditValue = mrow("default_currency").ToString
            cbo_cat_frtcurrency.EditValue = mrow("frt_xch_currency").ToString
            cbo_cat_inscurrency.EditValue = mrow("ins_xch_currency").ToString
            cbo_cat_dracurrency.EditValue = mrow("dra_xch_currency").ToString
            cbo_cat_othcurrency.EditValue = mrow("oth_xch_currency").ToString
            cbo_cat_lancurrency.EditValue = mrow("lan_xch_currency").ToString


            ' Assigned after the currencies so the rates saved with the entry replace the ones the
            ' currency handlers just looked up.
            textfobrate.EditValue = mrow("fob_xch_rate")
            textfrtrate.EditValue = mrow("frt_xch_rate")
            textinsrate.EditValue = mrow("ins_xch_rate")
            textdrarate.EditValue = mrow("dra_xch_rate")
            textothrate.EditValue = mrow("oth_xch_rate")
            textlanrate.EditValue = mrow("lan_xch_rate").ToString

            textcalculatedratio.Text = mrow("bz_ratio").ToString
            mtransaction_type = mrow("transaction_type").ToString
            textlandingtaxes.Text = mrow("landing_gst").ToString
            ltaxes = mrow("landing_gst")
            mrow = Nothing
        End If
        If mset.Tables(2).Rows.Count > 0 Then
            Dim mrow = mset.Tables(2).Rows(0)
            ' Only a combo still showing UNGROUPED takes the stored mode, so a mode already picked
            ' on the form is kept.
            If cbogroupingmode.EditValue = "UNGROUPED" Then
                cbogroupingmode.EditValue = mrow("grouping_mode").ToString
            End If
            mattach_STRING = mrow("attach_stock").ToString
            mrow = Nothing
        End If
        If mset.Tables(3).Rows.Count > 0 Then
            Dim mrow = mset.Tables(3).Rows(0)
            ' A null tax column shows 0; otherwise the stored value is shown as text.
            textidtaxes.Text = IIf(IsDBNull(mrow("id_taxes")), 0, mrow("id_taxes").ToString)
            textgsttaxes.Text = IIf(IsDBNull(mrow("gst_taxes")), 0, mrow("gst_taxes").ToString)
            textettaxes.Text = IIf(IsDBNull(mrow("et_taxes")), 0, mrow("et_taxes").ToString)
            textrrdtaxes.Text = IIf(IsDBNull(mrow("rrd_taxes")), 0, mrow("rrd_taxes").ToString)
            textexcisetaxes.Text = IIf(IsDBNull(mrow("excise_taxes")), 0, mrow("excise_taxes").ToString)
            ' Example: total_taxes 850 with landing_gst 45 shows 895; a null total_taxes counts as
            ' 0, so only the landing GST remains.
            texttotaltaxes.EditValue = IIf(IsDBNull(mrow("total_taxes")), 0, mrow("total_taxes")) + ltaxes

            mrow = Nothing
        End If

        If mset.Tables(4).Rows.Count > 0 Then
            Dim mrow = mset.Tables(4).Rows(0)

            textlastgrouping.Text = mrow("grouping_mode").ToString
            mrow = Nothing
        End If
        ' Table 14 of the same LOAD result becomes GridControl4's rows.
        GridControl4.DataSource = mset.Tables(14)
    End Sub

    ''' <summary>
    ''' Sends one data row's grouping keys to sp_group_updater under mgroup_number. Which columns
    ''' are read depends on moperation; a key not read for that operation goes as "" (or 0 for the
    ''' line number). An operation other than the three listed sends only the tariff.
    ''' </summary>
    Private Sub group_by_indicated_order(ByVal moperation As String, ByVal mentry_number As Integer, ByVal mdata_row As DataRow, ByVal mgroup_number As Integer)
        Dim mtariff As String = ""
        Dim mcountry As String = ""
        Dim mregime As String = ""
        Dim mcpc As String = ""
        Dim mprocedure As String = ""
        Dim mec As String = ""
        Dim mlicense As String = ""
        Dim mpreceeding As String = ""
        Dim mcurrency As String = ""
        Dim mline_number As Integer = 0
        Dim mentry_code As String = ""
        Dim mfield() As String
        Dim mvalue() As String
        Dim mset As DataSet
        Dim mvin As String = ""
        With mdata_row

            mtariff = mdata_row("tariff_no").ToString
            Select Case moperation
                Case "TARIFF_NUMBER"
                    mcountry = mdata_row("country_code").ToString
                    mregime = mdata_row("regime_code").ToString
                    mcpc = mdata_row("cpc_code").ToString
                    mprocedure = mdata_row("procedure_code").ToString
                    mec = mdata_row("ec_code").ToString
                    mlicense = mdata_row("license_number").ToString
                    mpreceeding = mdata_row("preceeding_code").ToString
                    mcurrency = mdata_row("currency_code").ToString
                    mentry_code = mdata_row("entry_code")
                    ' For TARIFF_NUMBER the VIN comes from the vin column, and & "" turns a null
                    ' into an empty string; INVOICE_COUNTRY_CPC reads vin_number instead.
                    mvin = mdata_row("vin") & ""

                Case "INVOICE_SEQUENCE"
                    ' INVOICE_SEQUENCE sends only the line number and entry code besides the
                    ' tariff.
                    mline_number = mdata_row("line_number").ToString
                    mentry_code = mdata_row("entry_code")

                Case "INVOICE_COUNTRY_CPC"
                    mcountry = mdata_row("country_code").ToString
                    mregime = mdata_row("regime_code").ToString
                    mcpc = mdata_row("cpc_code").ToString
                    mprocedure = mdata_row("procedure_code").ToString
                    mec = mdata_row("ec_code").ToString
                    mlicense = mdata_row("license_number").ToString
                    mpreceeding = mdata_row("preceeding_code").ToString
                    mcurrency = mdata_row("currency_code").ToString
                    mvin = mdata_row("vin_number").ToString
                    mentry_code = mdata_row("entry_code")

            End Select

        End With 'mdata_row

        ' The name and value arrays line up entry for entry, so a new parameter must go into both
        ' at the same position.
        mfield = {"moperation", "mentry_number", "mtariff_no", "mcountry_code", "mregime_code", _
        "mcpc_code", "mprocedure_code", "mec_code", "mlicense_number", _
        "mpreceeding_code", "mcurrency_code", "mgroup_number", "mline_number", "mentry_code", "mvin_number"}
        mvalue = {moperation.Trim, mentry_number, mtariff, mcountry, mregime, _
                  mcpc, mprocedure, mec, mlicense, _
                    mpreceeding, mcurrency, mgroup_number, mline_number, mentry_code, mvin}

        mset = generic_dataset(CommandType.StoredProcedure, "sp_group_updater", mfield, mvalue)
        Erase mfield
        Erase mvalue
    End Sub


    ''' <summary>
    ''' Asks sp_group_entry to group the entry. The arguments arrive as grouping mode then selection
    ''' mode, but the values are placed in selection-then-grouping order to match mfield.
    ''' </summary>
    Private Function group_selected_entry(ByVal mentry As Integer, ByVal mgrouping_mode As String, ByVal mselection_mode As String) As DataSet
        Dim mset As DataSet
        Dim mvalue() As String
        Dim mfield() As String
        mfield = {"mentry_number", "mselection_mode", "mgrouping_mode"}
        mvalue = {mentry, mselection_mode, mgrouping_mode}
        mset = generic_dataset(CommandType.StoredProcedure, "sp_group_entry", mfield, mvalue)
        Erase mfield
        Erase mvalue
        Return mset
    End Function
    ''' <summary>
    ''' Sends operation RESET for the entry to sp_summarize_taxes; the returned dataset is not used.
    ''' </summary>
    Private Sub init_group_number(ByVal mentry_number As Double)
        Dim mvalue() As String
        Dim mfield() As String
        Dim mset As DataSet
        mfield = {"moperation", "mentry_number"}
        mvalue = {"RESET", mentry_number}
        mset = generic_dataset(CommandType.StoredProcedure, "sp_summarize_taxes", mfield, mvalue)
        Erase mfield
        Erase mvalue
    End Sub
    ''' <summary>
    ''' Makes the same RESET call to sp_summarize_taxes as init_group_number and likewise leaves the
    ''' result unused.
    ''' </summary>
    Private Sub get_entry_groups(ByVal mentry_number As Double)
        Dim mvalue() As String
        Dim mfield() As String
        Dim mset As DataSet
        mfield = {"moperation", "mentry_number"}
        mvalue = {"RESET", mentry_number}
        mset = generic_dataset(CommandType.StoredProcedure, "sp_summarize_taxes", mfield, mvalue)
        Erase mfield
        Erase mvalue
    End Sub
    ''' <summary>
    ''' BUILD_ENTRY on maintain_entry_header returns one row per entry code. Each code that
    ''' entrybody_exists does not already find gets its package count and then an ADDITION call.
    ''' </summary>
    Private Sub build_entry_body(ByVal entry_number As Long)
        Dim mdate As Date = #01/01/1900#
        Dim dis_time As Date = #01/01/1900#
        Dim mpkgs As Integer = 0
        Dim mid As String = ""
        Dim mmessage As String = ""
        Dim mitems, mloop As Integer
        mitems = 0
        mloop = 0
        ' Update the current entry details 
        Dim mdataset As DataSet = maintain_entry_header("BUILD_ENTRY", "", "", "", "", "", "", "", "", "", "", entry_number, "", 0, 0, _
                                                        "", "", 0, 0, "", "", 0, "", "", "", "", _
                                                        "", "", "", mdate, dis_time, textassessmentnumber.EditValue, mdefault_date, mdefault_date, mdefault_date, "UNAPPROVED", "ACTIVE")
        ' mitems counts every returned row, including codes that already have a body.
        mitems = mdataset.Tables(0).Rows.Count

        For Each mrow As DataRow In mdataset.Tables(0).Rows
            If Not entrybody_exists(entry_number, mrow("entry_code").ToString) Then
                ' mloop counts only codes being added, so with 5 rows of which 2 already exist the
                ' messages run from Entry 1 of 5 to Entry 3 of 5.
                mloop = mloop + 1
                With mrow
                    mmessage = "Entry " & mloop & " of " & mitems
                    ' COUNT_PACKAGES passes the entry code and reads packageS from the first row
                    ' of its first table; that count becomes the package figure in the ADDITION
                    ' call.
                    mpkgs = maintain_entry_header("COUNT_PACKAGES", "", "", "", "", "", "", "", "", "", "", entry_number, "", 0, 0, _
                                                  "", "", .Item("entry_code"), 0, "", "", 0, "", "", "", "", _
                                                  "", "", "", mdate, dis_time, textassessmentnumber.EditValue, mdefault_date, mdefault_date, mdefault_date, "UNAPPROVED", "ACTIVE").Tables(0).Rows(0)("packageS")
                    ' Supplier, consignee, transport and document fields come from the BUILD_ENTRY
                    ' row, while the marks text is fixed as "Without Marks" and the status
                    ' arguments as UNAPPROVED and ACTIVE.
                    maintain_entry_header("ADDITION", .Item("supplier_code"), .Item("supplier"), .Item("supplier_street"), .Item("supplier_city"), .Item("consignee"), .Item("consignee_address"), _
                                          .Item("consignee_city"), .Item("payment_term"), "Without Marks", "", entry_number, .Item("regime_code"), 0, 0, _
                                          mmessage, "", .Item("entry_code"), mpkgs, .Item("customs_office"), .Item("default_currency"), .Item("fob_xch_rate"), _
                                          .Item("document_type_code"), .Item("document_number"), .Item("country_origin"), .Item("container_number"), _
                                          .Item("vessel_code"), .Item("declarant_code"), .Item("manifest_reference"), mdate, dis_time, textassessmentnumber.EditValue, mdefault_date, mdefault_date, mdefault_date, "UNAPPROVED", "ACTIVE")

                End With
            End If

        Next
    End Sub

    Private Sub cbo_cat_fobcurrency_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_cat_fobcurrency.EditValueChanged
        ' Finds the combo's data source row for the chosen key; when no row matches, the FOB rate
        ' box keeps its value. The freight, insurance, other and drayage handlers below work the
        ' same way.
        Dim drv As DataRowView = DirectCast(cbo_cat_fobcurrency.Properties.GetDataSourceRowByKeyValue(cbo_cat_fobcurrency.EditValue), DataRowView)

        If drv Is Nothing Then
            Return
        End If
        textfobrate.EditValue = drv.Item("exchange_rate")
    End Sub
    Private Sub cbo_cat_frtcurrency_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_cat_frtcurrency.EditValueChanged
        Dim drv As DataRowView = DirectCast(cbo_cat_frtcurrency.Properties.GetDataSourceRowByKeyValue(cbo_cat_frtcurrency.EditValue), DataRowView)

        If drv Is Nothing Then
            Return
        End If
        textfrtrate.EditValue = drv.Item("exchange_rate")
    End Sub

    Private Sub cbo_cat_inscurrency_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_cat_inscurrency.EditValueChanged
        Dim drv As DataRowView = DirectCast(cbo_cat_inscurrency.Properties.GetDataSourceRowByKeyValue(cbo_cat_inscurrency.EditValue), DataRowView)

        If drv Is Nothing Then
            Return
        End If
        textinsrate.EditValue = drv.Item("exchange_rate")
    End Sub
    Private Sub cbo_cat_othcurrency_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_cat_othcurrency.EditValueChanged
        Dim drv As DataRowView = DirectCast(cbo_cat_othcurrency.Properties.GetDataSourceRowByKeyValue(cbo_cat_othcurrency.EditValue), DataRowView)

        If drv Is Nothing Then
            Return
        End If
        textothrate.EditValue = drv.Item("exchange_rate")
    End Sub

    Private Sub cbo_cat_lancurrency_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_cat_lancurrency.EditValueChanged
        Dim drv As DataRowView = DirectCast(cbo_cat_lancurrency.Properties.GetDataSourceRowByKeyValue(cbo_cat_lancurrency.EditValue), DataRowView)

        If drv Is Nothing Then
            ' Unlike the other currency handlers, an unmatched landing currency resets the rate to
            ' glan_exchange instead of leaving it.
            textlanrate.EditValue = glan_exchange
            Return
        End If
        textlanrate.EditValue = drv.Item("exchange_rate")
    End Sub

    Private Sub cbo_cat_dracurrency_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_cat_dracurrency.EditValueChanged
        Dim drv As DataRowView = DirectCast(cbo_cat_dracurrency.Properties.GetDataSourceRowByKeyValue(cbo_cat_dracurrency.EditValue), DataRowView)

        If drv Is Nothing Then
            Return
        End If
        textdrarate.EditValue = drv.Item("exchange_rate")
    End Sub

    Private Sub btnsavedata_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnsavedata.Click

    End Sub

    Private Sub textregime_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles textregime.DoubleClick
        show_regimes()
    End Sub

    Private Sub textprocedure_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles textprocedure.DoubleClick
        show_exemptions()
    End Sub
    ''' <summary>
    ''' Shows the search dialog in REGIME mode over cpcgrid's data; the dialog is owned by this form
    ''' while modal and is disposed after it closes.
    ''' </summary>
    Private Sub show_regimes()
        Dim obj As FormRegimeSearch = New FormRegimeSearch
        obj.GridControl1.DataSource = cpcgrid.DataSource
        obj.mcurrent_mode = "REGIME"
        AddOwnedForm(obj)
        obj.ShowDialog()
        RemoveOwnedForm(obj)
        obj.Dispose()

    End Sub
    Private Sub show_exemptions()
        Dim obj As FormRegimeSearch = New FormRegimeSearch
        ' EXEMPTION mode gives the dialog's second grid the same data source as GridControl3.
        obj.GridControl2.DataSource = GridControl3.DataSource
        obj.mcurrent_mode = "EXEMPTION"
        AddOwnedForm(obj)
        obj.ShowDialog()
        RemoveOwnedForm(obj)
        obj.Dispose()

    End Sub
    Private Sub show_transactions()
        Dim obj As FormRegimeSearch = New FormRegimeSearch

        ' TRANSACTION mode gets no data source from this form.
        obj.mcurrent_mode = "TRANSACTION"
        ' Owned by this form, as show_regimes does: Mono makes the MDI parent the owner of ShowDialog(Me).
        AddOwnedForm(obj)
        obj.ShowDialog()
        RemoveOwnedForm(obj)
        obj.Dispose()


    End Sub

    Private Sub textregime_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles textregime.GotFocus
        ' mmode records which lookup field is active: REGIME while the regime box has focus,
        ' cleared when it loses focus.
        mmode = "REGIME"
    End Sub

    Private Sub textregime_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles textregime.LostFocus
        mmode = ""
    End Sub

    Private Sub textprocedure_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles textprocedure.GotFocus
        ' Same pattern for the procedure box, using EXEMPTION.
        mmode = "EXEMPTION"
    End Sub

    Private Sub textprocedure_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles textprocedure.LostFocus
        mmode = ""
    End Sub

    Private Sub textPreviousPort_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles textPreviousPort.GotFocus
        ' PREVIOUSPORT is set on focus; this file has no matching LostFocus handler for
        ' textPreviousPort.
        mmode = "PREVIOUSPORT"
    End Sub
End Class
