' Event handlers on the main entry form that print reports, edit attachment and packing details,
' open helper dialogs and cancel an entry. Most handlers read the current entry from the shared
' field mentryNumber and from the form's controls. They fetch a DataSet through generic_dataset,
' sp_data_entryheader or entry_costing_editor, bind its tables to a report and its subreports, and
' show a preview. Several handlers enable or disable buttons that other handlers use. For example,
' the cost-sheet reports turn off btnmodifyentryheader, and the currency editor turns on
' btnrefreshcurrency. Cancelling an entry writes the new status, disables the editing buttons and
' refreshes the search grid.
Imports System.Data
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports Entries.frmEntrySearch
Imports DevExpress.Utils
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Frames
Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Prints the audit trail for the entry header by calling sp_data_entryheader in AUDIT_HEADER
    ''' mode. Only the mode, the entry number and the dates passed through date_converter come from
    ''' the form. Every other argument is a fixed empty string, zero or today's date.
    ''' </summary>
    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn.Click

        Dim xtraentryheader As New XtraEntryHeader
        Dim dtsAudit As DataSet

        dtsAudit = sp_data_entryheader("AUDIT_HEADER", mentryNumber, "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "",
            CDate(date_converter(marrival_date)), CDate(date_converter(minvoice_date)), CDate(date_converter(mdocument_received)),
            "N", "", CDate(date_converter(Date.Today)), "", "", "OPEN", 0D, "", "", "", "", "",
            CDate(date_converter(CDate(dt_duedate.Text))), "", "", "", 0, "", 0D, "", "", 0D, "",
            Date.Today, "", Date.Today, "", "", "", "", 0, 0D, 0, 0)

        ' Only the first table of the returned set is bound to the report.
        xtraentryheader.DataSource = dtsAudit.Tables(0)

        ' The title uses the displayed entry-number box rather than mentryNumber.
        xtraentryheader.xrtitle.Text = "Audit Trail for Entry #" & textentrynumber.EditValue & " (Heading)"

        xtraentryheader.ShowPreviewDialog()

    End Sub

    Private Sub GridView8_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView8.DoubleClick
        ' An empty attachment grid has no row to load, so the handler returns.
        If GridView8.RowCount = 0 Then Exit Sub
        Dim mrow As DataRow = GridView8.GetDataRow(GridView8.FocusedRowHandle)

        ' These form-level fields record that the attachment panel now edits an existing row,
        ' identified by its attachment_id.
        mattachment_operation = "MODIFY"
        textattacheddocument.EditValue = mrow("reference")
        dateAttacheddocumentdate.EditValue = mrow("document_date")
        lookupattachmenttypes.EditValue = mrow("code")
        mattachment_rowid = mrow("attachment_id")
        attachmentpanel.Enabled = True
        btnsavedocument.Enabled = True
        btndeletedocument.Enabled = True
    End Sub


    Private Sub btnelectronic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnelectronic.Click

        load_efilers_screen("FROM FILE")

    End Sub

    Private Sub barinitializeItems_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barinitializeItems.ItemClick

    End Sub

    ''' <summary>
    ''' CDbl runs before CInt, so text such as "1234.0" still becomes 1234. Empty or non-numeric
    ''' text throws.
    ''' </summary>
    Private Sub btnVehicleGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVehicleGrid.Click

        Dim frmnewsupp As New FormVehicleGrid
        frmnewsupp.mentry_number = CInt(CDbl(textentrynumber.Text))
        frmnewsupp.ShowDialog()
    End Sub

    Private Sub bbtnProcedures_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnProcedures.ItemClick

        Dim frmNewSupplier As New FormCustomsProcedures

        frmNewSupplier.ShowDialog()

    End Sub

    ''' <summary>
    ''' Resets every search filter, sets the status combo back to OPEN and unbinds the result grid,
    ''' so old results stay hidden until the next search.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        textImporter.EditValue = ""
        textsupplier.EditValue = ""
        textdeclaration.EditValue = ""
        texttracking.EditValue = ""
        textvessel.EditValue = ""
        Datestartdate.Text = ""
        DateEndDate.Text = ""
        textassessment.Text = ""
        ComboBoxEdit1.Text = "OPEN"
        mainsearchcontrolgrid.DataSource = Nothing

    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        ' Any value other than exactly "OPEN", including an empty one, ticks checkclosed.
        If ComboBoxEdit1.Text = "OPEN" Then

            checkclosed.Checked = False
        Else
            checkclosed.Checked = True
        End If

    End Sub

    Private Sub bbtnCost1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnCost1.ItemClick
        Dim mysql As String
        mysql = ""


        Dim paramater(0) As String
        Dim paramatervalues(0) As String

        Dim xtracostsheetsummary As New XtraCostSheetSummary
        xtracostsheetsummary.xrlabel.Text = "Cost Sheet Summary for Entry # " & mentryNumber
        mysql = "select * from view_cost_sheet where entry_no = @mentry_number;"
        mysql = mysql & " select * from view_additional_charges where entry_no = @mentry_number order by fee_description"
        paramater(0) = "@mentry_number"
        paramatervalues(0) = mentryNumber

        Dim dts As DataSet = generic_dataset(CommandType.Text, mysql, paramater, paramatervalues)

        ' After a cost sheet is printed, the header can no longer be modified from this form until
        ' something enables the button again.
        btnmodifyentryheader.Enabled = False

        xtracostsheetsummary.DataSource = dts.Tables(0)

        ' The additional-charges subreport is filled only when charges exist. Otherwise it is
        ' hidden, so an empty block does not print.
        If dts.Tables(1).Rows.Count > 0 Then

            ' The subreport's ReportSource must be an XtraAdditionalSummary for this conversion to
            ' succeed.
            Dim xtraadditionalsummary As XtraAdditionalSummary = xtracostsheetsummary.XrSubreport1.ReportSource
            xtraadditionalsummary.DataSource = dts.Tables(1)
            xtraadditionalsummary.CreateDocument()

        Else : xtracostsheetsummary.XrSubreport1.Visible = False

        End If


        xtracostsheetsummary.ShowPreviewDialog()

    End Sub

    ''' <summary>
    ''' Checks the PRINT_COST right first, then requires at least one line item in GridView1 before
    ''' any query runs.
    ''' </summary>
    Private Sub bbtnCost2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnCost2.ItemClick

        If SecuritySystem.check_rights("PRINT_COST", musergroup, permissions_table) = False Then Exit Sub
        If GridView1.RowCount = 0 Then MessageBox.Show("Cannot generate this report.  No items have been added to this declaration", "Missing line items", MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub

        Dim mysql As String
        mysql = ""


        Dim paramater(0) As String
        Dim paramatervalues(0) As String


        Dim xtracostsheetitems As New XtraCostSheetDetails


        mysql = "select * from view_cost_sheet_items where entry_no = @mentry_number;"
        ' Unlike the summary report, the additional charges here have no ORDER BY, so they come
        ' back in whatever order the view returns.
        mysql = mysql & " select * from view_additional_charges where entry_no = @mentry_number;"

        paramater(0) = "@mentry_number"
        paramatervalues(0) = mentryNumber

        Dim dts As DataSet = generic_dataset(CommandType.Text, mysql, paramater, paramatervalues)

        btnmodifyentryheader.Enabled = False
        xtracostsheetitems.DataSource = dts.Tables(0)
        ' The header labels come from the form's combos and reference box, not from the data set.
        xtracostsheetitems.xrimporter.Text = cbo_cat_importers.Text
        xtracostsheetitems.xrsupplier.Text = cbo_cat_suppliers.Text
        xtracostsheetitems.xrvessel.Text = cbo_cat_vessel.Text
        xtracostsheetitems.xrreference.Text = textreference_number.Text

        If dts.Tables(1).Rows.Count > 0 Then
            Dim xtraadditionalsummary As XtraAdditionalSummary = xtracostsheetitems.XrSubreport1.ReportSource
            xtraadditionalsummary.DataSource = dts.Tables(1)
            xtraadditionalsummary.CreateDocument()

        Else : xtracostsheetitems.XrSubreport1.Visible = False

        End If

        xtracostsheetitems.ShowPreviewDialog()
    End Sub

    ''' <summary>
    ''' Renders PrintableComponentLink2 with its current page settings and shows a preview that does
    ''' not block the form. The extract button later sets Legal landscape on the same link.
    ''' </summary>
    Private Sub bbtnExcelCosts_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnExcelCosts.ItemClick
        Me.PrintableComponentLink2.CreateDocument()
        PrintableComponentLink2.ShowPreview()
    End Sub

    ''' <summary>
    ''' Opens the inventory form in COSTING mode for the stock number of the focused cost-sheet row.
    ''' Any failure, such as no focused row, is caught and reported with Err.Description.
    ''' </summary>
    Private Sub GridView11_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView11.DoubleClick
        Try
            Dim frm_Tariff As New FrmInventory
            frm_Tariff.magreement_type = cbo_cat_agreements.EditValue
            frm_Tariff.mcalling_mode = "COSTING"

            ' Inside the With block, !stock_no is shorthand for the row's "stock_no" column.
            With GridView11.GetDataRow(GridView11.FocusedRowHandle)
                frm_Tariff.textstocknumber.Text = !stock_no
                frm_Tariff.mstocknumber = !stock_no
            End With

            frm_Tariff.mtariff_number = gtariffNumber
            frm_Tariff.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(Err.Description, "Error while loading the form.", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    Private Sub CostSheetItemsControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CostSheetItemsControl.Click
        ' The invoice-costings button is enabled before the empty-grid check, so it turns on even
        ' when the grid has no rows.
        btninvoicecostings.Enabled = True
        If GridView11.RowCount = 0 Then Exit Sub

        Dim mrow As DataRow = GridView11.GetDataRow(GridView11.FocusedRowHandle)
        With mrow
            textselectedinvoice.EditValue = !invoice_number
        End With
    End Sub

    Private Sub btnconsignment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnconsignment.Click

        Dim frmconsignment As New FormConsignmentNote
        frmconsignment.mentry_no = mentryNumber
        frmconsignment.mdeclarant_code = cbo_cat_declarants.EditValue
        frmconsignment.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' Turning the save button salmon flags that the part-entry value has changed since the last
    ''' save.
    ''' </summary>
    Private Sub textmultiple_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textmultiple.EditValueChanged
        btnSaveitem.Appearance.BackColor = Color.LightSalmon

    End Sub

    Private Sub btnRepack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepack.Click
        ' The packing-list quantity is the repack count times the invoice quantity, so 12 per unit
        ' times 5 units gives 60. Setting it raises textpackinglist_EditValueChanged, which then
        ' compares it with the invoice quantity.
        textpackinglist.EditValue = textrepacking.EditValue * textinvoicequantity.EditValue
    End Sub

    Private Sub textpackinglist_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textpackinglist.DoubleClick
        ' A double-click resets the packing list to exactly the invoice quantity, which hides the
        ' over-quantity warning labels.
        textpackinglist.EditValue = textinvoicequantity.EditValue
    End Sub

    Private Sub chkBond_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBond.EditValueChanged
        ' Acts only when the box is ticked and minitial_load is False. This stops a saved entry's
        ' values from being overwritten while the form loads. Unticking the box does not restore
        ' the previous values.
        If chkBond.CheckState = CheckState.Checked Then
            If minitial_load = False Then
                textregime.Text = "IM7"
                textcpc.Text = "7000"
                ' Changing textmultiple also raises its change handler, which highlights the save
                ' button.
                textmultiple.Text = "2"
                MessageBox.Show("Please note that the Regime, CPC, and Part Entry# have been Updated.  Change Manually to Override.  Press the Save button to Confirm/Save Changes.", "In-Bond Changes", MessageBoxButtons.OK, MessageBoxIcon.Information)
                textpackinglist.Focus()
            End If
        End If
    End Sub

    Private Sub textpackinglist_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textpackinglist.EditValueChanged

        ' Both values must convert to Decimal. A packing list of 60 against an invoice quantity of
        ' 50 shows the two warning labels, while 50 against 50 hides them.
        If CDec(textpackinglist.EditValue) > CDec(textinvoicequantity.EditValue) Then
            LabelControl203.Visible = True
            LabelControl204.Visible = True
        Else
            LabelControl203.Visible = False
            LabelControl204.Visible = False
        End If
    End Sub

    Private Sub BarThirdSchedule_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarThirdSchedule.ItemClick


        ' entry_costing_editor in THIRD_SCHEDULE mode supplies the report rows. The remaining
        ' arguments are fixed empty strings and zeros.
        Dim dts As DataSet = entry_costing_editor("THIRD_SCHEDULE", mentryNumber, "", "", 0D, 0D, "", "", 0.0, 0D, 0D)
        Dim xtrathirdschedule As New XtraThirdSchedule


        ' The header lines are assembled from the vessel, arrival date, rotation number, B/L
        ' number and the global customer name rather than from the data set.
        xtrathirdschedule.XrTracking.Text = "GC #:" & mentryNumber
        xtrathirdschedule.xrvessel.Text = "Regarding the undermentioned price-controlled goods imported on " & cbo_cat_vessel.Text & " of " & DtArrival_Date.EditValue
        xtrathirdschedule.xrrotationline.Text = "Rot. No " & textmanifest_reference.Text & "     B/L No. " & textdocumentnumber.Text & "    Cleared on Customs Entry:"
        xtrathirdschedule.xrlabelcertificate.Text = gcustomerName & " hereby certifies that all particulars stated below are true and correct."

        xtrathirdschedule.DataSource = dts.Tables(0)
        xtrathirdschedule.ShowPreviewDialog()

    End Sub

    Private Sub hideContainerTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hideContainerTop.Click

    End Sub

    Private Sub btnextractitems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnextractitems.Click
        ' With no line items there is nothing to extract. Otherwise the link is switched to Legal
        ' landscape and previewed in a modal dialog.
        If GridView1.RowCount = 0 Then Exit Sub
        PrintableComponentLink2.PaperKind = System.Drawing.Printing.PaperKind.Legal
        PrintableComponentLink2.Landscape = True
        PrintableComponentLink2.CreateDocument()
        PrintableComponentLink2.ShowPreviewDialog()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' The limit date is the assessment date plus mlimit days. With mlimit at 30, the limit
        ' falls 30 calendar days after assessment, across month ends.
        datelimit.EditValue = (CDate(dateassessment.EditValue)).AddDays(mlimit)
    End Sub

    Private Sub BarButtonDelete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonDelete.ItemClick
        ' The screen is cleared before the deletions dialog opens. The dialog is owned by this
        ' form and receives mentryNumber as it stands after clear_screen.
        clear_screen("NONE")

        Dim frmdeletions As New FormDeletions
        frmdeletions.mentry_number = mentryNumber
        Me.AddOwnedForm(frmdeletions)
        frmdeletions.ShowDialog()

    End Sub

    Private Sub btnrefreshtotals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrefreshtotals.Click
        ' Recalculates the summary totals for the current entry, then returns focus to the
        ' grouping-mode combo.
        reload_summary_totals(mentryNumber)
        cbogroupingmode.Focus()
    End Sub

    Private Sub GridView7_CustomColumnSort(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnSortEventArgs) Handles GridView7.CustomColumnSort
        ' Only the Entry Code column is sorted here. Every other column keeps the grid's default
        ' sort because e.Handled stays False for it.
        If e.Column.Caption <> "Entry Code" Then
            Exit Sub
        End If
        Dim numValue1 As Integer = Convert.ToInt32(e.Value1)
        Dim numValue2 As Integer = Convert.ToInt32(e.Value2)

        ' Comparing the values as integers puts 9 before 10, where a text comparison would put
        ' "10" first. Each value must convert to Int32.
        e.Result = numValue1.CompareTo(numValue2)
        e.Handled = True
    End Sub

    Private Sub textvoyage_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textvoyage.EditValueChanged

    End Sub

    Private Sub mnuwaybill_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuwaybill.ItemClick
        ' Answering No aborts before any file is written.
        If MessageBox.Show("Please confirm that you want to build the XML File.", "Build XML File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        Dim filename As String = ""
        Dim linenumber As Integer = 0

        ' No separator is added between "waybills" and the entry number, so entry 123 produces
        ' "waybills123.xml" inside gasycuda_path.
        filename = gasycuda_path & "\waybills" & mentryNumber & ".xml"


        ManifestXMLExporter(filename, mentryNumber)

        MessageBox.Show("The selected entry has been exported to the XML File(s)", "Process Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub textcalculatedratio_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textcalculatedratio.DoubleClick
        ' Double-clicking the calculated ratio is the way to re-enable the summarize button.
        btnsummarize.Enabled = True
    End Sub

    Private Sub BarRelink_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarRelink.ItemClick
        ' Relinking runs only after the user confirms.
        If MessageBox.Show("Please Confirm that you want to relink this Entry.", "Relink Item to Preceeding Document", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        relink_bonding_entry(mentryNumber)

    End Sub

    ''' <summary>
    ''' Cancels the open entry after confirmation. The entry stays in the database, marked CANCELLED
    ''' and unlocked.
    ''' </summary>
    Private Sub btncancelentry_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btncancelentry.ItemClick
        If MessageBox.Show("Please confirm that you want to Cancel the selected Entry.", "Entry Cancellation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        Dim frmwait As New WaitDialogForm(gprograme_name)
        frmwait.SetCaption("Initializing Startup Files.  Please wait.")

        Try


            ' The update sets the status to CANCELLED and releases the lock in one statement,
            ' keyed on @mentry_no.
            Dim mysql As String = "update data_entryheader set entry_status = 'CANCELLED', used_by = 'UNLOCKED' where  entry_no =  @mentry_no;"
            Dim paramater() As String = {"@musername", "@mentry_no"}
            Dim paramatervalues() As String = {musername, mentryNumber}
            generic_dataset(CommandType.Text, mysql, paramater, paramatervalues)

            ' Disables every editing, saving and export button, so the cancelled entry cannot be
            ' changed from this screen.
            textstatus.Text = "CANCELLED"

            BtnSave.Enabled = False
            btnSaveitem.Enabled = False
            BTNNewItem.Enabled = False
            btnelectronic.Enabled = False
            btngetpo.Enabled = False
            btnDeleteItem.Enabled = False
            btnclassify.Enabled = False
            btntariff.Enabled = False
            BtnAttach.Enabled = False
            btnreopen.Enabled = False
            btnconsignment.Enabled = False
            btnsummarize.Enabled = False
            btnentryapproval.Enabled = False
            btnexportxml.Enabled = False
            btnmodifyentryheader.Enabled = False

            ' The wait dialog is closed before the grids are rebound, so it does not stay over the
            ' refreshed screen.
            frmwait.Close()
            lookupwarehouse.EditValue = gdefault_warehouse
            mainsearchcontrolgrid.DataSource = view_entry_searches()
            LineItemGridControl.DataSource = Nothing
            ' Marks the focused search row as CANCELLED locally. AcceptChanges clears its modified
            ' state, so the change is not treated as a pending edit.
            Dim mrow As DataRow = GridView2.GetDataRow(GridView2.FocusedRowHandle)
            mrow("entry_status") = "CANCELLED"
            mrow.AcceptChanges()
            GridView2.ExpandAllGroups()

        Catch ex As Exception
            ' Any failure in the update or the refresh closes the wait dialog and shows a generic
            ' message.
            frmwait.Close()
            MessageBox.Show("Errors were encountered while loading startup files.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while loading.", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        ' The search screen is shown whether the cancellation succeeded or failed.
        EntrySearch.Show()
    End Sub

    Private Sub BarBtnTransit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarBtnTransit.ItemClick
        ' Prints the container application with its flag set to True.
        print_container_application(True)

    End Sub

    Private Sub BarButtonItemEPZ_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemEPZ.ItemClick
        ' Stores the right name in the form-level field msecurity_name before checking it, then
        ' requires line items in GridView1.
        msecurity_name = "PRINT_WORKSHEET"
        If SecuritySystem.check_rights(msecurity_name, musergroup, permissions_table) = False Then Exit Sub
        If GridView1.RowCount = 0 Then MessageBox.Show("Cannot generate this report.  No items have been added to this declaration", "Missing line items", MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub

        ' The stored procedure's parameter names are passed without an @ prefix, and the entry
        ' code is fixed at "0".
        Dim paramater() As String = {"mentry_number", "mentry_code"}
        Dim paramatervalues() As String = {mentryNumber, "0"}

        ' The tables used are: Tables(0) items, Tables(1) expenses, Tables(2) duties, Tables(4)
        ' revenue loss and Tables(5) the ratio row.
        Dim dts As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_get_worksheet_items", paramater, paramatervalues)

        Dim xtracmz As New XtraCMZWorksheet


        xtracmz.DataSource = dts.Tables(0)

        xtracmz.xrimporter.Text = (cbo_cat_importers.Text.Trim & " (" & cbo_cat_importers.EditValue & ")")
        xtracmz.xrsupplier.Text = cbo_cat_suppliers.Text
        xtracmz.xrpaymenttype.Text = cbo_cat_paymentterms.Text
        xtracmz.xrvessel.Text = cbo_cat_vessel.Text

        xtracmz.xrreference.Text = textreference_number.Text
        xtracmz.xrdocument.Text = textdocumentnumber.Text
        ' Tables(5) must contain at least one row, or this line throws.
        xtracmz.xrratio.Text = dts.Tables(5).Rows(0)("bz_ratio")
        xtracmz.xrrotation.Text = textmanifest_reference.EditValue
        xtracmz.xrarrivaldate.Text = DtArrival_Date.EditValue
        xtracmz.xrxchrate.Text = textexchrate.EditValue
        xtracmz.XrContainNo.Text = textcontainer.EditValue
        xtracmz.xroriginate.Text = cbo_Cat_countries.EditValue

        ' The expense subreport is always bound, even when Tables(1) has no rows.
        Dim xtraadditionalsummary As XtraExpenseSummary = xtracmz.XrSubreport1.ReportSource
        xtraadditionalsummary.DataSource = dts.Tables(1)
        xtraadditionalsummary.CreateDocument()

        If dts.Tables(2).Rows.Count > 0 Then
            Dim xtraduties As xtradutiesSummary = xtracmz.XrSubreport2.ReportSource

            xtraduties.DataSource = dts.Tables(2)
            xtraduties.CreateDocument()
        Else
            xtracmz.XrSubreport2.Visible = False
        End If

        If dts.Tables(4).Rows.Count > 0 Then
            ' The revenue-loss subreport is shown only when the first loss row's line_total is
            ' above zero. Otherwise its visibility stays as designed.
            If dts.Tables(4).Rows(0)("line_total") > 0 Then
                Dim xtralosses As XtraRevenueLoss = xtracmz.XrSubreport3.ReportSource
                xtralosses.DataSource = dts.Tables(4)
                xtracmz.XrSubreport3.Visible = True
                xtralosses.CreateDocument()

            End If
        End If
        ' The worksheet preview does not block the form, unlike the cost-sheet previews.
        xtracmz.ShowPreview()
    End Sub

    Private Sub btncurrency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncurrency.Click
        Dim ctrform As New frmControlsGeneric
        ctrform.control_mode = MNUCURRENCIES.Caption
        ctrform.Text = "Control Files:" & MNUCURRENCIES.Caption
        ' Enables the refresh button, so currencies edited in the dialog can be reloaded with
        ' btnrefreshcurrency.
        btnrefreshcurrency.Enabled = True
        ctrform.ShowDialog(Me)
    End Sub

    Private Sub btnrefreshcurrency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrefreshcurrency.Click
        ' Reloads the startup lookup data in REFRESH mode, which picks up currency changes made in
        ' the control-file editor.
        load_startup_files("REFRESH", "", 0)

    End Sub

    ''' <summary>
    ''' Opens the fee editor in MAIN_SOCIAL mode. The admin button uses the same form in MAIN_ADMIN
    ''' mode.
    ''' </summary>
    Private Sub btncheckSocial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncheckSocial.Click
        Dim ctrform As New FormSocialFee
        ctrform.mcurrent_mode = "MAIN_SOCIAL"
        ctrform.Text = "SOCIAL FEE EDITOR"
        Me.AddOwnedForm(ctrform)
        ctrform.ShowDialog()
    End Sub

    Private Sub btncheckadmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncheckadmin.Click
        Dim ctrform As New FormSocialFee
        ctrform.mcurrent_mode = "MAIN_ADMIN"
        ctrform.Text = "ADMIN FEE EDITOR"
        Me.AddOwnedForm(ctrform)
        ctrform.ShowDialog()
    End Sub

    Private Sub textentrycode_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textentrycode.EditValueChanged

    End Sub
End Class
