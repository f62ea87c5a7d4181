Imports System.Reflection
Imports System.Web.Security
Imports Entries

' The seed user of db/ (ADMIN / ADMIN12345) and the program's own login code.
Public Class SecurityTests
    <Fact>
    Public Sub Seed_administrator_logs_in_and_the_ribbon_opens()
        Using mainform As New FormAlreNoMain, login As New LoginForm
            mainform.secure_application("LOCKED")
            login.Owner = mainform
            login.UsernameTextBox.Text = "admin" : login.PasswordTextBox.Text = "admin12345"
            GetType(LoginForm).GetMethod("OK_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(login, {Nothing, EventArgs.Empty})
            Assert.Equal("ADMIN", main.musername)
            Assert.True(mainform.BarBtnUsers.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub A_wrong_password_does_not_match_and_a_group_gets_only_its_active_rights()
        Dim account As DataRow = SecuritySystem.sp_get_useraccount("USER_ACCOUNT", "ADMIN").Tables(0).Rows(0)
        Assert.NotEqual(FormsAuthentication.HashPasswordForStoringInConfigFile("ADMIN1234X", "MD5"), account("password"))
        Assert.Equal(FormsAuthentication.HashPasswordForStoringInConfigFile("ADMIN12345", "MD5"), account("password"))
        DataAccessLayer.generic_dataset(1, "insert ignore into security_officers (login_name, group_code) values (@mlogin, 'CLERKS');" &
            " insert ignore into security_rights (group_code, module_name, rights_status) values ('CLERKS', 'PRINT_WORKSHEET', 'ACTIVE'), ('CLERKS', 'DELETE_ITEMS', 'INACTIVE')",
            {"@mlogin"}, {"CLERK1"})
        Dim rights As DataTable = SecuritySystem.get_user_group("CLERK1").Tables(1)
        Assert.True(SecuritySystem.check_rights("PRINT_WORKSHEET", "CLERKS", rights))
        Assert.DoesNotContain(rights.Rows.Cast(Of DataRow)(), Function(r) r("module_name") = "DELETE_ITEMS")
    End Sub
End Class
