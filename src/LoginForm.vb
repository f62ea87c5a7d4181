''' <summary>
''' Signs a user in and sets up the owning main window. Clicking OK logs the attempt, looks up the
''' upper-cased username and compares an MD5 hash of the upper-cased password with the stored value.
''' On a match, it copies the group, district, show-all flag, permissions and customer details into
''' shared variables, configures the owner and closes. Owner must be a FormAlreNoMain because
''' OK_Click casts it. Load sets the labels and enables or disables OK and Register from
''' License.authorize_version.
''' </summary>
Public Class LoginForm
    Private Sub OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK.Click
        Dim musercode As String
        Dim mHostName As String
        ' The password is upper-cased before hashing, so stored hashes must come from upper-cased
        ' text, and the check ignores letter case.
        Dim megastring = System.Web.Security.FormsAuthentication.HashPasswordForStoringInConfigFile(PasswordTextBox.Text.ToUpper, "MD5")
        mHostName = System.Net.Dns.GetHostName()
        ' Take(2).Last() gives the second address, or the only one if just one exists; an empty
        ' list makes Last throw.
        musercode = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName()).AddressList.Take(2).Last().ToString()
        ' The attempt is logged before any lookup, so every press of OK is recorded, including
        ' failed ones.
        SecuritySystem.sp_security_attempts("ADDITION", UsernameTextBox.Text.ToUpper, Date.Today, Date.Today, musercode, mHostName)
        Dim dsResult = SecuritySystem.sp_get_useraccount("USER_ACCOUNT", UsernameTextBox.Text.ToUpper())
        ' An unknown username reaches the last Else and shows the same message as a wrong
        ' password.
        If dsResult.Tables(0).Rows.Count > 0 Then
            main.musergroup = dsResult.Tables(0).Rows(0).Item("group_code")
            'If the record was found in the useraccount table but no password value check for individual entry
            If IsDBNull(dsResult.Tables(0).Rows(0).Item("password")) Then
                MessageBox.Show("Invalid Password/Access Denied.", "Enter Password", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            ElseIf megastring <> dsResult.Tables(0).Rows(0).Item("password") Then
                PasswordTextBox.Text = ""
                MessageBox.Show("Invalid Password/Access Denied.", "Enter Password", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Exit Sub
            Else
                main.musername = UsernameTextBox.Text.ToUpper()
                UsernameTextBox.Text = ""
                PasswordTextBox.Text = ""
                ' This makes a second lookup by group, which also returns the permissions table;
                ' Rows(0) throws if table 0 is empty.
                dsResult = SecuritySystem.get_user_group(main.musername)
                Dim objGroup As DataRow = dsResult.Tables(0).Rows(0)
                main.musergroup = objGroup.Item("group_code")
                gdistrict_code = objGroup.Item("district_code")
                gshow_all = objGroup.Item("show_all")
                objGroup = Nothing
                permissions_table = dsResult.Tables(1)
                '------------ GET CUSTOMER DATABASE ------------
                ' the isolate get the customer records if there is more than 1 distinct database.
                gdb_customer = ""
                gdb_name = get_database_name()
                dsResult = get_database_customer("DATABASE_NAME", gdb_name, 0)

                ' The owner's user, licensee, caption and last-entry fields change only when the
                ' database name matches a customer row, and tables 1 and 2 are then read without a
                ' row check.
                If dsResult.Tables(0).Rows.Count > 0 Then
                    gdb_customer = dsResult.Tables(0).Rows(0).Item("company")
                    load_global_variables(dsResult.Tables(1).Rows(0))
                    With CType(Owner, FormAlreNoMain)
                        .BEIUser.EditValue = musername
                        .BEILicensee.EditValue = gdb_customer
                        .RibbonControl.ApplicationCaption = "AlreNoCE+   -  " & gcustomerName
                        .BEILastEntryNo.EditValue = dsResult.Tables(2).Rows(0).Item("last_number")
                    End With
                End If
                ' The group from the second lookup must equal "ADMINISTRATOR" exactly to open all
                ' features; any other value gets the regular set.
                If musergroup = "ADMINISTRATOR" Then
                    CType(Owner, FormAlreNoMain).secure_application("OPEN ALL")
                Else
                    CType(Owner, FormAlreNoMain).secure_application("REGULAR")
                End If

                CType(Owner, FormAlreNoMain).RibbonPageWarehouse.Visible = check_modules(gmodule_license, "WAREHOUSING")
                Me.Close()
            End If
        Else
            MessageBox.Show("Invalid Password/Access Denied.", "Enter Password", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel.Click
        End
    End Sub

    Private Sub LoginForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.UsernameTextBox.Focus()
    End Sub

    Private Sub LoginForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mlicense = New License.Messages
        mlicense = License.authorize_version()
        Me.lblApplicationStatus.Text = mlicense.lblApplicationStatus
        Me.cmdRegister.Enabled = mlicense.cmdRegister
        Me.OK.Enabled = mlicense.cmdLogin
        Me.lblVersionType.Text = mlicense.lblVersion
        ' A network-deployed install shows its deployment version, and otherwise the assembly
        ' version is shown.
        If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then
            Me.labelversion.Text = System.Deployment.Application.ApplicationDeployment.CurrentDeployment.CurrentVersion.ToString
        Else
            Me.labelversion.Text = My.Application.Info.Version.ToString
        End If
    End Sub

    Private Sub cmdRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRegister.Click
        Dim frmRegistration As New frmRegistration
        frmRegistration.StartPosition = FormStartPosition.CenterScreen
        frmRegistration.ShowDialog()
    End Sub
End Class
