' Maintains the security_modules table: load_modules fills the grid, and the new button or a grid
' click puts the form into add or modify mode before Save writes the inputs back. The mode is kept
' in moperation, which Save reads to choose between an insert and an update keyed by module_name.
' After a successful save the grid is reloaded so it shows the stored rows.
Imports MySql.Data.MySqlClient
Public Class FormModule

    ''' <summary>
    ''' Shared edit mode: "ADDITION" from the new button, "MODIFY" from a grid click; Save treats
    ''' any other value, including this empty start value, as an update.
    ''' </summary>
    Private moperation As String = ""

    Private Sub FormModule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        load_modules()
    End Sub

    Private Sub load_modules()
        Dim CommandString As String = ""
        Dim MySQLConn As New MySqlConnection(utilities.get_connection_string())
        Dim MySQLCmd As New MySqlCommand()
        Dim MySQLDa As New MySqlDataAdapter()
        Dim MySQLDs As New DataSet()

        ' There is no Catch, so a failed open or query propagates to the caller, while Finally
        ' still closes and disposes the connection.
        Try
        MySQLConn.Open()
        MySQLCmd.Connection = MySQLConn
        ' Two statements run in one batch, so Fill creates Tables(0) for the modules and Tables(1)
        ' for the security pages, in that order.
        CommandString = "select module_name, module_description, module_type, page from security_modules order by module_name;"
        CommandString &= " SELECT security_page FROM security_pages "

        MySQLCmd.CommandText = CommandString
        MySQLDa.SelectCommand = MySQLCmd
        MySQLDa.Fill(MySQLDs)

        ' These column names are the ones modulesview_Click reads back from the focused row.
        GridControl4.DataSource = MySQLDs.Tables(0)
        Finally
            MySQLConn.Close()
            MySQLConn.Dispose()
        End Try
    End Sub

    Private Sub BtnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        moperation = "ADDITION"
        ' The inputs are not cleared, so values from a previously clicked row stay in place.
        textmoduleid.Properties.ReadOnly = False
        datapanel.Enabled = True
        btnSave.Enabled = True

        textmoduleid.Focus()
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Both checks return before any connection is made; type and page may be empty.
        If textmoduleid.Text.Length = 0 Then
            MessageBox.Show("Please provide the Module ID", "Invalid or Missing Module ID", MessageBoxButtons.OK, MessageBoxIcon.Information)
            textmoduleid.Focus()
            Return
        End If

        If textdescription.Text.Length = 0 Then
            MessageBox.Show("Please provide the Module Description", "Invalid or Missing Description", MessageBoxButtons.OK, MessageBoxIcon.Information)
            textdescription.Focus()
            Return
        End If

        Dim MySQLConn As New MySqlConnection(utilities.get_connection_string())
        Dim CommandString As String = ""
        Dim MySQLCmd As New MySqlCommand()
        Dim MySQLDa As New MySqlDataAdapter()
        Dim MySQLDs As New DataSet()
        Dim MsgResult As Integer = 0

        Try
            'carry out the saving operation
            If moperation = "ADDITION" Then
                CommandString = "insert into security_modules (module_name, module_description, module_type, page) values "
                CommandString &= "(@mmodule_name, @mmodule_description, @mmodule_type, @mmodule_page)"
            Else
                CommandString = "update security_modules set module_description = @mmodule_description, "
                ' The row is matched by module_name, which modify mode makes read-only.
                CommandString &= " module_type = @mmodule_type, page = @mmodule_page where module_name = @mmodule_name "
            End If
            Dim cmdsave As New MySqlCommand(CommandString, MySQLConn)
            cmdsave.CommandType = CommandType.Text
            cmdsave.Parameters.AddWithValue("mmodule_name", textmoduleid.Text)
            cmdsave.Parameters.AddWithValue("mmodule_description", textdescription.Text)
            cmdsave.Parameters.AddWithValue("mmodule_type", cbomoduletype.Text)
            cmdsave.Parameters.AddWithValue("mmodule_page", cbopage.Text)
            MySQLConn.Open()
            cmdsave.ExecuteNonQuery()
            MySQLConn.Close()
            ' Save stays disabled until the next new or grid click.
            btnSave.Enabled = False
            load_modules()
        Catch ex As MySqlException
            MessageBox.Show("Unable to Complete Transaction: " & ex.Message)
        Finally
            MySQLConn.Close()
            MySQLConn.Dispose()
        End Try
    End Sub

    Private Sub modulesview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles modulesview.Click
        ' Returns early when the grid has no rows or the focused handle has no data row.
        If (modulesview.RowCount = 0) Then
            Return
        End If

        Dim row As DataRow
        row = modulesview.GetDataRow(modulesview.FocusedRowHandle)
        If row Is Nothing Then
            Return
        End If
        moperation = "MODIFY"

        btnSave.Enabled = True
        textmoduleid.Text = row("module_name").ToString
        textdescription.Text = row("module_description").ToString
        cbomoduletype.Text = row("module_type").ToString
        cbopage.Text = row("page").ToString

        ' Locking the key keeps the update's WHERE clause on the row that was loaded.
        textmoduleid.Properties.ReadOnly = True
        textdescription.Properties.ReadOnly = False
        cbomoduletype.Properties.ReadOnly = False
        datapanel.Enabled = True

        textdescription.Focus()
    End Sub


    Private Sub btnbuildmenulist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbuildmenulist.Click

    End Sub
End Class
