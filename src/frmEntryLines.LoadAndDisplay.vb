Partial Public Class frmEntryLines
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmEntryLines_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If textentrynumber.Text = "" Then textentrynumber.Text = mentry_number
        RepositoryItemLookUpEdit1.DataSource = generic_dataset(CommandType.Text, "select code, description from cat_packages order by code", Nothing, Nothing).Tables(0)
        ComboSortOrder.EditValue = "record_number"
        Call display_hofius_records(ComboSortOrder.EditValue)
    End Sub

    ''' <summary>
    ''' Shows the held lines of this entry in the Held Items grid, ordered by msort_order (one of
    ''' ComboSortOrder's column names; anything else orders by record_number).
    ''' </summary>
    Private Sub display_hofius_records(ByVal msort_order As String)
        If Not ComboSortOrder.Properties.Items.Contains(msort_order) Then msort_order = "record_number"
        Dim mqry As String = "select * from temp_hofius_download where entry_no = @mentry_no order by " & msort_order
        Dim parArray() As String = {"@mentry_no"}
        Dim valArray() As String = {mentry_number}
        gridds = generic_dataset(CommandType.Text, mqry, parArray, valArray)
        GridControl2.DataSource = gridds.Tables(0)
        textrecordcount.EditValue = gridds.Tables(0).Rows.Count
        btnSave.Enabled = False
    End Sub
End Class
