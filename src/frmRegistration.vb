Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System
Imports Entries.Encryption
Public Class frmRegistration
    ''' <summary>
    ''' Checks the entered key by rebuilding it from the client name, the workstation name and a
    ''' hardware ID. If they match, it stores the registration and ends the application.
    ''' </summary>
    Private Sub cmdRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRegister.Click
        If txtVKClientName.Text.Length <= 0 Then
            MsgBox("Please provide the client name.", MsgBoxStyle.Exclamation, "Registration Status")
            Exit Sub
        End If

        If txtWKSName.Text.Length <= 0 Then
            MsgBox("Please provide the workstation name.", MsgBoxStyle.Exclamation, "Registration Status")
            Exit Sub
        End If

        If txtKeyToValidate.Text.Length > 0 Then
            Dim lstrKey As String
            Dim lstrPhrase As String
            Dim lstrLicenseHash As String
            Dim lstrCombination As String
            Dim lstrCompHash As String

            ' The key is upper-cased and its dashes are removed, so a key typed in dashed groups
            ' compares against the bare 16-character hex prefix computed below.
            lstrKey = txtKeyToValidate.Text.ToUpper
            lstrPhrase = License.gPhrase
            ' The hardware ID is the motherboard ID, or the processor ID when that comes back
            ' blank. AuthorizeComputer and the Load handler use the same order, so all three pick
            ' the same ID on one machine.
            lstrCompHash = cHardware.GetMotherBoardID().Trim()
            If lstrCompHash.Length = 0 Then
                lstrCompHash = cHardware.GetProcessorId().Trim()
            End If
            lstrKey = lstrKey.Replace("-", "")
            ' For example, client "Acme", workstation "PC1" and ID "X9" give "Acme-PC1;X9". This
            ' is upper-cased before encryption, so the case typed in the text boxes does not
            ' matter.
            lstrCombination = txtVKClientName.Text.Trim & "-" & txtWKSName.Text.Trim & ";" & lstrCompHash
            lstrLicenseHash = Encrypt(pPassPhrase:=License.gPhrase, pTextToEncrypt:=lstrCombination.ToUpper)
            ' Only the first 16 hex characters of the ciphertext form the expected key; everything
            ' from index 16 on is dropped.
            lstrLicenseHash = lstrLicenseHash.Remove(16, lstrLicenseHash.Length - 16)
            If lstrKey = lstrLicenseHash Then
                ' The stored values are the upper-cased client name and the dashless key, not the
                ' combination; the process then ends so the license takes effect on the next
                ' start.
                AuthorizeComputer(lstrPhrase, txtVKClientName.Text.ToUpper, lstrKey)
                MsgBox("Please restart the program to enable license!")
                End
            End If

            MsgBox("The name and the key entered appears to be incorrect!")
        Else
            ' This branch runs only when the key box is empty, since both name boxes were checked
            ' above.
            MsgBox("Please provide the client name to proceed with registration.", MsgBoxStyle.Critical, "Activation Status")
        End If
    End Sub

    ''' <summary>
    ''' Writes the encrypted user name, key and hardware ID under HKCU\Software\&lt;subkey&gt;. If
    ''' any step throws, it shows an error and returns False.
    ''' </summary>
    Private Function AuthorizeComputer(ByVal pPassPhrase As String, ByVal pUsername As String, ByVal pRegCode As String) As Boolean
        Try
            'Generate the encrypted hardware key from motherboard ID, store in registry
            Dim lstrHash As String
            Dim lMBID As String
            lMBID = cHardware.GetMotherBoardID().Trim()
            If lMBID.Length <> 0 Then
                lstrHash = Encrypt(pPassPhrase:=pPassPhrase, pTextToEncrypt:=cHardware.GetMotherBoardID().Trim())
            Else
                lstrHash = Encrypt(pPassPhrase:=pPassPhrase, pTextToEncrypt:=cHardware.GetProcessorId().Trim())
            End If

            Dim regKey As Microsoft.Win32.RegistryKey
            regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True)
            ' CreateSubKey also opens an existing subkey, so registering again overwrites the
            ' earlier values.
            regKey = regKey.CreateSubKey(License.kstrRegSubKeyName)
            regKey.SetValue("USERID", Encrypt(pPassPhrase:=pPassPhrase, pTextToEncrypt:=pUsername))
            ' The "LOCALPATH" value holds the encrypted registration key.
            regKey.SetValue("LOCALPATH", Encrypt(pPassPhrase:=pPassPhrase, pTextToEncrypt:=pRegCode))
            regKey.SetValue("Enabled", "")
            regKey.SetValue("CompID", lstrHash)
            regKey.Close()
            MessageBox.Show("The license of your application is now saved.", "Licensing demo", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return True
        Catch ex As Exception
            MessageBox.Show("Impossible to save license info. Please contact your local AlreNo CE+ support team.", "Licensing demo", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Encrypts with Rijndael, keyed by at most the first 16 characters of the pass phrase, and
    ''' returns hex. Blank or whitespace-only text returns an empty string instead of ciphertext.
    ''' </summary>
    Private Function Encrypt(ByRef pPassPhrase As String, ByVal pTextToEncrypt As String) As String
        If pPassPhrase.Length > 16 Then
            pPassPhrase = pPassPhrase.Substring(0, 16)
        End If
        If pTextToEncrypt.Trim.Length = 0 Then
            Return String.Empty
        End If

        Dim lobjPass As New Entries.Encryption.Data(pPassPhrase)
        Dim lobjCrypt As New Entries.Encryption.Symmetric(Entries.Encryption.Symmetric.Provider.Rijndael, True)
        Dim e As Entries.Encryption.Data = lobjCrypt.Encrypt(New Entries.Encryption.Data(pTextToEncrypt), lobjPass)
        Return e.ToHex
    End Function

    ''' <summary>
    ''' Shows the encrypted hardware ID as the activation code. The workstation name is prefilled
    ''' with the upper-cased machine name.
    ''' </summary>
    Private Sub frmRegistration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lMBID As String
        lMBID = cHardware.GetMotherBoardID().Trim().ToString()
        If lMBID.Length <> 0 Then
            txtactivation.Text = Encrypt(pPassPhrase:=License.gPhrase, pTextToEncrypt:=cHardware.GetMotherBoardID().Trim().ToString())
        Else
            txtactivation.Text = Encrypt(pPassPhrase:=License.gPhrase, pTextToEncrypt:=cHardware.GetProcessorId().Trim().ToString())
        End If
        txtWKSName.Text = Environment.MachineName.ToUpper
    End Sub

    ''' <summary>
    ''' Reverses Encrypt from a hex string using Rijndael and the given pass phrase; any exception
    ''' during parsing or decryption returns Nothing.
    ''' </summary>
    Private Function Decrypt(ByRef pPassPhrase As String, ByVal pHexStream As String) As String
        Try
            Dim lobjCrypt As New Entries.Encryption.Symmetric(Entries.Encryption.Symmetric.Provider.Rijndael, True)
            Dim lobjEncrypted As New Entries.Encryption.Data
            lobjEncrypted.Hex = pHexStream
            Dim lobjDecrypted As Entries.Encryption.Data = lobjCrypt.Decrypt(lobjEncrypted, New Entries.Encryption.Data(pPassPhrase))
            Return lobjDecrypted.Text
        Catch
            Return Nothing
        End Try
    End Function

    Private Sub cmdCancelRegistration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelRegistration.Click
        Me.Close()
    End Sub
End Class
