' Loads one part of an entry into the form's header fields and grids, and maintains that part's
' attached documents and certificates through stored procedures. A double-click on the entry
' header grid records the chosen part and calls load_entry_details, which fills the header
' controls and binds the item, attachment and certificate grids from one multi-table dataset.
' Attachment and certificate edits take two steps: a new or select handler stores an operation
' string such as "ADDITION" or "MODIFY" and a row id in form-level fields, and the save or delete
' handler passes both to a stored procedure and rebinds the grid from the rows it returns. Other
' handlers export a part to XML, print a grid through the shared printable link, record the
' focused lookup field in mmode, and flag price variations on the costing grid.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Xml
Imports System.Data.SqlClient
Imports System.Math
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Data.OleDb
Imports Eonasdan
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Microsoft.Office.Core
Imports Excel = Microsoft.Office.Interop.Excel


Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

#Region "UNCLASSIFIED LOOKUP ROUTINES"

    ''' <summary>
    ''' mmode holds the name of the field that has focus, so clearing it here leaves no port context
    ''' once the field is left.
    ''' </summary>
    Private Sub textPreviousPort_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles textPreviousPort.LostFocus
        mmode = ""
    End Sub

    ''' <summary>
    ''' Marks the loading-port field as the active lookup target while it has focus; the LostFocus
    ''' handler below resets it.
    ''' </summary>
    Private Sub textloadingPort_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles textloadingPort.GotFocus
        mmode = "LOADINGPORT"

    End Sub



    Private Sub textloadingPort_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles textloadingPort.LostFocus
        mmode = ""
    End Sub
