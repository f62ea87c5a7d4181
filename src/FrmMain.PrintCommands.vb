' Event handlers on the main entry form that preview reports for the current declaration,
' identified by the form-level mentryNumber, and run a few related maintenance actions. Most
' handlers call a data routine with an action keyword, read the returned DataSet's tables, copy
' values into the labels of a report object and open its preview dialog. The cost sheet depends on
' a fixed sequence of STARTUP, ADDITION, MODIFY and SELECTION calls keyed by entry and user name.
' Other handlers build an invoice list, combine certificates, store the overleaf message setting,
' and open the importer or items forms modally.
Imports System.Linq

Imports System.Deployment.Application
Imports Entries.utilities
Imports System.Data.SqlClient
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Registrator
Imports DevExpress.XtraEditors.Controls
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Runtime.InteropServices

Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Controls"

    ''' <summary>
    ''' Adds each invoice returned by BUILD_LIST to the listing under the chosen document type,
    ''' skipping invoices already recorded for that type.
    ''' </summary>
    Private Sub btnbuildlist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbuildlist.Click


        ' The placeholder text means no document type has been picked yet, so there is no code to
        ' list invoices under.
        If lookupattachmenttypes.Text = "Enter Document Type" Then
            MessageBox.Show("Please select the document code to be used in building list.", "Invalid document Type", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Else
            Dim dtInvoices As DataTable = manage_invoice_listing(mentryNumber, "", "", "BUILD_LIST", "", Date.Today).Tables(0)
            Dim invoiceNumber As String = ""
            Dim entryCode As String = ""
            Dim invoiceDate As Date
            For Each ro As DataRow In dtInvoices.Rows
                invoiceNumber = ro.Item("Invoice_number")
                entryCode = ro.Item("entry_code")
                invoiceDate = CDate(ro.Item("invoice_date"))
                ' An invoice is inserted only when CHECK_INVOICE's first row reports a
                ' record_count of zero, so clicking again adds no duplicates; the insert uses the
                ' invoice's own date rather than today.
                If manage_invoice_listing(mentryNumber, entryCode, invoiceNumber, "CHECK_INVOICE", lookupattachmenttypes.EditValue, Date.Today).Tables(0).Rows(0).Item("record_count") = 0 Then manage_invoice_listing(mentryNumber, entryCode, invoiceNumber, "INSERT_INVOICE", lookupattachmenttypes.EditValue, invoiceDate)

            Next

        End If
    End Sub

    Private Sub btnAsycudaImport_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAsycudaImport.ItemClick
        ' The importer runs modally and is disposed explicitly, because a form shown with
        ' ShowDialog is not disposed when it closes.
        Dim importer As New formxmlimporter()
        importer.ShowDialog()
        importer.Dispose()

    End Sub

    ''' <summary>
    ''' Previews the certificate using only the single text currently in the memo, unlike the
    ''' combine button below.
    ''' </summary>
    Private Sub btnprintcertificate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprintcertificate.Click
        Dim ocertificate As New XtraCertificate

        With ocertificate
            .xrentrynumber.Text = mentryNumber
            .xrimporter.Text = textconsigneename.Text
            .xrbrokers.Text = "Brokerage Firm:" & gcustomerName
            .xrcertificate.Text = Memocertificate.Text
            .xrsoftware.Text = gprograme_name

            .ShowPreviewDialog()
        End With
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click
        ' The key is set on the form-level field before the rights check, which tests it against
        ' the current user group's permissions.
        msecurity_name = "PRINT_WORKSHEET"

        If Not check_rights(msecurity_name, musergroup, permissions_table) Then
            Exit Sub
        End If


        ' The worksheet needs at least one line item; an empty item grid stops here with a
        ' message.
        If GridView7.RowCount = 0 Then
            MessageBox.Show("Cannot generate this report.  No items have been added to this declaration", "Missing line items", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The literal "BZD" and the selected entry code are passed straight through to the
        ' worksheet builder.
        generate_worksheet("BZD", textentrycode.EditValue)

    End Sub
    Private Sub GroupBox8_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox8.Enter

    End Sub
    Private Sub btncombinecerts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncombinecerts.Click
        ' COMBINE returns one row per certificate; each text is followed by three line breaks, so
        ' rows "A" and "B" give "A", three CRLFs, "B", three CRLFs, printed as one block.
        Dim dsResults As DataSet = update_entry_certificate("COMBINE", mentryNumber, textentrycode.EditValue, texttemplateid.EditValue, Memocertificate.Text, musername, mcertificate_rowid)
        Dim oticks As String = ""

        For Each orow As DataRow In dsResults.Tables(0).Rows
            oticks &= orow.Item("certificate") & vbCrLf & vbCrLf & vbCrLf
        Next

        Dim ocertificate As New XtraCertificate

        With ocertificate
            .xrentrynumber.Text = mentryNumber
            .xrimporter.Text = textconsigneename.Text
            .xrbrokers.Text = "Brokerage Firm:" & gcustomerName
            .xrcertificate.Text = oticks
            .xrsoftware.Text = gprograme_name

            .ShowPreviewDialog()
        End With
    End Sub
    Private Sub textdescription_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textdescription.EditValueChanged

    End Sub
    Private Sub bbtncost3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtncost3.ItemClick

        ' STARTUP prepares the cost data; an empty first table means there is nothing to cost, so
        ' no report opens.
        Dim dsCostSheet As DataSet = sp_temp_cost_sheet("STARTUP", mentryNumber, musername, 0, 0, 0, 0)

        If dsCostSheet.Tables(0).Rows.Count = 0 Then Exit Sub
        Dim oAmount As Decimal = 0.0
        Dim oLineNumber As Integer = 0
        ' Rates from the first STARTUP row feed ADDITION, with loss_of_exchange passed in the
        ' amount position and the two rates in the last two positions.
        Dim oWholesaleRate As Decimal = dsCostSheet.Tables(0).Rows(0).Item("wholesale_rate")
        Dim oInBondExchangeRate As Decimal = dsCostSheet.Tables(0).Rows(0).Item("inbond_rate")
        Dim oLossOfExchange As Decimal = dsCostSheet.Tables(0).Rows(0).Item("loss_of_exchange")
        dsCostSheet = sp_temp_cost_sheet("ADDITION", mentryNumber, musername, oLossOfExchange, 0, oWholesaleRate, oInBondExchangeRate)
        ' Each ADDITION row is written back with MODIFY under its entry line number, and SELECTION
        ' runs only afterwards, so it reads the modified amounts.
        For Each row As DataRow In dsCostSheet.Tables(0).Rows
            oAmount = row.Item("amount")
            oLineNumber = row.Item("entry_line_number")
            sp_temp_cost_sheet("MODIFY", mentryNumber, musername, oAmount, oLineNumber, 0, 0)
        Next
        ' SELECTION's tables are used by position: header fields in table 0, detail lines in table
        ' 1 and additional charges in table 2.
        dsCostSheet = sp_temp_cost_sheet("SELECTION", mentryNumber, musername, 0, 0, 0, 0)

        Dim oCostNew As New XtraCostSheetOld
        Dim oDt As Data.DataRow = dsCostSheet.Tables(0).Rows(0)
        With oCostNew
            .xrentry.Text = mentryNumber
            .xrimporter.Text = oDt.Item("importer")
            .xrinvoice.Text = oDt.Item("invoice_number")
            .xrvessel.Text = oDt.Item("vessel_name")
            .xrlossrate.Text = oDt.Item("loss_rate")
            .xrref.Text = oDt.Item("reference_number")
            .xrarrivaldate.Text = oDt.Item("arrival_date")
            oDt = Nothing

        End With
        'setting the datasource to the database
        oCostNew.DataSource = dsCostSheet.Tables(1)
        'binding the datasource to the sub report 
        If dsCostSheet.Tables(2).Rows.Count > 0 Then
            ' The subreport's existing ReportSource is bound and built in place; with no
            ' additional rows the subreport is hidden instead of printing empty.
            Dim oAdditional As XtraAdditionalSummary = oCostNew.XrSubreport1.ReportSource

            oAdditional.DataSource = dsCostSheet.Tables(2)
            oAdditional.CreateDocument()
        Else
            oCostNew.XrSubreport1.Visible = False
        End If

        oCostNew.ShowPreviewDialog()
    End Sub

    Private Sub btncoversheet_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btncoversheet.ItemClick
        Dim ocoversheet As New XtraCoverSheet
        ' The whole DataSet is bound to the cover sheet, while the entry number label is set
        ' directly.
        Dim dsData As DataSet = sp_get_cover_sheet(mentryNumber)

        With ocoversheet
            .DataSource = dsData
            .xrentrynumber.Text = mentryNumber
            .ShowPreviewDialog()
        End With
    End Sub
    Private Sub btnaudit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaudit.Click
        ' Shows the audit trail for the current line number in the grid; the remaining arguments
        ' are fixed values for this action.
        Dim dsData As DataSet = sp_data_entry_items_loader("DISPLAY_AUDIT", mentryNumber, mline_number, "X", 0, "")
        GridControl2.DataSource = dsData.Tables(0)
    End Sub
    Private Sub btnoverleafMessage_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnoverleafMessage.ItemClick
        Dim msg As String = "Do you want to include the CHK. OVERLEAF message in the XML file?"
        Dim msgTitle As String = ""
        Dim oCurrentValue As Object

        Dim oCurrentStatus As String = "Y"
        ' Reads the stored flag from the first row of cat_default_values.
        Dim dsStatus As DataSet = generic_dataset(CommandType.Text, "select display_overleaf_message from cat_default_values", New String() {}, New String() {})

        oCurrentValue = dsStatus.Tables(0).Rows(0).Item("display_overleaf_message")
        ' Displays a dialog box that requests the user to click one of the
        ' three buttons.
        Dim result As DialogResult = MessageBox.Show(msg, "Confirm requested transaction", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

        ' Checking to see which DialogResult button was selected
        ' by the user.
        If (result = DialogResult.Cancel) Then
            MessageBox.Show("Cancel Button Pressed", "Check Overleaf Option", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            If (result = DialogResult.No) Then
                oCurrentStatus = "N"
                MessageBox.Show("No Button Pressed", "Check Overleaf Option", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ElseIf (result = DialogResult.Yes) Then
                oCurrentStatus = "Y"
                MessageBox.Show("Yes Button Pressed", "Check Overleaf Option", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The update has no WHERE clause, so every row of cat_default_values receives the new
            ' flag.
            Dim SQl As String = "Update cat_default_values set display_overleaf_message = '" & oCurrentStatus & "'"
            generic_dataset(CommandType.Text, SQl, New String() {}, New String() {})
        End If
    End Sub
    Private Sub textentrygroup_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles textentrygroup.DoubleClick
        ' Blank group text means there is no group to open.
        If textentrygroup.Text.Trim.Length = 0 Then Exit Sub

        Dim processform As New formitems
        processform.mentry_number = mentryNumber
        processform.mentry_group = textentrygroup.EditValue

        ' The child form is given the same grouping-mode list source, so it offers the same
        ' choices as this form.
        processform.cbogroupingmode.Properties.DataSource = cbogroupingmode.Properties.DataSource

        ' Modal, so the entry number and group set above are in place before the items form runs,
        ' and it is disposed once closed.
        processform.ShowDialog()
        processform.Dispose()
    End Sub
#End Region

End Class
