' Maintains security groups and the modules each group is granted, stored in MySQL tables.
' GridControl1 lists every group from security_groupdefinition; double-clicking one fills the edit
' fields, stores its code in mopened_group and loads its granted modules into GridControl3 and its
' ungranted modules into GridControl2. Save inserts or updates the group depending on moperation.
' Attach adds security_rights rows for modules flagged 'Y' in GridControl2, and update changes the
' status of the module picked in GridControl3. Attach and update act on mopened_group, so a group
' must be double-clicked or saved first or they run against an empty group code.
Imports MySql.Data.MySqlClient
Public Class formgroups
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Set to "ADDITION" by the new button and "MODIFY" by a double-click; btnSave treats any value
    ''' other than "ADDITION", including the starting empty string, as an update.
    ''' </summary>
    Dim moperation As String = ""
    ''' <summary>
    ''' Group whose rights are shown in GridControl2 and GridControl3; set by a double-click and
    ''' after each successful save, and read by attach and update.
    ''' </summary>
    Dim mopened_group As String = ""
    ''' <summary>
    ''' Fills GridControl1 with all groups ordered by code; the Finally closes the connection even
    ''' when Fill throws, and the exception still reaches the caller.
    ''' </summary>
    Private Sub load_groups()
        Dim mydataadapter As MySqlDataAdapter
        Dim mycommand As MySqlCommand
        Dim myconnect As MySqlConnection
        Dim stringstatement As String = ""
        Dim msearchdata As DataSet
        myconnect = New MySqlConnection(utilities.get_connection_string)
        mycommand = New MySqlCommand()
        mydataadapter = New MySqlDataAdapter()
        msearchdata = New DataSet
        Try
        myconnect.Open()
        mycommand.Connection = myconnect
        stringstatement = "select group_code, description, inactive from security_groupdefinition order by group_code;"
        mycommand.CommandText = stringstatement
        mydataadapter.SelectCommand = mycommand
        mydataadapter.Fill(msearchdata)
        GridControl1.DataSource = msearchdata.Tables(0)
        Finally
            myconnect.Close()
            myconnect.Dispose()
        End Try
    End Sub
    Private Sub BtnStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnnew.Click
        datapanel.Enabled = True
        moperation = "ADDITION"
        btnupdate.Enabled = False
        btnSave.Enabled = True
        Textgroupid.Text = ""
        textdescription.Text = ""
        Textgroupid.Properties.ReadOnly = False
        Textgroupid.Focus()
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Creates or updates a group row from the edit fields, then refreshes the group list; the
    ''' checks only test for zero length, so a value of spaces passes.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        'checking for blank groupcode
        If Textgroupid.Text.Length = 0 Then
            MessageBox.Show("Please provide the group ID", "Invalid or Missing group ID", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Textgroupid.Focus()
            Exit Sub
        End If
        'checking for blank description
        If textdescription.Text.Length = 0 Then
            MessageBox.Show("Please provide the Group Description", "Invalid or Missing Description", MessageBoxButtons.OK, MessageBoxIcon.Information)
            textdescription.Focus()
            Exit Sub
        End If
        Dim myconnect As MySqlConnection
        Dim stringstatement As String = ""
        Dim mycommand As MySqlCommand
        Dim minactive As String = "N"
        myconnect = New MySqlConnection(utilities.get_connection_string)
        mycommand = New MySqlCommand()
        Try
            ' The inactive flag is stored as "Y" or "N"; only a fully checked box gives "Y", so an
            ' indeterminate state is saved as "N".
            If checkinactive.CheckState = CheckState.Checked Then minactive = "Y"
            ' After a double-click moperation is "MODIFY", so the update is keyed on group_code;
            ' the ID box is read-only then, so the key cannot be edited into a different group.
            If moperation = "ADDITION" Then
                stringstatement = "insert into security_groupdefinition (group_code, description, inactive) values "
                stringstatement = stringstatement & "(@mgroup_name, @mdescription, @minactive)"
            Else
                stringstatement = "update security_groupdefinition set description = @mdescription, "
                stringstatement = stringstatement & " inactive = @minactive where group_code = @mgroup_name "
            End If
            Dim mycommand1 As MySqlCommand = New MySqlCommand(stringstatement, myconnect)
            mycommand1.CommandType = CommandType.Text
            mycommand1.Parameters.AddWithValue("@mgroup_name", Textgroupid.Text)
            mycommand1.Parameters.AddWithValue("@mdescription", textdescription.Text)
            mycommand1.Parameters.AddWithValue("@minactive", minactive)
            myconnect.Open()
            mycommand1.ExecuteNonQuery()
            myconnect.Close()
            ' The saved group becomes the opened group so a following attach or update targets it.
            mopened_group = Textgroupid.Text
            btnSave.Enabled = False
            ' Only the group list is reloaded here; the rights grids keep whatever they last
            ' showed.
            Call load_groups()
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Unable to Complete Transaction: " & myerror.Message)
        Finally
            myconnect.Close()
            myconnect.Dispose()
        End Try
    End Sub
    Private Sub formgroups_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call load_groups()
    End Sub

    Private Sub load_group_rights(ByVal mselected_group As String)
        Dim mydataadapter As MySqlDataAdapter
        Dim mycommand As MySqlCommand
        Dim myconnect As MySqlConnection
        Dim stringstatement As String = ""
        Dim msearchdata As DataSet
        stringstatement = "SELECT m.page, r.module_name, m.module_type, m.module_description, r.rights_status, r.selected"
        stringstatement = stringstatement & " FROM security_rights r, security_modules m where r.group_code = @mgroup"
        stringstatement = stringstatement & " and r.module_name = m.module_name;"
        stringstatement = stringstatement & " select module_name, module_type, module_description, page, 'N' as selected from security_modules where "
        stringstatement = stringstatement & " module_name not in (select module_name from security_rights where group_code = @mgroup)"
        stringstatement = stringstatement & " order by module_name "
        myconnect = New MySqlConnection(utilities.get_connection_string)
        mycommand = New MySqlCommand()
        mydataadapter = New MySqlDataAdapter()
        msearchdata = New DataSet
        Try
        myconnect.Open()
        mycommand.Connection = myconnect
        mycommand.CommandText = stringstatement
        mydataadapter.SelectCommand = mycommand : mydataadapter.SelectCommand.Parameters.AddWithValue("@mgroup", mselected_group)
        mydataadapter.Fill(msearchdata)
        GridControl3.DataSource = msearchdata.Tables(0)
        GridControl2.DataSource = msearchdata.Tables(1)
        Finally
            myconnect.Close()
            myconnect.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Grants each module flagged 'Y' in GridControl2 to the opened group with status ACTIVE,
    ''' skipping modules that already have a rights row so no duplicate is inserted.
    ''' </summary>
    Private Sub btnattach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnattach.Click
        Dim mselected_option As String = "N"
        Dim mrow_counter As Integer
        Dim mgroup_name As String = mopened_group
        Dim mmodules As String = ""
        Dim myconnect2 As New MySqlConnection(utilities.get_connection_string)
        Dim mstringstatement As String = "insert into security_rights (group_code, module_name, rights_status) "
        mstringstatement = mstringstatement & " values (@mgroup_code, @mmodule_name, @mright_status)"
        Dim mycommand2 As New MySqlCommand(mstringstatement, myconnect2)
        Dim minsertcount As Integer = 0
        Dim mrowcount As Integer = 0
        Dim t As Integer
        Dim moption As String = ""
        Dim mycolumn As DevExpress.XtraGrid.Columns.GridColumn
        mycolumn = GridView2.Columns("selected")
        ' With the column's field name this builds the criteria "[selected] = 'Y'", so while the
        ' filter is on, DataRowCount and row handles 0 to count minus 1 cover only flagged rows.
        Dim crdlFilterCriteria As New DevExpress.XtraGrid.Columns.ColumnFilterInfo(String.Format("[{0}] = '{1}'", mycolumn.FieldName, "Y"))
        GridView2.ActiveFilter.Add(mycolumn, crdlFilterCriteria)
        Try
        myconnect2.Open()
        For t = 0 To GridView2.DataRowCount - 1
            moption = GridView2.GetRowCellValue(t, GridView2.Columns("selected"))
            mmodules = GridView2.GetRowCellValue(t, GridView2.Columns("module_name"))
            If moption = "Y" Then
                If check_attachment(mgroup_name, mmodules) = False Then
                    ' Insertion goes through DataAccessLayer.generic_dataset with the same
                    ' statement text and named parameters.
                    Call DataAccessLayer.generic_dataset(CommandType.Text, mstringstatement, New String() {"@mgroup_code", "@mmodule_name", "@mright_status"}, New String() {mgroup_name, mmodules, "ACTIVE"})
                End If
            End If
        Next
        Finally
        myconnect2.Close()
        ' The filter is removed in Finally so the grid shows all rows again even if an insert
        ' fails.
        GridView2.ActiveFilter.Remove(mycolumn)
        End Try
        ' Reloading moves the newly attached modules from GridControl2 to GridControl3 and resets
        ' every selected flag to 'N'.
        Call load_group_rights(mopened_group)
    End Sub
    ''' <summary>
    ''' Returns True when at least one security_rights row matches the group and module; reading the
    ''' first row is enough to decide.
    ''' </summary>
    Private Function check_attachment(ByVal mgroup_name As String, ByVal mmodule_name As String) As Boolean
        Dim mpresent As Boolean = False
        Dim myconnect2 As New MySqlConnection(utilities.get_connection_string)
        Dim mstringstatement As String = "select module_name from security_rights where group_code = @mgroup_name "
        mstringstatement = mstringstatement & " and module_name = @mmodule_name"
        Dim mycommand As New MySqlCommand(mstringstatement, myconnect2)
        mycommand.CommandType = CommandType.Text
        mycommand.Parameters.AddWithValue("@mgroup_name", mgroup_name)
        mycommand.Parameters.AddWithValue("@mmodule_name", mmodule_name)
        Try
        myconnect2.Open()
        Dim MyDataReader As MySqlDataReader
        MyDataReader = mycommand.ExecuteReader()
        With MyDataReader
            If .Read Then
                mpresent = True
            End If
        End With
        Finally
        myconnect2.Close()
        myconnect2.Dispose()
        End Try
        Return mpresent
    End Function
    ''' <summary>
    ''' Sets the rights status of the module shown in textselectedmodule to ACTIVE or INACTIVE from
    ''' CheckActive, for the opened group rather than the group ID box.
    ''' </summary>
    Private Sub btnupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdate.Click
        Dim mcounter, mcounter1 As Integer
        Dim mgroup_name As String = Textgroupid.Text
        Dim moption As String = ""
        Dim mrights_status As String = "INACTIVE"

        If CheckActive.Checked Then
            mrights_status = "ACTIVE"
        End If
        Dim myconnect2 As New MySqlConnection(utilities.get_connection_string)
        Dim mstringstatement As String = "update security_rights set rights_status = @mrights_status "
        mstringstatement = mstringstatement & " where module_name = @mmodule_name and group_code = @mgroup_code"
        Dim mycommand2 As New MySqlCommand(mstringstatement, myconnect2)
        Dim minsertcount As Integer = 0
        Dim mrowcount As Integer = 0
        Try
        myconnect2.Open()
        mycommand2.Parameters.Clear()
        mycommand2.Parameters.AddWithValue("@mgroup_code", mopened_group)
        ' The module comes from the text box filled by clicking a row in the granted grid. The
        ' group comes from the group last opened by double-click or saved.
        mycommand2.Parameters.AddWithValue("@mmodule_name", textselectedmodule.Text)
        mycommand2.Parameters.AddWithValue("@mrights_status", mrights_status)
        ' If no rights row matches the group and module, zero rows are affected and no message is
        ' shown.
        mycommand2.ExecuteNonQuery()
        Finally
        myconnect2.Close()
        myconnect2.Dispose()
        End Try
        ' The reload shows the new status in GridControl3; the button stays disabled until another
        ' granted row is clicked.
        Call load_group_rights(mopened_group)
        btnupdate.Enabled = False
    End Sub

    ''' <summary>
    ''' Copies the focused granted module into the detail fields so btnupdate can act on it.
    ''' </summary>
    Private Sub GridControl3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl3.Click
        Dim msrow As System.Data.DataRow
        ' Guards an empty grid; the null check below covers a focused handle that has no data row.
        If GridView3.RowCount = 0 Then Exit Sub
        msrow = GridView3.GetDataRow(GridView3.FocusedRowHandle)
        If msrow Is Nothing Then Exit Sub
        'loading data in the fields here below - - 
        textselectedmodule.Text = msrow("module_name")
        textmoduletype.Text = msrow("module_type")
        textdescriptivename.Text = msrow("module_description")
        ' Only the exact value "ACTIVE" ticks CheckActive; any other status clears it.
        If msrow("rights_status") = "ACTIVE" Then
            CheckActive.Checked = True
        Else
            CheckActive.Checked = False
        End If
        btnupdate.Enabled = True
    End Sub

    Private Sub GridControl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl2.Click

    End Sub

    ''' <summary>
    ''' Flips the focused row's selected value between "N" and "Y", reading the stored value rather
    ''' than the editor's state, so any value other than "N" becomes "N".
    ''' </summary>
    Private Sub RepositoryItemCheckEdit1_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryItemCheckEdit1.CheckStateChanged
        Dim msrow2 As System.Data.DataRow
        msrow2 = GridView2.GetDataRow(GridView2.FocusedRowHandle)
        If msrow2("selected") = "N" Then
            msrow2("selected") = "Y"
        Else
            msrow2("selected") = "N"
        End If
        ' Accepting the change marks the row unchanged while keeping the new value, which
        ' btnattach then reads through the grid filter.
        msrow2.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Opens the focused group for editing: switches to modify mode, fills the fields and loads the
    ''' group's rights.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Dim msrow As System.Data.DataRow
        If GridView1.RowCount = 0 Then Exit Sub
        moperation = "MODIFY"
        datapanel.Enabled = True : btnupdate.Enabled = True
        'reading data related to the selected group
        msrow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        'loading data in the fields here below - - 
        btnSave.Enabled = True
        ' The ID is locked because the update statement uses it as its key.
        Textgroupid.Properties.ReadOnly = True : Textgroupid.Text = msrow("group_code").ToString
        textdescription.Text = msrow("description").ToString
        ' "Y" is the only value that ticks checkinactive, matching what btnSave writes.
        If msrow("inactive").ToString = "Y" Then
            checkinactive.Checked = True
        Else
            checkinactive.Checked = False
        End If
        mopened_group = Textgroupid.Text
        ' mopened_group is set just before this call so the grids and later attach and update
        ' calls all use the same group.
        Call load_group_rights(mopened_group)
        textdescription.Focus()
    End Sub

End Class
