' Rebuilds the summary of an entry when the summarize button is pressed, then provides small
' helpers that wrap stored procedures and parameterized SQL. The click handler first validates the
' grouping mode and the charge amounts, then checks approval and tariff state, and only after that
' deletes the entry bodies. It then groups the items by the chosen mode, works out charge ratios
' and taxes, and rebuilds the bodies through build_entry_body. A master-warehouse check decides
' whether the final steps run: item numbering, importer consolidation, vehicle updates, grid
' reloads and weight adjustment. Each helper builds parallel arrays of parameter names and string
' values and passes them to DataAccessLayer.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports excel = Microsoft.Office.Interop.Excel

Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnsummarize_Click(sender As System.Object, e As System.EventArgs) Handles btnsummarize.Click

        Dim mcount As Integer
        Dim mgroupsql As String
        Dim midx_group As Integer
        Dim mdr As DataRowView
        Dim dsx As DataSet
        Dim mtariff_check As Decimal
        Dim mtariff_ok As Boolean
        Dim mzinvalid_display As DataTable
        Dim mtotal_invoice_fobs As Decimal
        Dim ratio_factors As utilities.entry_ratios
        Dim drx11 As DataRow

        Dim mdr_entry_tax As DataRow
        Dim mlast_item_number As Integer
        Dim mcal_duty_calc As String

        Dim drx0 As DataRow
        Dim drx1 As DataRow
        Dim drx2 As DataRow
        Dim drx3 As DataRow

        Dim mpreceeding As String
        Dim drx4 As DataRow
        Dim drx5 As DataRow
        Dim drx6 As DataRow

        Dim mzcif_value As Decimal
        Dim mzcif_items As Integer


        Dim mgroup_number As Integer
        Dim mtotal_copies As Integer
        Dim mcurrent_group_number As String
        Dim mnew_group_record As Boolean


        Dim mnew_invoice_number As Integer
        Dim mrowcount As Integer
        Dim mrow_select As Integer
        Dim mcurrent_invoice_number As Integer
        Dim dsx3 As DataSet
        Dim zentry_summary As DataSet
        Dim mpreceeding_doc As String
        Dim drx7 As DataRow

        Dim mdr6 As Object
        Dim dra_weight As Decimal
        Dim dr_x9 As DataView
        Dim dr_x10 As DataRow

        ' The validation provider is checked before anything else, so highlighted missing fields
        ' stop the handler before any control or record is touched.
        If DxValidationProvider3.Validate = False Then
            MessageBox.Show("Please provide the values where the boxes have been highlighted", "Missing Information", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Exit Sub
        End If


        btnmodifyentryheader.Enabled = False
        btnexportxml.Enabled = False
        mtotal_invoice_fobs = 0
        dra_weight = 0
        Dim ratio_freight As Decimal
        Dim ratio_insurance As Decimal

        'check those 0 values
        If cbogroupingmode.Text.Trim.Length = 0 Then
            MessageBox.Show("Invalid / Missing selection for Grouping Mode", "Grouping Mode", MessageBoxButtons.OK, MessageBoxIcon.Information)

            cbogroupingmode.Focus()
            Exit Sub
        End If

        ' A blank charge box is set to 0 so that the CDec sum and calculate_ratio below always
        ' receive a number. Non-numeric text ends the handler before any data is changed, and the
        ' same pattern repeats for insurance, drayage, other and landing charges.
        If textsummaryfreight.Text.Trim.Length = 0 Then
            textsummaryfreight.Text = 0
        Else
            If utilities.check_numeric(textsummaryfreight.Text) = False Then
                MessageBox.Show("Invalid amount entered for Freight charges", "Invalid Amounts", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        End If

        If textsummaryinsurance.Text.Trim.Length = 0 Then
            textsummaryinsurance.Text = 0
        Else
            If utilities.check_numeric(textsummaryinsurance.Text) = False Then
                MessageBox.Show("Invalid amount entered for Insurance charges", "Invalid Amounts", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        End If


        If textdrayage.Text.Trim.Length = 0 Then
            textdrayage.Text = 0
        Else
            If utilities.check_numeric(textdrayage.Text) = False Then
                MessageBox.Show("Invalid amount entered for Drayage charges", "Invalid Amounts", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        End If

        If textother.Text.Trim.Length = 0 Then
            textother.Text = 0
        Else
            If utilities.check_numeric(textother.Text) = False Then
                MessageBox.Show("Invalid amount entered for Other charges", "Invalid Amounts", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        End If

        If textlanding.Text.Trim.Length = 0 Then
            textlanding.Text = 0
        Else
            If utilities.check_numeric(textlanding.Text) = False Then
                MessageBox.Show("Invalid amount entered for Landing charges", "Invalid Amounts", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        End If

        Dim mtotal As Decimal
        ' Adds FOB and the five charges. For example, FOB 1000 with freight 50 and the other
        ' charges blank gives 1050. Only a total of exactly zero is rejected here.
        mtotal = CDec(texttotalfob.EditValue) + CDec(textsummaryfreight.EditValue) + CDec(textsummaryinsurance.EditValue) + CDec(textdrayage.EditValue) + CDec(textother.EditValue) + CDec(textlanding.EditValue)


        If mtotal = 0 Then
            MessageBox.Show("Please enter the valid charges.  Cannot calculate with 0 amounts", "Invalid Additional amount", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Looks up the data source row behind the selected grouping mode, because its
        ' check_grouping column is needed below. If no row matches, the handler exits without a
        ' message.
        mdr = cbogroupingmode.Properties.GetDataSourceRowByKeyValue(cbogroupingmode.EditValue)
        If mdr Is Nothing Then

            Exit Sub
        End If

        Dim mcheck_tariff As Boolean

        ' The CHECK_SUMMARY result is read by table position: 0 holds the approved count, 1
        ' discontinued tariffs, 2 invalid tariffs, 3 preceeding_count and 4 error_count. Every
        ' check that fails exits before delete_entry_bodies, so existing bodies stay intact.
        dsx = utilities.select_invalid_tariff(mentryNumber, "CHECK_SUMMARY")

        If dsx.Tables(0).Rows(0)("approved") > 0 Then
            MessageBox.Show("Cannot create summary for an entry that has been approved.  You may need to delete Existing Entry.", "Entry previously approved.", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If


        If dsx.Tables(1).Rows.Count > 0 Then
            ' The offending tariff rows are bound to GridControl3 and its tab is brought forward
            ' so the user can see what to correct.
            GridControl3.DataSource = dsx.Tables(1)
            XtraTabControl1.SelectedTabPage = XtraTabPage2

            MessageBox.Show("Discontinued Tariff Number found on the Entry (see listing)", "Discontinued Tariff number", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If dsx.Tables(2).Rows.Count > 0 Then
            GridControl3.DataSource = dsx.Tables(2)
            XtraTabControl1.SelectedTabPage = XtraTabPage2

            MessageBox.Show("There are Invalid Tariff Numbers on this entry.  Please correct.", "Invalid Tariff #'s", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Items with a preceding document are rejected only for grouping modes whose row has
        ' check_grouping set to Y.
        If mdr("check_grouping") = "Y" Then
            If dsx.Tables(3).Rows(0)("preceeding_count") > 0 Then
                MessageBox.Show("Items found with Preceeding Document Entered. You have not chosen the proper grouping.", "Invalid Grouping Selection", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub

            End If

        End If

        If dsx.Tables(4).Rows(0)("error_count") > 0 Then
            MessageBox.Show("Errors found in the Country Codes.  Please check the Line Items (Country Code)", "Invalid Country Code", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Exit Sub
        End If

        ' Existing bodies for the entry are cleared here, after the charge and tariff checks.
        ' They are rebuilt later by the grouping and build_entry_body steps.
        delete_entry_bodies(mentryNumber)

        ' The wait dialog is opened only after all checks have passed. Both branches of the
        ' master-warehouse test at the end close it.
        Dim frms As New DevExpress.Utils.WaitDialogForm(main.gprograme_name)

        frms.SetCaption("Checking Tax Rates . . .")

        ' The INITIALIZE call returns the total invoice FOB in the first cell of its first table.
        ' That value is kept for update_landing_gst after the taxes are calculated.
        dsx = utilities.select_invalid_tariff(mentryNumber, "INITIALIZE")

        mtotal_invoice_fobs = dsx.Tables(0).Rows(0)(0)

        mtariff_ok = True

        frms.SetCaption("Grouping . . .")
        mgroupsql = ""
        midx_group = 1
        ' LINE ITEM and NO GROUPING call group_selected_entry once and ignore its result. TARIFF
        ' and COUNTRY grouping call group_by_indicated_order once for each returned row, numbering
        ' the groups from midx_group = 1. For example, three tariff rows produce groups 1, 2 and
        ' 3.
        Select Case cbogroupingmode.EditValue
            Case "LINE ITEM"
                mgroupsql = "LINE_NUMBER"
                group_selected_entry(mentryNumber, cbogroupingmode.EditValue, mgroupsql)
            Case "TARIFF GROUPING"
                mgroupsql = "TARIFF_NUMBER"
                dsx = group_selected_entry(mentryNumber, cbogroupingmode.EditValue, mgroupsql)
                For Each drx0 In dsx.Tables(0).Rows
                    group_by_indicated_order(mgroupsql, mentryNumber, drx0, midx_group)
                    midx_group = midx_group + 1
                Next
            Case "INVOICE SEQUENCE"

                mgroupsql = "INVOICE_SEQUENCE"

                ' INVOICE SEQUENCE initializes once and then asks for batches repeatedly.
                ' mtariff_ok is reused as the loop flag, and it becomes False when a batch is
                ' empty or its first row has line_number 0. midx_group keeps counting across
                ' batches, so group numbers never restart. The loop ends only when the procedure
                ' stops returning usable rows.
                group_selected_entry(mentryNumber, cbogroupingmode.EditValue, "INITIALIZE_ENTRY")
                Do While mtariff_ok = True
                    dsx = group_selected_entry(mentryNumber, cbogroupingmode.Text.Trim, mgroupsql)
                    If dsx.Tables(0).Rows.Count = 0 Then
                        mtariff_ok = False
                    Else
                        If dsx.Tables(0).Rows(0)("line_number") = 0 Then
                            mtariff_ok = False
                        Else
                            For Each drx1 In dsx.Tables(0).Rows
                                group_by_indicated_order(mgroupsql, mentryNumber, drx1, midx_group)
                                midx_group = midx_group + 1
                            Next
                        End If
                    End If
                Loop

            Case "COUNTRY GROUPING"
                mgroupsql = "INVOICE_COUNTRY_CPC"
                dsx = group_selected_entry(mentryNumber, cbogroupingmode.EditValue, mgroupsql)
                For Each drx2 In dsx.Tables(0).Rows
                    group_by_indicated_order(mgroupsql, mentryNumber, drx2, midx_group)
                    midx_group = midx_group + 1
                Next

            Case "NO GROUPING"
                mgroupsql = "LINE_NUMBER"
                group_selected_entry(mentryNumber, cbogroupingmode.EditValue, mgroupsql)
        End Select


        frms.SetCaption("Calculating ratios  . . .")

        ratio_factors = New utilities.entry_ratios
        ' Each charge is passed with its rate and currency, together with the FOB amount, rate and
        ' currency and the entry number. The BZ ratio is shown to the user, and the four
        ' per-charge ratios feed update_cif_value.
        ratio_factors = utilities.calculate_ratio(CDec(texttotalfob.EditValue), CDec(textfobrate.EditValue), CDec(textsummaryfreight.EditValue), CDec(textfrtrate.EditValue), cbo_cat_frtcurrency.EditValue, CDec(textsummaryinsurance.EditValue), CDec(textinsrate.EditValue), cbo_cat_inscurrency.EditValue, CDec(textdrayage.EditValue), CDec(textdrarate.EditValue), cbo_cat_dracurrency.EditValue, CDec(textother.EditValue), CDec(textothrate.EditValue), cbo_cat_othcurrency.EditValue, CDec(textlanding.EditValue), CDec(textlanrate.EditValue), cbo_cat_lancurrency.EditValue, True, cbo_cat_fobcurrency.EditValue, CDec(textfobrate.EditValue), mentryNumber)
        textcalculatedratio.Text = ratio_factors.BZ_Ratio

        ' Entries of type FROM BOND skip update_cif_value, so their stored CIF values are not
        ' recalculated by this run.
        If mentrytype <> "FROM BOND" Then
            DataAccessLayer.update_cif_value(ratio_factors.BZ_Ratio, ratio_factors.FRT_ratio, ratio_factors.INS_ratio, ratio_factors.DRA_ratio, ratio_factors.OTH_ratio, mentryNumber, "ENTRY")
        End If

        frms.SetCaption("Calculating duties  . . .")
        ' Taxes are calculated after the grouping and ratio steps. Landing GST then uses the
        ' invoice FOB total read during INITIALIZE, along with the landing rate and currency.
        utilities.calculate_entry_taxes(mentryNumber)

        utilities.update_landing_gst(mentryNumber, mtotal_invoice_fobs, CDec(textlanrate.EditValue), CStr(cbo_cat_lancurrency.EditValue))

        frms.SetCaption("Creating headers for part entries. . .")
        ' Recreates the bodies that delete_entry_bodies removed earlier in the handler.
        build_entry_body(mentryNumber)
        frms.SetCaption("Creating Summary. . .")
        Dim mboo_ok As Boolean

        ' A False result lets the summary steps run. A True result only reports that the entry is
        ' already approved, even though the bodies were already deleted and rebuilt above.
        mboo_ok = utilities.check_master_warehouse(mentryNumber)
        If mboo_ok = False Then
            Dim last_entry_code As Integer
            Dim entry_item_count As Integer
            Dim drx10 As DataRow
            Dim new_invoice_group As Boolean
            Dim last_record_number As Integer
            Dim current_record_number As Integer

            Dim current_description As String
            Dim invoice_ctr As Integer

            last_entry_code = 0
            entry_item_count = 0
            current_record_number = 0
            last_record_number = 0
            current_description = ""
            invoice_ctr = 0

            zentry_summary = utilities.select_entry_summary(mentryNumber)

            ' Summary rows are processed in the order the query returns them. entry_item_count
            ' restarts whenever entry_code changes, so codes 1, 1, 2 receive counts 1, 2, 1.
            ' update_item_count runs for every row, not once per code.
            For Each drx10 In zentry_summary.Tables(0).Rows
                current_record_number = drx10("record_number")
                If drx10("entry_code") <> last_entry_code Then
                    last_entry_code = drx10("entry_code")
                    entry_item_count = 0
                End If
                utilities.update_item_count(mentryNumber, drx10("entry_code"))
                entry_item_count = entry_item_count + 1
                ' The running count becomes the alternate group of this summary record and of the
                ' items in its invoice_group, as assign_alternate_group shows.
                assign_alternate_group(mentryNumber, current_record_number, entry_item_count, drx10("invoice_group"))


            Next

            Dim ds_consolidator As DataTable
            Dim dr_consolidator As DataRow

            ' SELECTION is called with invoice_ctr, which is still 0. Each row it returns, one per
            ' entry_code, is written back through MODIFY with that row's importer name and
            ' address.
            ds_consolidator = utilities.sp_data_entry_consolidator("SELECTION", mentryNumber, 0, "", "", invoice_ctr).Tables(0)
            For Each dr_consolidator In ds_consolidator.Rows
                utilities.sp_data_entry_consolidator("MODIFY", mentryNumber, dr_consolidator("entry_code"), dr_consolidator("importer_name"), dr_consolidator("importer_address"), 0)
            Next

            Dim drx12 As DataRow

            ' The second table of the summary holds the vehicle rows. Appending "" turns DBNull
            ' text columns into empty strings, while gvw and price fall back to 0 through IIf.
            ' vehicle_passengers is passed as read.
            For Each drx12 In zentry_summary.Tables(1).Rows
                Dim mrow_v As DataRow
                mrow_v = drx12
                utilities.sp_update_vehicle_information("SUMMARY", mrow_v("vin_number"), mrow_v("vehicle_year") & "", mrow_v("vehicle_make") & "", mrow_v("vehicle_color") & "", mrow_v("vehicle_mileage") & "", IIf(IsDBNull(mrow_v("vehicle_gvw")), 0, mrow_v("vehicle_gvw")), mrow_v("vehicle_enginecapacity") & "", mrow_v("vehicle_class") & "", mrow_v("vehicle_passengers"), mrow_v("vehicle_license") & "", _
                                                        mrow_v("bill_of_sale") & "", IIf(IsDBNull(mrow_v("vehicle_price")), 0, mrow_v("vehicle_price")), mrow_v("vehicle_type") & "", mrow_v("engine_size") & "", 0)
                mrow_v = Nothing

            Next

            ' Marks the entry as modified once all summary rows have been rewritten.
            sp_update_modified_field("MODIFY", mentryNumber)

            ' Header grid, totals and selection are reloaded from the database so the form shows
            ' the rebuilt summary.
            EntryHeaderGrid.DataSource = reload_entry_headers(mentryNumber, 0).Tables(0)
            reload_summary_totals(mentryNumber)
            load_selection(mentryNumber)

            ' Non-bond entries adjust weights only when texttotal_weight is positive. Bond entries
            ' always adjust, and they read texttotalweight, which is a different control.
            If mentrytype <> "FROM BOND" Then
                If texttotal_weight.EditValue > 0 Then
                    utilities.adjust_weights(mentryNumber, texttotal_weight.EditValue, False)
                End If
            Else
                utilities.adjust_weights(mentryNumber, texttotalweight.EditValue, False)

            End If

            frms.Close()
            MessageBox.Show("Summary has been completed sucessfully", "Process Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Else
            frms.Close()
            MessageBox.Show("Cannot re-create entry summary.  Entry already approved.", "Process halted", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If



    End Sub

    ''' <summary>
    ''' Runs sp_summary_items_fees for one entry, passing the entry number as a string, and returns
    ''' its dataset unchanged.
    ''' </summary>
    Private Function get_records_for_fees(mentry_number As Long) As DataSet
        Dim mcols As String()
        Dim mcolvalue As String()


        ReDim mcols(0)
        mcols(0) = "@mentry_number"

        ReDim mcolvalue(0)
        mcolvalue(0) = CStr(mentry_number)

        get_records_for_fees = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_summary_items_fees", mcols, mcolvalue)

        mcols = Nothing
        mcolvalue = Nothing

    End Function

    ''' <summary>
    ''' Runs sp_update_modified_field with an operation name and an entry number. Unlike the other
    ''' helpers, its parameter names are given without the @ prefix.
    ''' </summary>
    Private Function sp_update_modified_field(moperation As String, mentry_number As Long) As DataSet
        Dim mcols As String()
        Dim mcolvalue As String()


        ReDim mcols(1)
        mcols(0) = "moperation"
        mcols(1) = "mentry_no"


        ReDim mcolvalue(1)
        mcolvalue(0) = moperation
        mcolvalue(1) = CStr(mentry_number)


        sp_update_modified_field = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_update_modified_field", mcols, mcolvalue)

        mcols = Nothing
        mcolvalue = Nothing
    End Function

    ''' <summary>
    ''' Runs sp_calculate_duties for one entry and returns whatever dataset it produces.
    ''' </summary>
    Private Function alternate_tax_calc(mentry_number As Long) As DataSet
        Dim mcols As String()
        Dim mcolvalue As String()


        ReDim mcols(0)
        mcols(0) = "@mentry_number"

        ReDim mcolvalue(0)
        mcolvalue(0) = CStr(mentry_number)

        alternate_tax_calc = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_calculate_duties", mcols, mcolvalue)

        mcols = Nothing
        mcolvalue = Nothing

    End Function

    ''' <summary>
    ''' Sends two updates in one batch. The summary record picked by record_number gets
    ''' mgroup_number as its alternate group, and so does every item whose entry_group equals
    ''' mwksht_group. The handler passes the running item count as mgroup_number and the row's
    ''' invoice_group as mwksht_group.
    ''' </summary>
    Private Sub assign_alternate_group(mentry_number As Long, mrow_id As Long, mgroup_number As Long, mwksht_group As Integer)
        Dim mcols As String()
        Dim mcolvalue As String()
        Dim msql As String

        ' Both statements also filter on entry_no, so records that belong to other entries are not
        ' changed.
        msql = "update data_entry_summary set alternate_group = @mgroup_number where entry_no = @mentry_number and record_number = @mrow_id;"
        msql = msql & " update data_entry_items set alternate_group = @mgroup_number where entry_no = @mentry_number and entry_group = @mentry_code"
        ReDim mcols(3)

        mcols(0) = "@mentry_number"
        mcols(1) = "@mrow_id"
        mcols(2) = "@mgroup_number"
        mcols(3) = "@mentry_code"


        ReDim mcolvalue(3)
        mcolvalue(0) = CStr(mentry_number)
        mcolvalue(1) = CStr(mrow_id)
        mcolvalue(2) = CStr(mgroup_number)
        mcolvalue(3) = CStr(mwksht_group)

        DataAccessLayer.generic_updater(1, msql, mcols, mcolvalue)
        mcols = Nothing
        mcolvalue = Nothing


    End Sub

    ''' <summary>
    ''' "SOCIAL FEE" writes social_fee, and any other fee type writes admin_fee. The row is matched
    ''' by record_number alone.
    ''' </summary>
    Private Sub update_fees(mfee_type As String, mrow_id As Long, mfee_amount As Decimal)
        Dim msql As String
        Dim mcols As String()
        Dim mcolvalue As String()
        msql = ""
        If mfee_type = "SOCIAL FEE" Then
            msql = "update data_entry_summary set social_fee = @mfee where record_number = @mrow_id"
        Else
            msql = "update data_entry_summary set admin_fee = @mfee where record_number = @mrow_id"

        End If


        ReDim mcols(1)
        mcols(0) = "@mrow_id"
        mcols(1) = "@mfee"

        ReDim mcolvalue(1)
        mcolvalue(0) = CStr(mrow_id)
        ' The amount is sent as text through CStr, just as every other value in these parameter
        ' arrays is.
        mcolvalue(1) = CStr(mfee_amount)

        DataAccessLayer.generic_updater(1, msql, mcols, mcolvalue)

        mcols = Nothing
        mcolvalue = Nothing


    End Sub


End Class
