Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports Entries

' The main window's jobs as a user meets them: the entry workstation after a login, and the registration window.
Public Class ShellTests
    ''' <summary>
    ''' Logs in as admin through the login form's private OK_Click handler, called by reflection
    ''' with a null sender and empty event args. The login form's Owner is set to the shown main
    ''' window first. Then the private Entries ribbon handler is invoked the same way to open the
    ''' workstation.
    ''' </summary>
    <Fact>
    Public Sub Entries_workstation_opens_with_its_search_buttons_and_tab_headers_in_sight()
        Using mainform As New FormAlreNoMain, login As New LoginForm
            mainform.Show()
            login.Owner = mainform
            login.UsernameTextBox.Text = "admin" : login.PasswordTextBox.Text = "admin12345"
            GetType(LoginForm).GetMethod("OK_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(login, {Nothing, EventArgs.Empty})
            GetType(FormAlreNoMain).GetMethod("BBtnEntriesMain_ItemClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(mainform, {Nothing, Nothing})
            ' Single throws unless exactly one MDI child is open, so the handler must open one
            ' FrmMain and nothing else.
            Dim fmain = CType(mainform.MdiChildren.Single(), FrmMain)
            Assert.True(fmain.EntrySearch.Visible)
            ' The refresh button's right edge must fall between 1 and the panel's client width, so
            ' it is not clipped or pushed out. With an 800-pixel-wide panel, a Right of 820 fails.
            Assert.InRange(fmain.btnrefresh.Right, 1, fmain.PanelControl1.ClientSize.Width)
            Assert.NotEqual(Color.PeachPuff, fmain.LabelControl197.ForeColor)
            Assert.Contains(fmain.XtraTabPage9, fmain.XtraTab.Controls.Cast(Of Control)())
            ' The tab control's bottom edge has to lie inside the client height of PanelControl4.
            Assert.InRange(fmain.XtraTab.Bottom, 1, fmain.PanelControl4.ClientSize.Height)
        End Using
    End Sub

    <Fact>
    Public Sub Registration_refuses_a_made_up_key_with_its_own_message()
        Dim mtext As String = Nothing
        ' If the register click opens a modal box, it blocks until closed. The WinForms timer
        ' ticks on the UI thread while that box pumps messages. Each tick closes every open form
        ' except the registration window. Before closing one, it keeps that form's private string
        ' fields joined with "|".
        Using f As New frmRegistration, mtimer As New Timer With {.Interval = 300}
            AddHandler mtimer.Tick, Sub()
                                        For Each mbox In Application.OpenForms.Cast(Of Form)().Where(Function(o) o IsNot f).ToList()
                                            mtext = String.Join("|", mbox.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(mbox))))
                                            mbox.Close()
                                        Next
                                    End Sub
            f.Show()
            f.txtVKClientName.Text = "MADE UP CLIENT" : f.txtKeyToValidate.Text = "ABCD-EFGH-1234-5678"
            ' The timer starts just before the click, so its first tick comes 300 ms into the
            ' click's work.
            mtimer.Start()
            f.cmdRegister.PerformClick()
        End Using
        ' This is a substring check against the captured field text. If no other form ever opened,
        ' mtext stays Nothing and the check fails.
        Assert.Contains("The name and the key entered appears to be incorrect!", mtext)
    End Sub
End Class