#End Region


    ''' <summary>
    ''' Fetches the header and related tables of one part with operation "SELECTION"; the caller
    ''' passes the part's entry_code as mcurrent_rownumber. Tables 0, 1, 2, 4 and 5 are read by
    ''' position, so the stored procedure must return them in that order.
    ''' </summary>
    Private Sub load_entry_details(ByVal mcurrent_entry_number As Long, ByVal mcurrent_rownumber As Long)

        Dim mPurchaseDataset As DataSet = utilities.sp_data_entryheader_loader("SELECTION", mcurrent_entry_number, "X", mcurrent_rownumber)
        ' With no header row the method returns before touching any control, so the values of the
        ' previously loaded part stay on screen.
        If mPurchaseDataset.Tables(0).Rows.Count = 0 Then
            Exit Sub
        End If
        Dim dr As DataRow
        Dim drh As DataRow

        dr = mPurchaseDataset.Tables(0).Rows(0) ' Header

        ' Columns assigned directly must not be DBNull or the assignment throws; the supplier and
        ' consignee columns go through ToString, which turns DBNull into empty text.
        textentrycode.Text = dr.Item("entry_code")
        ' Entry Party data
        textsuppliername.Text = dr.Item("supplier").ToString
        textsupplierstreet.Text = dr.Item("supplier_address").ToString
        textsuppliercity.Text = dr.Item("supplier_city").ToString

        textsuppliercode.Text = dr.Item("supplier_code").ToString

        textconsigneename.Text = dr.Item("consignee").ToString
        textconsigneeStreet.Text = dr.Item("consignee_address").ToString
        textconsigneeCity.Text = dr.Item("consignee_city").ToString

        textentryregime.Text = dr.Item("regime_code")
        textEntryPageCount.Text = dr.Item("page_count")
        textentryitemcount.Text = dr.Item("items_count")
        textentrypackages.Text = dr.Item("package_count")
        cboentrypaymentcode.EditValue = dr.Item("payment_code")
        cboentrycustomsoffice.EditValue = dr.Item("customs_office")

        cboentrycurrencycode.EditValue = dr.Item("currency_code")
        textentryexchangerate.Text = dr.Item("exchange_rate")
        cboentrydocumenttype.EditValue = dr.Item("document_type")
        textentrydocumentnumber.Text = dr.Item("document_number")
        lookupsum_country.EditValue = dr.Item("country_code")


        ' Appending "" makes a DBNull assessment number or message show as empty text instead of
        ' raising an error.
        textassessmentnumber.Text = dr.Item("assessment_no") & ""
        texttopmessage.Text = dr.Item("top_message") & ""

        ' An approved part shows its stored dates and locks the verify and approval buttons; any
        ' other status re-enables them and sets all three date editors to today, so stored dates
        ' are never shown for an unapproved part.
        If dr.Item("assessment_status") = "APPROVED" Then
            btnVerifyToBond.Enabled = False
            btnentryapproval.Enabled = False
            dateassessment.EditValue = dr.Item("assessment_date")
            datepaid.EditValue = dr.Item("date_paid")
            datedelivered.EditValue = dr.Item("date_delivered")
        Else
            btnVerifyToBond.Enabled = True
            btnentryapproval.Enabled = True
            dateassessment.EditValue = Date.Today
            datepaid.EditValue = Date.Today
            datedelivered.EditValue = Date.Today
        End If
        textmarks1.Text = dr.Item("marks_numbers1") & ""
        Textmarks2.Text = dr.Item("marks_numbers2") & ""

        ' Grid binding matches the table order: 1 is the summary items, 2 the attachments (the
        ' grid write_attachment rebinds), 4 the certificates (the grid the certificate handlers
        ' rebind). Table 3 is not used here.
        GridSummaryItems.DataSource = mPurchaseDataset.Tables(1)
        GridControl5.DataSource = mPurchaseDataset.Tables(2)
        GridCertificate.DataSource = mPurchaseDataset.Tables(4)

        ' Table 5 carries one totals row; when it is empty the totals editors keep the figures of
        ' whichever part was loaded before.
        If mPurchaseDataset.Tables(5).Rows.Count > 0 Then
            drh = mPurchaseDataset.Tables(5).Rows(0) ' Line item costings
            textHLineItems.EditValue = drh.Item("records")
            textHGrossWeight.EditValue = drh.Item("gross_weight")
            texthnetweight.EditValue = drh.Item("net_weight")
            texthPackages.EditValue = drh.Item("packages")
            texthinvoiceamount.EditValue = drh.Item("invoice_amount")
            texthadditional.EditValue = drh.Item("additional_charge")
            texthdiscount.EditValue = drh.Item("discount")
            texthsupplweight.EditValue = drh.Item("suppl_weight")
            texthsupplquantity.EditValue = drh.Item("suppl_quantity")
            texthimportduty.EditValue = drh.Item("id_taxes")
            texthgst.EditValue = drh.Item("gst_taxes")
            texthrrd.EditValue = drh.Item("rrd_taxes")
            texthet.EditValue = drh.Item("et_taxes")
            TexthExcise.EditValue = drh.Item("excise_taxes")
            texthfreight.EditValue = drh.Item("freight")
            texthsocialfee.EditValue = drh.Item("social_fee")
            texthadminfee.EditValue = drh.Item("admin_fee")
            texthcifvalue.EditValue = drh.Item("cif_value")
        End If

    End Sub

    ''' <summary>
    ''' Double-click on the entry header grid: loads the focused part and opens the tabs for editing
    ''' it.
    ''' </summary>
    Private Sub EntryHeaderGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles EntryHeaderGrid.DoubleClick

        Dim dr As DataRow

        ' An empty grid has no focused row to read, so printing is disabled and nothing is loaded.
        If GridView7.RowCount = 0 Then
            btnprint.Enabled = False
            Exit Sub
        Else
            btnprint.Enabled = True
        End If
        dr = GridView7.GetDataRow(GridView7.FocusedRowHandle)
        mselected_entry_code = dr.Item("entry_code")
        ' The packing_list column of the item grid is shown only for regime code "IM7" and hidden
        ' for every other regime.
        If dr.Item("regime_code") = "IM7" Then
            GridView6.Columns.ColumnByFieldName("packing_list").Visible = True
        Else
            GridView6.Columns.ColumnByFieldName("packing_list").Visible = False

        End If
        ' The entry number comes from the form-level mentryNumber, and only the part code comes
        ' from the clicked row.
        Me.load_entry_details(mentryNumber, dr.Item("entry_code"))
        btnmodifyentryheader.Enabled = True
        btnexportxml.Enabled = True
        XtraTabControl3.Enabled = True
        ' When the header is locked the user lands on XtraTabPage3, otherwise on the item tab.
        If chkLockHeader.Checked = True Then
            XtraTabControl3.SelectedTabPage = XtraTabPage3
        Else
            XtraTabControl3.SelectedTabPage = XtraEntryItems
        End If


    End Sub

    Private Sub textfinancials_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles textfinancials.DoubleClick
        Me.show_transactions()

    End Sub
    ''' <summary>
    ''' Marks the financials field as the active lookup target; LostFocus below clears it.
    ''' </summary>
    Private Sub textfinancials_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles textfinancials.GotFocus
        mmode = "TRANSACTION"
    End Sub
    Private Sub textfinancials_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles textfinancials.LostFocus
        mmode = ""
    End Sub

    ''' <summary>
    ''' Component is not set here, so this prints the component the link is assigned; the document
    ''' print restores that assignment after its preview.
    ''' </summary>
    Private Sub btnprintdeclarationList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnprintdeclarationList.Click

        ' Printing entry details
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.PrintableComponentLink1.Landscape = True
        ' CreateDocument comes after the paper settings so that the preview is laid out on Legal
        ' landscape pages.
        Me.PrintableComponentLink1.CreateDocument()
        Me.PrintableComponentLink1.ShowPreviewDialog()
    End Sub


    ''' <summary>
    ''' Readies the attachment panel for a new attachment: row id 0 and "ADDITION" tell the stored
    ''' procedure to insert, delete is disabled because no row is selected, and the apply-all box is
    ''' unchecked so an earlier choice does not carry over.
    ''' </summary>
    Private Sub btnadddocument_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnadddocument.Click
        attachmentpanel.Enabled = True
        btnsavedocument.Enabled = True
        btndeletedocument.Enabled = False
        checkapplyall.Checked = False
        checkapplyall.Visible = True
        mattachment_operation = "ADDITION"
        lookupattachmenttypes.Focus()
        mattachment_rowid = 0

    End Sub

    ''' <summary>
    ''' The rights check runs before validation, so a user without ATTACH_DOCUMENT gets no message
    ''' about missing fields.
    ''' </summary>
    Private Sub btnsavedocument_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnsavedocument.Click

        If SecuritySystem.check_rights("ATTACH_DOCUMENT", main.musergroup, main.permissions_table) = False Then Exit Sub
        If DxValidationProvider4.Validate = False Then
            MessageBox.Show("Please provide the information highlighted by the red icon", "Errors / Missing Information", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub
        End If
        Try
            ' A modification always targets the current part and the row in mattachment_rowid,
            ' even if the apply-all box is checked.
            If mattachment_operation = "MODIFY" Then
                Call write_attachment(mattachment_operation, mentryNumber, textentrycode.EditValue, lookupattachmenttypes.EditValue, textattacheddocument.Text, utilities.convert_date_to_string(dateAttacheddocumentdate.EditValue), "N", mattachment_rowid, main.musername)
            Else
                ' Apply-all writes the same attachment to every part listed in GridView7. For
                ' three parts that is three stored-procedure calls, each rebinding GridControl5,
                ' so the grid ends up showing the result of the last one. The mattach_all flag is
                ' "N" on every path.
                If checkapplyall.Checked = True Then
                    mattachment_rowid = 0
                    Dim idx2 As Integer = 0
                    For idx2 = 0 To Me.GridView7.RowCount - 1
                        Call write_attachment(mattachment_operation, mentryNumber, Me.GridView7.GetDataRow(idx2).Item("entry_code"), lookupattachmenttypes.EditValue, textattacheddocument.Text, utilities.convert_date_to_string(dateAttacheddocumentdate.EditValue), "N", mattachment_rowid, main.musername)
                    Next
                Else
                    Call write_attachment(mattachment_operation, mentryNumber, textentrycode.EditValue, lookupattachmenttypes.EditValue, textattacheddocument.Text, utilities.convert_date_to_string(dateAttacheddocumentdate.EditValue), "N", mattachment_rowid, main.musername)
                End If

            End If
            ' The save button is disabled only after the writes succeed; if one throws it stays
            ' enabled so the user can retry.
            btnsavedocument.Enabled = False
        Catch
            MessageBox.Show(Err.Description, "Error encountered while saving documents", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    ''' <summary>
    ''' Builds nine parallel parameter-name and value arrays (indexes 0 to 8) for
    ''' sp_data_entry_attachments and binds the attachment grid to the first table it returns.
    ''' </summary>
    Private Sub write_attachment(ByVal mcurrent_operation As String, ByVal mentry_number As Long, ByVal mentry_code As Integer, ByVal mdocument_code As String, ByVal mreference_number As String, ByVal mdocument_date As Date, ByVal mattach_all As String, ByVal mrowid As Long, ByVal mcurrent_user As String)
        Dim key(8) As String
        Dim values(8) As String
        key(0) = "moperation"
        key(1) = "mentry_no"
        key(2) = "mentry_code"
        key(3) = "mcode"
        key(4) = "mreference"
        key(5) = "mdocument_date"
        key(6) = "mattach_all"
        key(7) = "mrowid"
        key(8) = "musername"


        values(0) = mcurrent_operation
        values(1) = mentry_number
        values(2) = mentry_code
        values(3) = mdocument_code
        values(4) = mreference_number
        ' Callers pass a string from convert_date_to_string, which VB converts to the Date
        ' parameter; it is turned back into text here because every value goes to the stored
        ' procedure as a string.
        values(5) = utilities.convert_date_to_string(mdocument_date)
        values(6) = mattach_all
        values(7) = mrowid
        values(8) = mcurrent_user


        ' Rebinding from the procedure's result makes additions, changes and removals show in the
        ' grid as soon as the call returns.
        Dim dst As DataSet = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_data_entry_attachments", key, values)
        Me.GridControl5.DataSource = dst.Tables(0)
    End Sub

    ''' <summary>
    ''' Removes the attachment identified by mattachment_rowid after a rights check and a Yes/No
    ''' confirmation.
    ''' </summary>
    Private Sub btndeletedocument_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btndeletedocument.Click

        If SecuritySystem.check_rights("DETACH_DOCUMENT", main.musergroup, main.permissions_table) = False Then
            Exit Sub
        End If
        If MessageBox.Show("Please confirm that this attachment is to Deleted", "Attachment Deletion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' The button is disabled before the call so a second click cannot send a second removal
        ' for the same row.
        btndeletedocument.Enabled = False
        Call write_attachment("REMOVAL", mentryNumber, textentrycode.EditValue, lookupattachmenttypes.EditValue, textattacheddocument.Text, utilities.convert_date_to_string(dateAttacheddocumentdate.EditValue), "N", mattachment_rowid, main.musername)
    End Sub

    ''' <summary>
    ''' Prints the attachment grid on Letter portrait paper through the same link the declaration
    ''' list uses.
    ''' </summary>
    Private Sub btnprintdocuments_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnprintdocuments.Click
        ' Printing entry details
        Dim mprevious_component As System.ComponentModel.IComponent = Me.PrintableComponentLink1.Component
        Me.PrintableComponentLink1.Component = GridControl5
        Me.PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Me.PrintableComponentLink1.Landscape = False

        Me.PrintableComponentLink1.CreateDocument()
        Me.PrintableComponentLink1.ShowPreviewDialog()
        ' Restoring the earlier component matters because btnprintdeclarationList prints whatever
        ' component the link holds at the time.
        Me.PrintableComponentLink1.Component = mprevious_component


    End Sub

    ''' <summary>
    ''' Copies the code, name and description of the chosen template into the certificate editor;
    ''' mcertificate_operation and mcertificate_rowid are left unchanged, so the text fills
    ''' whichever certificate is being edited.
    ''' </summary>
    Private Sub Gridtemplates_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gridtemplates.DoubleClick
        Dim dr1 As DataRow
        If GridView9.RowCount = 0 Then
            Exit Sub
        End If
        dr1 = GridView9.GetDataRow(GridView9.FocusedRowHandle)
        With dr1
            texttemplateid.Text = dr1.Item("code")
            texttemplatedescription.Text = dr1.Item("name")
            Me.Memocertificate.Text = dr1.Item("description")
        End With
    End Sub

    ''' <summary>
    ''' Clears the certificate editor for a new certificate: row id 0 with "ADDITION" means an
    ''' insert, and the save, delete, combine and print buttons stay disabled at this point.
    ''' </summary>
    Private Sub btnnewcertificate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnnewcertificate.Click
        btndisplaycertificate.Enabled = True
        btnsavecertificate.Enabled = False
        btndeletecertificate.Enabled = False
        btncombinecerts.Enabled = False
        btnprintcertificate.Enabled = False
        texttemplateid.Text = ""
        texttemplatedescription.Text = ""
        Me.Memocertificate.Text = ""
        mcertificate_rowid = 0
        mcertificate_operation = "ADDITION"
        Memocertificate.Focus()


    End Sub


    ''' <summary>
    ''' Sends the current operation, part, template code, certificate text and row id to
    ''' update_entry_certificate and rebinds the certificate grid from its first table.
    ''' </summary>
    Private Sub btnsavecertificate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnsavecertificate.Click

        If SecuritySystem.check_rights("ATTACH_CERTIFICATE", main.musergroup, main.permissions_table) = False Then Exit Sub

        Dim mCertificateDataSet As DataSet = _
        update_entry_certificate(mcertificate_operation, mentryNumber, textentrycode.EditValue, texttemplateid.EditValue, Me.Memocertificate.Text, main.musername, mcertificate_rowid)
        Me.GridCertificate.DataSource = mCertificateDataSet.Tables(0)
        ' Disabling the buttons after the save means another change needs the certificate to be
        ' selected again from the grid.
        btnsavecertificate.Enabled = False
        btndeletecertificate.Enabled = False
        btndisplaycertificate.Enabled = False
    End Sub

    ''' <summary>
    ''' Loads the selected certificate into the editor and switches to "MODIFY" with its rowid, so
    ''' the next save updates that row.
    ''' </summary>
    Private Sub GridCertificate_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridCertificate.DoubleClick
        Dim dr1 As DataRow
        If GridView10.RowCount = 0 Then
            Exit Sub
        End If
        dr1 = GridView10.GetDataRow(GridView10.FocusedRowHandle)
        With dr1
            texttemplateid.Text = dr1.Item("certificate_code")
            texttemplatedescription.Text = dr1.Item("name")
            Me.Memocertificate.Text = dr1.Item("certificate")
            mcertificate_rowid = dr1.Item("rowid")
        End With
        btndeletecertificate.Enabled = True
        btnsavecertificate.Enabled = True
        btnprintcertificate.Enabled = True
        btncombinecerts.Enabled = True
        mcertificate_operation = "MODIFY"
        Memocertificate.Focus()
    End Sub

    Private Sub btndeletecertificate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btndeletecertificate.Click
        If SecuritySystem.check_rights("DETACH_CERTIFICATE", main.musergroup, main.permissions_table) = False Then Exit Sub
        If MessageBox.Show("Do you really want to delete this certificate", "Certificate Deletion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        btnprintcertificate.Enabled = False
        ' "REMOVAL" with the current mcertificate_rowid selects the row to delete; afterwards the
        ' editor is cleared and the row id reset to 0.
        mcertificate_operation = "REMOVAL"
        Dim mCertificateDataSet As DataSet = _
        update_entry_certificate(mcertificate_operation, mentryNumber, textentrycode.EditValue, texttemplateid.EditValue, Me.Memocertificate.Text, main.musername, mcertificate_rowid)
        Me.GridCertificate.DataSource = mCertificateDataSet.Tables(0)
        btnsavecertificate.Enabled = False
        texttemplateid.Text = ""
        texttemplatedescription.Text = ""
        Me.Memocertificate.Text = ""
        mcertificate_rowid = 0
    End Sub

    ''' <summary>
    ''' Writes the current part to an XML file after a rights check and a check that the entry has
    ''' not changed since its summary was built.
    ''' </summary>
    Private Sub btnexportxml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexportxml.Click

        If SecuritySystem.check_rights("CREATE_XMLFILE", main.musergroup, main.permissions_table) = False Then Exit Sub

        ' Any modified flag other than "N" blocks the export and takes the user to the tab where
        ' the summary can be rebuilt.
        If sp_update_modified_field("VERIFY", mentryNumber).Tables(0).Rows(0).Item("modified") <> "N" Then
            MessageBox.Show("Operation not allowed.  Entry has been modified.  Please rebuild the summary and then retry the operation.", "Invalid Operation", MessageBoxButtons.OK, MessageBoxIcon.Information)
            XtraTab.SelectedTabPage = XtraTabPage11
            btnstartprocess.Focus()
            Exit Sub
        End If
        Dim mfilename As String
        ' For entry 1205, part 2 the file is named gasycuda_path\ent1205-2.xml; the editor texts
        ' are trimmed so stray spaces do not reach the name.
        mfilename = main.gasycuda_path & "\ent" & textentrynumber.Text.Trim & "-" & textentrycode.Text.Trim & ".xml"

        ' The selection uses the entry number and part code from the editors, while the exporter
        ' also receives mentryNumber.
        Dim mEntryitemsDataset As DataSet = sp_asycuda_selection(textentrynumber.EditValue, textentrycode.EditValue)
        Call AsycudaXmlExporter.AsycudaFile(mentryNumber, textentrycode.EditValue, mEntryitemsDataset, mfilename)
        MessageBox.Show("Entry # " & mentryNumber.ToString & "  Part " & textentrycode.Text, "Single XML created")
    End Sub

    ''' <summary>
    ''' Passes the part code as the "mmultiple" parameter of sp_asycuda_selection and returns the
    ''' whole dataset unchanged.
    ''' </summary>
    Private Function sp_asycuda_selection(ByVal mentry_number As Long, ByVal msub_entry As Long) As DataSet
        Dim key(1) As String
        Dim value(1) As String
        key(0) = "mentry_number"
        key(1) = "mmultiple"


        value(0) = mentry_number
        value(1) = msub_entry

        Dim dst As DataSet = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_asycuda_selection", key, value)
        Return dst
    End Function


    Private Sub btnclosecostings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclosecostings.Click
        CostingPanel.HideSliding()
    End Sub

    ''' <summary>
    ''' Resets the charge editor for a new cost item: row id 0 with "ADDITION", an empty type, zero
    ''' amount, and delete disabled.
    ''' </summary>
    Private Sub btnaddcharge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnsavecharge.Enabled = True
        mcostItem_operation = "ADDITION"
        textchargetype.EditValue = ""
        textchargeamount.EditValue = 0
        textchargedetails.Text = ""
        btndeletecharge.Enabled = False
        mcostItem_rowid = 0
    End Sub

    ''' <summary>
    ''' For each costing row, stores the percentage gap between each_less_gst and local_cost in
    ''' pct_incr and sets price_increase to "Y" when the absolute gap exceeds the threshold in
    ''' TextFlagVariation.
    ''' </summary>
    Private Sub btngenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngenerate.Click
        Dim myPctVariation As Decimal = TextFlagVariation.EditValue

        If GridView11.RowCount <= 0 Then
            MessageBox.Show("Not found", "Exit")
            Exit Sub
        End If
        Dim mlocal_cost_column As DevExpress.XtraGrid.Columns.GridColumn
        mlocal_cost_column = GridView11.Columns.ColumnByFieldName("local_cost")
        Dim mpct_variation As DevExpress.XtraGrid.Columns.GridColumn
        mpct_variation = GridView11.Columns.ColumnByFieldName("pct_incr")
        Dim myEachNetGst As DevExpress.XtraGrid.Columns.GridColumn
        myEachNetGst = GridView11.Columns.ColumnByFieldName("each_less_gst")
        Dim mprice_increase_column As DevExpress.XtraGrid.Columns.GridColumn
        mprice_increase_column = GridView11.Columns.ColumnByFieldName("price_increase")
        ' Only the local-cost column is checked; the other three columns must exist in GridView11
        ' for the loop to work.
        If mlocal_cost_column Is Nothing Then Exit Sub

        Dim RowIndex As Integer
        Dim mflag As String
        ' BeginSort holds off re-sorting while cells are written, so row indexes stay stable
        ' during the loop; Finally always calls EndSort, even if a write throws.
        GridView11.BeginSort()
        Try
            Dim rowCount As Integer = GridView11.DataRowCount
            Dim mlocal_cost As Double
            Dim mpctvariation As Double
            Dim mEachLessGst As Double
            For RowIndex = 0 To rowCount - 1
                mlocal_cost = GridView11.GetRowCellValue(RowIndex, mlocal_cost_column)
                mpctvariation = 0
                mEachLessGst = GridView11.GetRowCellValue(RowIndex, myEachNetGst)
                mflag = "N"
                ' A zero local cost would divide by zero, so the row gets 0 and flag "N".
                If mlocal_cost = 0 Then
                    mpctvariation = 0
                Else
                    ' Example: local cost 10 and each_less_gst 11.5 give ((11.5 - 10) / 10) * 100
                    ' = 15.0; with a threshold of 10 the row is flagged "Y". A drop to 8.5 gives
                    ' -15.0 and is flagged as well because Abs is used. Round to one decimal uses
                    ' Math's default round-half-to-even.
                    mpctvariation = Round(((mEachLessGst - mlocal_cost) / mlocal_cost) * 100, 1)
                    If Abs(mpctvariation) > myPctVariation Then
                        mflag = "Y"
                    End If
                End If
                GridView11.SetRowCellValue(RowIndex, mpct_variation, mpctvariation)
                GridView11.SetRowCellValue(RowIndex, mprice_increase_column, mflag)
            Next
        Finally
            GridView11.EndSort()
        End Try
    End Sub

End Class
