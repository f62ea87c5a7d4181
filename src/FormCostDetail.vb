''' <summary>
''' When the form loads, it fetches the cost detail rows for one entry number and shows them in the
''' pivot grid.
''' </summary>
Public Class FormCostDetail
    ''' <summary>
    ''' Set this before the form is shown, because the load handler reads it as the query filter.
    ''' </summary>
    Public mentry_no As String
    Private Sub FormCostDetail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mysql As String
        Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim ds As New DataSet
        Dim conn As New MySql.Data.MySqlClient.MySqlConnection(utilities.get_connection_string)


        mysql = "select * from view_cost_detail where entry_no = @mentry_no  "

        da = New MySql.Data.MySqlClient.MySqlDataAdapter(mysql, conn)
        da.SelectCommand.CommandType = CommandType.Text
        ' A bound parameter keeps the entry number out of the SQL text.
        da.SelectCommand.Parameters.AddWithValue("@mentry_no", mentry_no)
        ' Fill opens the closed connection itself and closes it afterwards.
        da.Fill(ds)

        PivotGridControl1.DataSource = ds.Tables(0)



    End Sub
End Class
