Imports MySql.Data.MySqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports System.Web.Security

Public Class formUsers
    Dim mbranch As String = ""
    ''' <summary>
    ''' Holds "ADDITION" after new_user or "MODIFY" after a grid double-click, and save_user picks
    ''' INSERT or UPDATE from it; any other value, including the initial empty string, takes the
    ''' UPDATE path.
    ''' </summary>
    Dim moperation As String = ""
    ''' <summary>
    ''' Form-level "Y"/"N" flag that save_user sets from checklimit just before each save, so it
    ''' always reflects the checkbox at save time.
    ''' </summary>
    Dim mlimit_district As String = ""
    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Sends four SELECT statements as one batch, so the DataSet receives Tables(0) to Tables(3) in
    ''' statement order: officers, active groups, districts, and the officer count. With startup
    ''' True it also fills the group list and the district lookup; with False it only rebinds the
    ''' grid.
    ''' </summary>
    Private Sub load_users(ByVal startup As Boolean)
        Dim cmd As MySqlCommand
        Dim da As MySqlDataAdapter
        Dim ds As DataSet
        Dim mypla As RepositoryItemLookUpEdit
        ' The table indexes used below depend on this statement order, so reordering or inserting
        ' a SELECT shifts every later Tables(n).
        Dim sSQL As String = "SELECT login_name, fullname, group_code,  closed, show_all FROM security_officers;"
        sSQL = sSQL + " select group_code from security_groupdefinition where inactive = 'N' order by group_code;"
        sSQL = sSQL + " select district_code, district_name from cat_districts;"
        sSQL = sSQL + " SELECT count(*) as users FROM security_officers;"
        Dim mycon As New MySqlConnection(utilities.get_connection_string())
        cmd = New MySqlCommand
        da = New MySqlDataAdapter
        ds = New DataSet
        Try
        mycon.Open()
        Dim i As Integer
        With cmd
            .Connection = mycon
            .CommandText = sSQL
        End With
        da.SelectCommand = cmd
        da.Fill(ds)
        GridControl1.DataSource = ds.Tables(0)
        ' List items are added only on startup because Items.Add appends, and reloading after each
        ' save would otherwise duplicate every group.
        If startup Then
            ' Blocks typing in the group box, so a group can only be chosen from the active groups
            ' loaded here.
            cbogroups.Properties.TextEditStyle = TextEditStyles.DisableTextEditor
            For i = 0 To ds.Tables(1).Rows.Count - 1
                cbogroups.Properties.Items.Add(ds.Tables(1).Rows(i)(0))
            Next
            mypla = lookupdistricts.Properties
            mypla.DataSource = ds.Tables(2)
            mypla.ValueMember = "district_code"
            mypla.DisplayMember = "district_name"
        End If
        Finally
            mycon.Close()
        End Try
        ' When the officers table is empty the count is 0, so login and full name are locked;
        ' btnnewuser reads that lock as the cue to prefill the first account as ADMINISTRATOR.
        If ds.Tables(3).Rows(0)("users") = 0 Then
            textloginname.Properties.ReadOnly = True
            textfullname.Properties.ReadOnly = True
        End If
    End Sub

    Private Sub formUsers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F2 starts a blank new user, F3 saves the current fields, Escape closes the form.
        Select Case e.KeyCode

            Case Keys.F2
                new_user("", "")
            Case Keys.F3
                Call save_user()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub formUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Me.load_users(True)
    End Sub
    Private Sub btnnewuser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnewuser.Click
        ' Password fields are cleared so a new account never inherits the previous record's typed
        ' password.
        textpassword.Text = ""
        textconfirmation.Text = ""
        ' The read-only login box is set only by load_users when no officers exist, so this branch
        ' runs only for the first account.
        If (textloginname.Properties.ReadOnly) Then
            Call new_user("ADMINISTRATOR", "System Administrator")
        Else
            Call new_user("", "")
        End If
    End Sub
    ''' <summary>
    ''' Resets every input to a blank record and marks the next save as an INSERT; signature stays
    ''' disabled because no saved record exists yet.
    ''' </summary>
    Private Sub new_user(ByVal mlogin_name As String, ByVal mfullname As String)
        textloginname.Properties.ReadOnly = False
        moperation = "ADDITION"
        textloginname.Text = mlogin_name
        textfullname.Text = mfullname
        cbogroups.Text = ""
        textcomments.Text = ""
        textemailaddress.Text = ""
        ' An empty EditValue clears the district, and save_user then sends that empty value as the
        ' district code.
        lookupdistricts.EditValue = ""
        checkclosed.Checked = False
        checkshowall.Checked = False
        checkauditor.Checked = False
        checklimit.Checked = False
        btnsaveuser.Enabled = True
        btnsignature.Enabled = False
        textloginname.Focus()
    End Sub

    Private Sub btnsaveuser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsaveuser.Click
        Call save_user()
    End Sub
    ''' <summary>
    ''' Turns the checkboxes into "Y"/"N" strings, builds an INSERT or UPDATE depending on
    ''' moperation, and always appends an INSERT into entries_shadow.security_officers with the same
    ''' parameters, so each successful save also writes one shadow row.
    ''' </summary>
    Private Sub save_user()
        Dim mycon As New MySqlConnection(utilities.get_connection_string())
        Dim cmd As New MySqlCommand
        Dim ssql As String
        Dim mclosed As String = "N"
        Dim mauditor As String = "N"
        Dim mshow_all As String = "N"

        ssql = ""
        If checkclosed.Checked Then
            mclosed = "Y"
        Else
            mclosed = "N"
        End If
        If checkshowall.Checked Then
            mshow_all = "Y"
        End If
        If checkauditor.Checked Then
            mauditor = "Y"
        End If
        If checklimit.Checked Then
            mlimit_district = "Y"
        Else
            mlimit_district = "N"
        End If
        If moperation = "ADDITION" Then
            ' New accounts always start open: the INSERT uses a literal 'N', and resetting mclosed
            ' keeps the shadow row consistent with it.
            mclosed = "N"
            ssql = "insert into security_officers (login_name, fullname, group_code, comments,  "
            ssql = ssql + " created_by, date_created, closed, auditor, email_address, district_code, limit_to_district, show_all) values"
            ssql = ssql + " (@mlogin_name, @mfullname,  @mgroup_code, @mcomments,"
            ssql = ssql + " @musername, @mdate_created, 'N', @mauditor, @memail_address, @mdistrict_code, @mlimit_district, @mshow_all);"
        Else
            ssql = "update security_officers set fullname = @mfullname, group_code = @mgroup_code,"
            ssql = ssql + " comments = @mcomments, "
            ' An update overwrites created_by and date_created with the current user and today, so
            ' these columns record the last save rather than the first.
            ssql = ssql + " created_by = @musername, "
            ssql = ssql + " date_created = @mdate_created, closed = @mclosed, "
            ssql = ssql + " auditor = @mauditor, email_address = @memail_address, "
            ssql = ssql + " district_code = @mdistrict_code, limit_to_district = @mlimit_district, "
            ssql = ssql + " show_all = @mshow_all where login_name = @mlogin_name;"
        End If
        ssql = ssql + " insert into entries_shadow.security_officers (login_name, fullname,  "
        ssql = ssql + " group_code, comments,"
        ssql = ssql + " created_by, date_created, closed, auditor, email_address, district_code, limit_to_district, show_all) values"
        ssql = ssql + " (@mlogin_name, @mfullname,  @mgroup_code, @mcomments,"
        ssql = ssql + " @musername, @mdate_created, @mclosed, @mauditor, @memail_address, @mdistrict_code, @mlimit_district, @mshow_all)"
        ' Both statements run as one command text, so the same parameter values feed the main
        ' write and the shadow insert.
        Dim command As New MySqlCommand(ssql, mycon)
        Try
            command.CommandType = CommandType.Text
            command.Parameters.AddWithValue("@mlogin_name", textloginname.Text)
            command.Parameters.AddWithValue("@mfullname", textfullname.Text)
            command.Parameters.AddWithValue("@mclosed", mclosed)
            command.Parameters.AddWithValue("@mgroup_code", cbogroups.Text)
            command.Parameters.AddWithValue("@mcomments", textcomments.Text)
            command.Parameters.AddWithValue("@musername", main.musername)
            ' The date is sent as text in year-month-day order with dashes.
            command.Parameters.AddWithValue("@mdate_created", Date.Today.ToString("yyyy-MM-dd"))
            command.Parameters.AddWithValue("@mauditor", mauditor)
            command.Parameters.AddWithValue("@memail_address", textemailaddress.Text)
            command.Parameters.AddWithValue("@mdistrict_code", lookupdistricts.EditValue)
            command.Parameters.AddWithValue("@mlimit_district", mlimit_district)
            command.Parameters.AddWithValue("@mshow_all", mshow_all)
            mycon.Open()
            command.ExecuteNonQuery()
            mycon.Close()
            ' After success the save button is disabled and the grid is reloaded with startup
            ' False, so the group and district lists are not reloaded.
            btnsaveuser.Enabled = False
            textloginname.Properties.ReadOnly = False
            textfullname.Properties.ReadOnly = False
            Call load_users(False)
            MessageBox.Show("User record has been Saved/Updated", "User Account Maintenance", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch myerror As MySqlException
            MessageBox.Show("Unable to Complete Transaction: " & myerror.Message)
        Finally
            mycon.Close()
            mycon.Dispose()
        End Try
    End Sub

    Private Sub usersview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsersView.Click

    End Sub

    Private Sub btnpassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpassword.Click
        ' Length is checked on the trimmed text, so "   abc   " counts as 3 and is rejected, while
        ' the hash below uses the untrimmed text.
        If textpassword.Text.Trim.Length < 10 Then
            MessageBox.Show("Please enter a valid password.  Passwords must be at least 10 Characters.", "Enter Password", MessageBoxButtons.OK, MessageBoxIcon.Information)
            textpassword.Focus()
            Exit Sub
        End If
        Try
            Dim mpassword As String
            ' Both entries are uppercased before hashing, so "Secret1234" and "SECRET1234" produce
            ' the same MD5 hex string and count as a match.
            mpassword = System.Web.Security.FormsAuthentication.HashPasswordForStoringInConfigFile(textpassword.Text.ToUpper, "MD5")
            If mpassword <> System.Web.Security.FormsAuthentication.HashPasswordForStoringInConfigFile(textconfirmation.Text.ToUpper, "MD5") Then
                MessageBox.Show("Password and Confirmation do not match.", "Enter Password", MessageBoxButtons.OK, MessageBoxIcon.Information)
                textpassword.Focus()
                ' Leaving the Try skips the database update and keeps the password button enabled
                ' for another attempt.
                Exit Try
            End If
            'save the new password
            Dim ssql As String
            Dim cmd As MySqlCommand
            ' Targets the login shown in textloginname; the password button is enabled by the grid
            ' double-click that loads an existing record.
            ssql = "update security_officers set password = @mpassword where login_name = @mlogin_name"
            Using mycon As New MySqlConnection(utilities.get_connection_string)
            cmd = New MySqlCommand
            Dim command As New MySqlCommand(ssql, mycon)
            command.CommandType = CommandType.Text
            command.Parameters.AddWithValue("@mpassword", mpassword)
            command.Parameters.AddWithValue("@mlogin_name", textloginname.Text)
            mycon.Open()
            command.ExecuteNonQuery()
            mycon.Close()
            End Using
            btnpassword.Enabled = False
            MessageBox.Show("The Password has been Changed / Updated", "System Security", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch
            MessageBox.Show(Err.Description, "Password not saved", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the focused grid row's full record from the database into the edit fields and switches
    ''' the form to MODIFY, so the next save runs an UPDATE keyed on the login name.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' With no rows there is no focused row to read, so the handler does nothing.
        If UsersView.RowCount = 0 Then
            Exit Sub
        End If
        Me.moperation = "MODIFY"
        Dim tempView As ColumnView = UsersView
        Dim currentDataRow As DataRow = tempView.GetDataRow(tempView.FocusedRowHandle)
        Dim mycon As New MySqlConnection(utilities.get_connection_string())
        Dim ssql As String = "select * from security_officers where login_name = @mlogin_name"
        Dim cmd As New MySqlCommand(ssql, mycon)
        Dim myloop As Integer = 0
        cmd.CommandType = CommandType.Text
        ' The lookup key comes from the grid row, not from the edit box, so unsaved edits in
        ' textloginname do not affect which record loads.
        cmd.Parameters.AddWithValue("@mlogin_name", currentDataRow("login_name").ToString)
        Dim reader As MySqlDataReader = Nothing
        Try
        mycon.Open()
        reader = cmd.ExecuteReader()
        With reader
            If .Read Then
                textloginname.Text = .Item("login_name").ToString
                textfullname.Text = .Item("fullname").ToString
                cbogroups.Text = .Item("group_code").ToString
                textcomments.Text = .Item("comments").ToString
                textemailaddress.Text = .Item("email_address").ToString
                ' Appending "" turns a NULL district into an empty string before it reaches the
                ' lookup.
                lookupdistricts.EditValue = .Item("district_code") & ""
                ' Each flag is checked only when the stored value is exactly "Y"; "N" or any other
                ' text leaves the box unchecked.
                If .Item("closed") = "Y" Then
                    checkclosed.Checked = True
                Else
                    checkclosed.Checked = False
                End If
                If .Item("auditor") = "Y" Then
                    checkauditor.Checked = True
                Else
                    checkauditor.Checked = False
                End If
                If .Item("limit_to_district") = "Y" Then
                    checklimit.Checked = True
                Else
                    checklimit.Checked = False
                End If
                If .Item("show_all") = "Y" Then
                    checkshowall.Checked = True
                Else
                    checkshowall.Checked = False
                End If
            End If
        End With
        ' These buttons are enabled even when Read finds no row, leaving the fields as they were
        ' before the click.
        btnpassword.Enabled = True
        btnsaveuser.Enabled = True
        btnsignature.Enabled = True
        btnshowaccess.Enabled = True
        ' The login name is locked because it is the WHERE key of the UPDATE and of the password
        ' change; editing it would target a different record.
        textloginname.Properties.ReadOnly = True
        Finally
            If reader IsNot Nothing Then reader.Close()
            mycon.Close()
        End Try
        textfullname.Focus()
    End Sub


    Private Sub btnsignature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsignature.Click

    End Sub

    Private Sub btnshowaccess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnshowaccess.Click

    End Sub
End Class
