' Shows the line items of one entry, lets the user mark some of them and moves the marked items
' into a deleted-items table. The caller must set mentry_number before the form loads, because
' Load uses it to fill both grids: live items in GridControl1 and already-deleted items in
' GridControl2. Marking only sets each row's "selected" column to "Y" or "N" in memory. The delete
' handler reads that column back, removes each marked row from the database, resequences the entry
' and refreshes the line-item grid and item count on the owning FrmMain.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Public Class FormDeletions
    ''' <summary>
    ''' Entry whose items are listed; it must be set before Load runs and is reused by the delete
    ''' handler.
    ''' </summary>
    Public mentry_number As Integer
    Private Sub FormDeletions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One batch returns two result sets: table 0 holds live items and table 1 holds deleted
        ' items.
        Dim mLineItems As DataSet = load_items(mentry_number)
        GridControl1.DataSource = mLineItems.Tables(0)
        GridControl2.DataSource = mLineItems.Tables(1)
        ' Export is only possible when the entry already has deleted items to show.
        If mLineItems.Tables(1).Rows.Count > 0 Then
            btnexport.Enabled = True
        Else
            btnexport.Enabled = False
        End If
    End Sub

    Private Sub btnclose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The query parameter is filled from the mentry_number field. Every row starts with "selected"
    ''' set to 'N', so the marking buttons only ever change it in memory.
    ''' </summary>
    Private Function load_items(ByVal mselected_entry As Integer) As DataSet
        Dim mquery As String = ""
        mquery = "select line_number, entry_no, stock_no, quantity, description, invoice_amount, tariff_no, entry_code, entry_group, invoice_number, invoice_date, "
        mquery += " record_number, 'N' as selected  from data_entry_items where entry_no = @mentry_number;"
        mquery += " select line_number, entry_no, stock_no, quantity, description, invoice_amount, tariff_no, entry_code, entry_group, invoice_number, invoice_date, "
        mquery += " record_number, 'N' as selected  from data_entry_items_deleted where entry_no = @mentry_number;"
        Dim mArguments1() As String = {"@mentry_number"}
        ' The Integer entry number is passed to the data layer as text.
        Dim mValues1() As String = {mentry_number}
        Dim tresults As DataSet = DataAccessLayer.generic_dataset(CommandType.Text, mquery, mArguments1, mValues1)
        mArguments1 = Nothing
        mValues1 = Nothing
        Return tresults
    End Function
    Private Sub delete_items(ByVal mrecord_number As Integer)
        ' The copy runs before the delete in the same batch, so the row still exists when it is
        ' copied. "select *" needs both tables to have the same columns in the same order.
        Dim mquery As String = "insert into data_entry_items_deleted select * from data_entry_items where record_number = @mrecord_number;"
        mquery += "delete from data_entry_items where record_number = @mrecord_number"
        Dim mArguments1() As String = {"@mrecord_number"}
        Dim mValues1() As String = {mrecord_number}
        Dim tresults As DataSet = DataAccessLayer.generic_dataset(CommandType.Text, mquery, mArguments1, mValues1)
        mArguments1 = Nothing
        mValues1 = Nothing
    End Sub
    ''' <summary>
    ''' Fills the three match boxes from the focused row and enables the buttons that mark rows by
    ''' those values.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        If GridView1.RowCount > 0 Then
            Dim drow As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            textinvoice.Text = drow("invoice_number")
            texttariff.Text = drow("tariff_no")
            textstock.Text = drow("stock_no")
            btninvoice.Enabled = True
            btntariff.Enabled = True
            btnstocknumber.Enabled = True
        End If
    End Sub

    Private Sub btninvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btninvoice.Click
        Dim drow As DataRow
        ' Marks every live row whose invoice number equals the box text, so one click can mark
        ' several rows. Rows that don't match keep their current mark.
        For k = 0 To GridView1.DataRowCount - 1
            If GridView1.GetRowCellValue(k, GridView1.Columns("invoice_number")) = textinvoice.Text Then
                drow = GridView1.GetDataRow(k)
                drow("selected") = "Y"
                ' AcceptChanges commits the new flag, so the row is not left in a Modified state.
                drow.AcceptChanges()
            End If
        Next

    End Sub

    ''' <summary>
    ''' Clears the mark on every live row. The matching buttons then start from nothing.
    ''' </summary>
    Private Sub btnunselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnunselect.Click
        Dim drow As DataRow
        For k = 0 To GridView1.DataRowCount - 1
            drow = GridView1.GetDataRow(k)
            drow("selected") = "N"
            drow.AcceptChanges()
        Next
    End Sub

    Private Sub btntariff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntariff.Click
        Dim drow As DataRow
        For k = 0 To GridView1.DataRowCount - 1
            ' Same matching as the invoice button, but on the tariff number.
            If GridView1.GetRowCellValue(k, GridView1.Columns("tariff_no")) = texttariff.Text Then
                drow = GridView1.GetDataRow(k)
                drow("selected") = "Y"
                drow.AcceptChanges()
            End If
        Next
    End Sub

    Private Sub btnstocknumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnstocknumber.Click
        Dim drow As DataRow
        For k = 0 To GridView1.DataRowCount - 1
            ' Same matching as the invoice button, but on the stock number.
            If GridView1.GetRowCellValue(k, GridView1.Columns("stock_no")) = textstock.Text Then
                drow = GridView1.GetDataRow(k)
                drow("selected") = "Y"
                drow.AcceptChanges()
            End If
        Next
    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        Dim selected_records As Integer = 0
        Dim mrecord_number As Integer = 0
        Dim drow As DataRow
        Dim mtext As String = ""
        ' When the user group lacks the DELETE_ITEM right, the handler stops before counting or
        ' changing anything.
        If SecuritySystem.check_rights("DELETE_ITEM", main.musergroup, main.permissions_table) = False Then
            Exit Sub
        End If
        ' Counts the marked rows for the prompt. For example, three marked rows produce "You have
        ' selected 3 records for deletion".
        For k = 0 To GridView1.DataRowCount - 1
            If GridView1.GetRowCellValue(k, GridView1.Columns("selected")) = "Y" Then
                selected_records += 1
            End If
        Next
        If selected_records = 0 Then
            MessageBox.Show("You have not selected any records.  Please make selection and retry.", "Entry Item Deletion", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' A count of zero has already returned above, so this check always passes here.
        If selected_records > 0 Then
            mtext = "You have selected " & selected_records & " records for deletion.  Please Confirm the Activity"
            If MessageBox.Show(mtext, "Entry Item Deletion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If
        'Disable click buttons from the Main form
        btndelete.Enabled = False
        Dim TheForm As FrmMain
        ' The form must be shown with a FrmMain owner. Its save button is disabled while the
        ' owner's data is rebuilt below.
        TheForm = CType(Me.Owner, FrmMain)
        TheForm.btnSaveitem.Enabled = False

        ' Each marked row is moved with its own database call, using its record_number.
        For j = 0 To GridView1.DataRowCount - 1
            If GridView1.GetRowCellValue(j, GridView1.Columns("selected")) = "Y" Then
                drow = GridView1.GetDataRow(j)
                mrecord_number = drow("record_number")
                delete_items(mrecord_number)
            End If
        Next
        ' Resequencing runs once, after all deletions, on the remaining items of the entry.
        utilities.resequence_entry(mentry_number)
        'renew the on-screen lineitems table and the data_entry table
        Dim Arguments() As String = {"moperation", "mentry_no", "mrecord", "minvoice_number", "madditional_ratio", "mentry_code"}
        ' Names and values pair by position: a "SELECTION" operation for this entry, with
        ' placeholder values for the other arguments.
        Dim Values() As String = {"SELECTION", mentry_number, 0, "X", 0, ""}
        Dim mupdated_table As DataTable = DataAccessLayer.generic_selecter(4, "sp_data_entry_items_loader", Arguments, Values)
        ' When no items remain, the owner's grid is unbound instead of being given an empty table.
        If mupdated_table.Rows.Count <= 0 Then
            TheForm.LineItemGridControl.DataSource = Nothing
        Else
            TheForm.LineItemGridControl.DataSource = mupdated_table
        End If

        ' Sets the items count on the owner's summary row for this entry to the number of rows
        ' just reloaded.
        For j = 0 To TheForm.GridView2.DataRowCount - 1
            If TheForm.GridView2.GetRowCellValue(j, TheForm.GridView2.Columns("entry_no")) = mentry_number Then
                drow = TheForm.GridView2.GetDataRow(j)
                drow("items") = mupdated_table.Rows.Count
                drow.AcceptChanges()
            End If
        Next

        MessageBox.Show("Transaction has been Completed.", "Record deletion", MessageBoxButtons.OK, MessageBoxIcon.Information)


        Me.Close()

    End Sub

    ''' <summary>
    ''' Marks every live row at once.
    ''' </summary>
    Private Sub btnselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselect.Click
        Dim drow As DataRow
        For k = 0 To GridView1.DataRowCount - 1
            drow = GridView1.GetDataRow(k)
            drow("selected") = "Y"
            drow.AcceptChanges()
        Next
    End Sub

    Private Sub btnexport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexport.Click
        ' Builds the printable document as landscape legal paper and opens it in a preview dialog.
        PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.Legal
        PrintableComponentLink1.Landscape = True
        PrintableComponentLink1.CreateDocument()

        PrintableComponentLink1.ShowPreviewDialog()
    End Sub
End Class
