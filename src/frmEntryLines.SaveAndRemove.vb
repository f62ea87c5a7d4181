' Lets the user save edited packed values from the grid back to temp_hofius_download, mark a row's
' package as valid when its code is edited, and clear or reload the holding-area records for the
' current entry. Saving walks only the changed rows of the first table in gridds and sends one
' parameterised update per row through generic_updater. Removal deletes by mentry_number and then
' reloads the grid with the chosen sort order.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Partial Public Class frmEntryLines
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Exiting here means the update loop only runs when gridds reports pending edits.
        If gridds.HasChanges = False Then
            MsgBox("No Changes were made to the records", MsgBoxStyle.Information, "Changes")
            Exit Sub
        End If

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        Dim dv1 As DataView = New DataView()
        dv1.Table = gridds.Tables(0)
        dv1.RowStateFilter = DataViewRowState.OriginalRows

        ' GetChanges keeps only rows whose state is not Unchanged, so rows the user never touched
        ' cause no database update.
        Dim modifiedtable As DataTable = gridds.Tables(0).GetChanges()

        Dim mpacked As String = ""
        Dim mrecnum As Integer = 0

        Dim dr As DataRow
        For Each dr In modifiedtable.Rows
            With dr
                mrecnum = !record_number
                mpacked = !packed

                Dim mqry As String = "update temp_hofius_download set packed  = @mpacked where record_number =  @mrecord"
                Dim parArray() As String = {"@mpacked", "@mrecord"}
                ' Both values travel as strings, so the record number is converted to text here.
                Dim valArray() As String = {mpacked, mrecnum}
                generic_updater(1, mqry, parArray, valArray)
                parArray = Nothing
                valArray = Nothing
            End With
        Next

        Me.Cursor = System.Windows.Forms.Cursors.Default
        ' Resetting row states means a second click reports no changes until the user edits again.
        gridds.AcceptChanges()
        MsgBox("Changes have been Saved to Database", MsgBoxStyle.Information, "Changes")
    End Sub

    Private Sub RepositoryItemLookUpEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemLookUpEdit1.EditValueChanged
        btnSave.Enabled = True
    End Sub

    Private Sub GridView2_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        ' The match is on the column caption, not its field name, so only the PkgCode column
        ' triggers the flag.
        If e.Column.Caption <> "PkgCode" Then Exit Sub

        Dim Valid As String = "Y"
        GridView2.SetRowCellValue(e.RowHandle, Me.GridView2.Columns.Item("valid_pkg"), Valid)
    End Sub

    Private Sub btnremove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnremove.Click
        Dim result As DialogResult = MessageBox.Show("Please confirm that you want to remove all items from the Holding Area.", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If result = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' Deleting before redisplaying makes the grid show the emptied holding area.
        Call remove_hofius_records()
        Call display_hofius_records(ComboSortOrder.EditValue)
    End Sub

    Private Sub remove_hofius_records()
        Dim mqry As String = "delete from temp_hofius_download where entry_no = @mentry_no"
        Dim parArray() As String = {"@mentry_no"}
        Dim valArray() As String = {mentry_number}
        generic_dataset(CommandType.Text, mqry, parArray, valArray)
    End Sub

    Private Sub btndisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndisplay.Click
        Call display_hofius_records(ComboSortOrder.EditValue)
    End Sub
End Class
