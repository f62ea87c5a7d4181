''' <summary>
''' Shows source documents in a grid; double-clicking a row stores it in mselected and closes the
''' form, so callers read mselected afterward.
''' </summary>
Public Class FormSourceDocuments
    Public mselected As DataRow
    Private Sub FormSourceDocuments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridControl1.DataSource = utilities.show_source_documents().Tables(0)
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick

        ' With no rows, mselected keeps its earlier value and the form stays open.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        Dim row As System.Data.DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        mselected = row
        Me.Close()

    End Sub
End Class
