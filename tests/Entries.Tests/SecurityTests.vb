Imports System.Reflection
Imports System.Web.Security
Imports System.Windows.Forms
Imports Entries

' The seed user of db/ (ADMIN / ADMIN12345) and the program's own login code.
Public Class SecurityTests
    ''' <summary>
    ''' Reads a non-public instance property by name, used to reach the form's controls.
    ''' </summary>
    Private Shared Function member(ByVal f As Object, ByVal n As String) As Object
        Return f.GetType().GetProperty(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function
    ''' <summary>
    ''' Calls a non-public event handler with the object itself as sender and empty event data.
    ''' </summary>
    Private Shared Sub handler(ByVal f As Object, ByVal n As String)
        f.GetType().GetMethod(n, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
    End Sub
    Private Shared Function sql(ByVal q As String, ParamArray v As Object()) As DataTable
        Return DataAccessLayer.generic_dataset(CommandType.Text, q, v.Select(Function(x, i) "@p" & i).ToArray, v.Select(Function(x) CStr(x)).ToArray).Tables.Cast(Of DataTable).FirstOrDefault
    End Function
    ' Closes each modal box as it opens (the "Saved" message).
    Private Shared Function answer_boxes() As Timer
        ' A Windows Forms timer ticks on the UI thread, so it keeps firing inside a modal box's
        ' message loop and can close the box, letting the blocked call return.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' ToList copies the list first, since closing a form changes
                               ' Application.OpenForms during the loop.
                               For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList
                                   f.Close()
                               Next
                           End Sub
        t.Start()
        ' The caller owns the timer and must stop it, or it keeps closing later tests' boxes.
        Return t
    End Function
    <Fact>
    Public Sub Seed_administrator_logs_in_and_the_ribbon_opens()
        Using mainform As New FormAlreNoMain, login As New LoginForm
            ' The main form starts locked, so an enabled Users button afterwards comes from the
            ' login.
            mainform.secure_application("LOCKED")
            login.Owner = mainform
            ' Typed in lower case, while the assertion expects ADMIN in main.musername.
            login.UsernameTextBox.Text = "admin" : login.PasswordTextBox.Text = "admin12345"
            GetType(LoginForm).GetMethod("OK_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(login, {Nothing, EventArgs.Empty})
            Assert.Equal("ADMIN", main.musername)
            Assert.True(mainform.BarBtnUsers.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub A_wrong_password_does_not_match_and_a_group_gets_only_its_active_rights()
        Dim account As DataRow = SecuritySystem.sp_get_useraccount("USER_ACCOUNT", "ADMIN").Tables(0).Rows(0)
        ' Stored passwords are MD5 digests; a one-character change must give a different digest
        ' from the stored one.
        Assert.NotEqual(FormsAuthentication.HashPasswordForStoringInConfigFile("ADMIN1234X", "MD5"), account("password"))
        Assert.Equal(FormsAuthentication.HashPasswordForStoringInConfigFile("ADMIN12345", "MD5"), account("password"))
        ' insert ignore leaves existing rows untouched, so the test can run again on the same
        ' database.
        DataAccessLayer.generic_dataset(CommandType.Text, "insert ignore into security_officers (login_name, group_code) values (@mlogin, 'CLERKS');" &
            " insert ignore into security_rights (group_code, module_name, rights_status) values ('CLERKS', 'PRINT_WORKSHEET', 'ACTIVE'), ('CLERKS', 'DELETE_ITEMS', 'INACTIVE')",
            {"@mlogin"}, {"CLERK1"})
        Dim rights As DataTable = SecuritySystem.get_user_group("CLERK1").Tables(1)
        Assert.True(SecuritySystem.check_rights("PRINT_WORKSHEET", "CLERKS", rights))
        ' The INACTIVE right is not among the returned rights at all.
        Assert.DoesNotContain(rights.Rows.Cast(Of DataRow)(), Function(r) r("module_name") = "DELETE_ITEMS")
    End Sub

    ' Groups & Rights: group A opened by double-click, New: a module ticked and attached then goes to no blank group;
    ' code B typed and saved, another module ticked and attached: that right is B's, not A's.
    <Fact>
    Public Sub Rights_are_attached_to_the_group_just_saved()
        ' The tick-based key gives each run fresh group codes, so leftovers from earlier runs do
        ' not interfere.
        Dim mkey As String = (DateTime.Now.Ticks Mod 100000000).ToString, ma As String = "GA" & mkey, mb As String = "GB" & mkey
        sql("insert into security_groupdefinition (group_code, description) values (@p0, @p1)", ma, "GROUP A")
        Dim f As New formgroups
        f.Show()
        Dim mgroups As DataTable = member(f, "GridControl1").DataSource
        member(f, "GridView1").FocusedRowHandle = mgroups.Rows.IndexOf(mgroups.Select("group_code = '" & ma & "'")(0))
        handler(f, "GridControl1_DoubleClick")
        member(f, "btnnew").PerformClick()
        Dim mmodules As DataTable = member(f, "GridControl2").DataSource
        ' The second module's name is kept so it can be found again after Save.
        Dim m2 As String = mmodules.Rows(1)("module_name")
        mmodules.Rows(0)("selected") = "Y"
        member(f, "btnattach").PerformClick()
        ' Attaching after New, with no code saved, must write no rights under an empty group code.
        Assert.Empty(sql("select module_name from security_rights where group_code = @p0", "").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        member(f, "Textgroupid").Text = mb : member(f, "textdescription").Text = "GROUP B"
        member(f, "btnSave").PerformClick()
        ' Looked up by module name in the grid's current data source, read again after Save.
        CType(member(f, "GridControl2").DataSource, DataTable).Select("module_name = '" & m2 & "'")(0)("selected") = "Y"
        member(f, "btnattach").PerformClick()
        f.Close()
        ' The second module must belong to B only; a row under A would mean the opened group was
        ' still in use.
        Assert.Equal({mb}, sql("select group_code from security_rights where module_name = @p0 and group_code in (@p1, @p2)", m2, ma, mb).Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    ' Users: a user opened by double-click, Closed ticked, Save: the shadow copy of the save records the account as closed.
    <Fact>
    Public Sub Closing_a_user_is_recorded_in_the_shadow_copy()
        Dim mlogin As String = "CL" & (DateTime.Now.Ticks Mod 100000000).ToString
        sql("insert into security_officers (login_name, fullname, group_code) values (@p0, @p1, @p2)", mlogin, "CLOSED CLERK", "ADMINISTRATOR")
        ' The timer closes the "Saved" message that the save opens as a modal box.
        Dim f As New formUsers, t = answer_boxes()
        f.Show()
        Dim musers As DataTable = member(f, "GridControl1").DataSource
        member(f, "UsersView").FocusedRowHandle = musers.Rows.IndexOf(musers.Select("login_name = '" & mlogin & "'")(0))
        handler(f, "GridControl1_DoubleClick")
        member(f, "checkclosed").Checked = True
        member(f, "btnsaveuser").PerformClick()
        t.Stop() : f.Close()
        ' Several shadow rows may exist for the login; the highest record_number is the one
        ' written by this save.
        Assert.Equal("Y", sql("select closed from entries_shadow.security_officers where login_name = @p0 order by record_number desc limit 1", mlogin).Rows(0)(0))
    End Sub
End Class
