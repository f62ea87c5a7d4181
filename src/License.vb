Imports System
Imports System.Collections.Generic

''' <summary>
''' Keeps licensing state in shared fields and reads and writes it under HKEY_CURRENT_USER\Software
''' plus kstrRegSubKeyName. authorize_version drives the check and returns a Messages value for the
''' caller's UI. The nested class handles the connection setting in the config file, and the last
''' two functions look up a license on a database server.
''' </summary>
Public Class License
    ''' <summary>
    ''' Holds today's day, month and year as separate strings so CreateRegKeys can encrypt and store
    ''' each one on its own.
    ''' </summary>
    Private Structure CurrentDate
        Public Day As String
        Public Month As String
        Public Year As String
    End Structure
    ''' <summary>
    ''' Result of authorize_version: cmdLogin and cmdRegister are enable flags and the lbl fields
    ''' are display texts. Because it is a structure, any field left unset keeps its default, so the
    ''' label size is zero except on the licensed path.
    ''' </summary>
    Public Structure Messages
        Public lblApplicationStatus As String
        Public lblVersion As String
        Public cmdLogin As Boolean
        Public cmdRegister As Boolean
        Public lblApplicationStatusHeight As Integer
        Public lblApplicationStatusWidth As Integer
    End Structure
    Public Shared kstrRegSubKeyName As String = "GC\\GCCE"
    Public Shared mintUsedTrialDays As Integer
    ''' <summary>
    ''' Length of the trial in days, compared against the days that have passed since the stored
    ''' install date.
    ''' </summary>
    Public Shared mintTrialPeriod As Integer = 30
    ''' <summary>
    ''' Cleared by authorize_version when the trial has run out, when the clock check trips, when
    ''' the Enable flag is set, or when a valid registration is found.
    ''' </summary>
    Public Shared mblnInTrial As Boolean = True
    Public Shared mblnFullVersion As Boolean = False
    ''' <summary>
    ''' Pass phrase given to every Encrypt and Decrypt call in authorize_version; Encrypt takes it
    ''' ByRef and may shorten it in place.
    ''' </summary>
    Public Shared gPhrase As String = "YOUR_PASS_PHRASE"
    Public Shared gstrVersion As String = "" 'Should be empty by default, for training purposes allow empty versions as well.
    Public Shared gstrRegCode As String = "DEMO"
    Public Shared gApplicationType As String = "gcCE"
    Public Shared gActiveLicense As Boolean = False
    ''' <summary>
    ''' Set only by DisplayApplicationStatus, and only while days remain; otherwise it keeps its
    ''' previous value.
    ''' </summary>
    Public Shared mTrialDaysRemain As Integer
    Public Shared gproduct_version, gstrRegName As String
    ''' <summary>
    ''' Reads the encrypted install date, version, registration and Enable values, and seeds them on
    ''' a first run. It then settles on trial, lockout or licensed state, and later steps override
    ''' earlier ones: a valid registration sets cmdLogin back to True and replaces the status text,
    ''' even after the expiry or clock checks disabled login.
    ''' </summary>
    Public Shared Function authorize_version() As License.Messages
        Dim lstrUserEncryptedName, OrigDay, OrigMonth, OrigYear, pregCode, strCompID, strMelvotiaTIN, MasterWindowsUser, MasterCompID, pLocalPathRegCode, pCompIDEncrypted, strCompIDEncrypted, lstrEnable As String
        Dim currentRegKey As Microsoft.Win32.RegistryKey
        'get the registry key
        currentRegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True)
        currentRegKey = currentRegKey.CreateSubKey(kstrRegSubKeyName)
        '1.1 Retrieve encrypted keys.
        currentRegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\\" + kstrRegSubKeyName)
        ' GetValue falls back to an empty string for every missing value, and that is how a first
        ' run is detected below.
        OrigDay = currentRegKey.GetValue("UserSettings", "").ToString
        OrigMonth = currentRegKey.GetValue("operatingsystem", "").ToString
        OrigYear = currentRegKey.GetValue("GUID", "").ToString
        gstrVersion = currentRegKey.GetValue("TyC", "").ToString
        MasterWindowsUser = currentRegKey.GetValue("USERID", "").ToString
        pLocalPathRegCode = currentRegKey.GetValue("LOCALPATH", "").ToString
        pCompIDEncrypted = currentRegKey.GetValue("CompID", "").ToString
        lstrEnable = currentRegKey.GetValue("Enable", "").ToString
        currentRegKey.Close()
        '1.2 Initialize.
        Dim lRetMessage As Messages
        lRetMessage.cmdLogin = True
        lRetMessage.cmdRegister = True
        '1.3 If keys where no found returns empty string. Reset values and enable registration.
        If OrigDay = "" Then
            CreateRegKeys(gPhrase)
        End If

        '1.4 Decrypt keys.
        OrigDay = Decrypt(gPhrase, OrigDay)
        OrigMonth = Decrypt(gPhrase, OrigMonth)
        OrigYear = Decrypt(gPhrase, OrigYear)
        gstrVersion = Decrypt(gPhrase, gstrVersion)
        '1.5 Calculate if product is in training period.
        mintUsedTrialDays = License.DiffDate(OrigDay, OrigMonth, OrigYear)
        lRetMessage.lblApplicationStatus = License.DisplayApplicationStatus(License.DiffDate(OrigDay, OrigMonth, OrigYear), mintTrialPeriod)
        '1.6 Disable application if training period has expired.
        If License.DiffDate(OrigDay, OrigMonth, OrigYear) > mintTrialPeriod Then
            lRetMessage.cmdLogin = False
            mblnInTrial = False
            currentRegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True)
            currentRegKey = currentRegKey.CreateSubKey(kstrRegSubKeyName)
            currentRegKey.SetValue("Enable", "1")
            currentRegKey.Close()
        End If
        Dim ptoday As Date
        ' In Visual Basic a Nothing string compares equal to "", so a month that failed to decrypt
        ' also skips the clock check; building the date from such parts would otherwise throw.
        If OrigMonth = "" Then
        Else
            ptoday = New Date(Convert.ToInt32(OrigYear), Convert.ToInt32(OrigMonth), Convert.ToInt32(OrigDay))
            ' A stored install date later than now means the system clock is behind it, and the
            ' lock is stored the same way as for an expired trial.
            If ptoday > Date.Now Then
                lRetMessage.cmdLogin = False
                mblnInTrial = False
                currentRegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True)
                currentRegKey = currentRegKey.CreateSubKey(kstrRegSubKeyName)
                currentRegKey.SetValue("Enable", "1")
                currentRegKey.Close()
            End If
        End If
        ' lstrEnable was read before this call wrote anything, so a lock set above shows this
        ' clock message only from the next call. From then on, an expired trial also produces this
        ' text.
        If lstrEnable = "1" Then
            lRetMessage.cmdLogin = False
            mblnInTrial = False
            lRetMessage.lblApplicationStatus = "The system clock has been manually changed, and the application has been locked out to prevent unauthorized access!"
        End If

        '2.0 Decrypt Registry.
        '2.1 If keys where no found returns empty string and only enables trial version.

        If MasterWindowsUser = "" Then
        Else
            '2.2 Decrypt keys.
            lstrUserEncryptedName = Decrypt(gPhrase, MasterWindowsUser)
            '2.3 Trims Key Lenght to 16 spaces.
            pregCode = Decrypt(gPhrase, pLocalPathRegCode)
            MasterCompID = MasterWindowsUser
            MasterCompID = MasterCompID.Remove(16, MasterCompID.Length - 16)
            strMelvotiaTIN = cHardware.GetMotherBoardID.Trim
            If strMelvotiaTIN.Length = 0 Then strMelvotiaTIN = cHardware.GetProcessorId.Trim 'Only if Motherboard Id is empty returns the serial id of the processor.
            '2.4 Get Format for registrycode (which concatenace with a ;).
            strCompID = lstrUserEncryptedName & ";" & strMelvotiaTIN
            '2.5 Encrypt cardcode for comparison purposes with preCode.
            strCompIDEncrypted = Encrypt(gPhrase, strCompID.ToUpper)
            '2.6 Trims Key Lenght to 16 spaces.
            strCompIDEncrypted = strCompIDEncrypted.Remove(16, strCompIDEncrypted.Length - 16)

            ' A registration is accepted when the decrypted LOCALPATH code equals the first 16
            ' characters of Encrypt applied to the upper-cased "user;hardware ID" text. Remove(16,
            ' Length - 16) is what keeps those first 16 characters.
            If pregCode = strCompIDEncrypted Then
                Dim computer_key As String = cHardware.GetMotherBoardID.Trim.ToString
                If computer_key.Length = 0 Then computer_key = cHardware.GetProcessorId.Trim().ToString
                ' The second check ties the install to this machine: the hardware ID, encrypted
                ' without upper-casing, must match the whole stored CompID value.
                If Encrypt(gPhrase, computer_key) = pCompIDEncrypted Then
                    mblnInTrial = False
                    mblnFullVersion = True
                    lRetMessage.cmdLogin = True
                    '4.2Format registry codes with dashes
                    pregCode = pregCode.Insert(4, "-")
                    pregCode = pregCode.Insert(8, "-")
                    pregCode = pregCode.Insert(12, "-")
                    gstrVersion = "Enterprise"
                    lRetMessage.lblApplicationStatus = "Licensed version to " & lstrUserEncryptedName & " with the key " & pregCode
                    gstrRegName = lstrUserEncryptedName
                    gstrRegCode = pregCode
                    lRetMessage.lblVersion = "AlreNo CE+ " & gstrVersion & " Edition"
                    currentRegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True)
                    currentRegKey = currentRegKey.CreateSubKey(kstrRegSubKeyName)
                    ' Clearing Enable removes any earlier clock or expiry lock, so the next call
                    ' does not lock a licensed install.
                    currentRegKey.SetValue("Enable", "")
                    currentRegKey.Close()
                    lRetMessage.cmdRegister = False
                    ' The label size is set only on this path; every other outcome leaves both
                    ' values at zero.
                    lRetMessage.lblApplicationStatusWidth = 330
                    lRetMessage.lblApplicationStatusHeight = 45
                End If
            End If
        End If

        '5.0 Return message to structure.
        Return (lRetMessage)
    End Function

    ''' <summary>
    ''' Parses the hex text, decrypts it with a key built from the pass phrase and returns the plain
    ''' text. Any exception returns Nothing instead of propagating, and callers treat Nothing like
    ''' an empty string.
    ''' </summary>
    Public Shared Function Decrypt(ByRef pPassPhrase As String, ByVal pHexStream As String) As String
        Try
            Dim data As Encryption.Data
            'used for decrypting
            Dim sym As New Encryption.Symmetric(Encryption.Symmetric.Provider.Rijndael, True)
            Dim key As Encryption.Data
            Dim pTextToEncrypt As New Encryption.Data()

            pTextToEncrypt.Hex = pHexStream

            key = New Encryption.Data(pPassPhrase)
            data = sym.Decrypt(pTextToEncrypt, key)
            Decrypt = data.Text
        Catch
            Decrypt = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Because pPassPhrase is ByRef, a phrase longer than 16 characters is also cut to 16 in the
    ''' caller's variable. Passing the shared gPhrase therefore shortens the field itself for all
    ''' later calls.
    ''' </summary>
    Public Shared Function Encrypt(ByRef pPassPhrase As String, ByVal pTextToEncrypt As String) As String
        If pPassPhrase.Length > 16 Then
            pPassPhrase = pPassPhrase.Substring(0, 16)
        End If
        ' Blank or whitespace-only text returns an empty string without encrypting, so an empty
        ' hardware ID encrypts to "".
        If pTextToEncrypt.Trim.Length = 0 Then Return String.Empty

        Dim lData As Encryption.Data
        Dim lSym As New Encryption.Symmetric(Encryption.Symmetric.Provider.Rijndael, True)
        Dim lKey As Encryption.Data

        lKey = New Encryption.Data(pPassPhrase)
        lData = lSym.Encrypt(New Encryption.Data(pTextToEncrypt), lKey)
        ' Hex text is the form that Decrypt reads back through its Hex property.
        Encrypt = lData.ToHex
    End Function 'Encrypt

    ''' <summary>
    ''' Writes today's date as three separately encrypted values, with day and month as plain
    ''' numbers such as 7 rather than 07, plus the encrypted version text Standard. Any failure is
    ''' swallowed; if it happens before the values are written, UserSettings stays empty and the
    ''' next authorize_version call tries again.
    ''' </summary>
    Public Shared Sub CreateRegKeys(ByVal pPassPhrase As String)
        Try
            Dim OrigDay, OrigMonth, OrigYear As String
            Dim Today As New CurrentDate
            Today.Day = Date.Now.Day.ToString
            Today.Month = Date.Now.Month.ToString
            Today.Year = Date.Now.Year.ToString
            Dim currentRegKey As Microsoft.Win32.RegistryKey
            Dim strVersion As String = "Standard"
            OrigDay = Encrypt(pPassPhrase, Today.Day)
            OrigMonth = Encrypt(pPassPhrase, Today.Month)
            OrigYear = Encrypt(pPassPhrase, Today.Year)
            strVersion = Encrypt(pPassPhrase, strVersion)
            currentRegKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True)
            currentRegKey = currentRegKey.CreateSubKey(kstrRegSubKeyName)
            currentRegKey.SetValue("UserSettings", OrigDay)
            currentRegKey.SetValue("operatingsystem", OrigMonth)
            currentRegKey.SetValue("GUID", OrigYear)
            currentRegKey.SetValue("TyC", strVersion)
            currentRegKey.Close()
        Catch ex As Exception
            'Do Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Builds a date from the three strings and returns the whole days from it to now. Any part
    ''' that is empty, Nothing, non-numeric or out of range makes the date construction fail, and
    ''' the result is then 0.
    ''' </summary>
    Public Shared Function DiffDate(ByVal OrigDay As String, ByVal OrigMonth As String, ByVal OrigYear As String) As Integer
        Try
            Dim origdate As New Date(Convert.ToInt32(OrigYear), Convert.ToInt32(OrigMonth), Convert.ToInt32(OrigDay))
            DiffDate = Convert.ToInt32(DateDiff(DateInterval.Day, origdate, Date.Now))
        Catch ex As Exception
            Return (0)
        End Try
    End Function

    ''' <summary>
    ''' Checks for a negative period first, then for expiry at pDaysUsed &gt;= pTotalDays. Otherwise
    ''' it stores and reports the difference: 12 used of 30 gives 18, and a negative pDaysUsed of -3
    ''' gives 33.
    ''' </summary>
    Public Shared Function DisplayApplicationStatus(ByVal pDaysUsed As Integer, ByVal pTotalDays As Integer) As String
        If pTotalDays < 0 Then
            Return ("An error has occurred! Trial period less than zero days, which is impossible. Please contact AlreNo Systems customer service.")
        End If
        If pDaysUsed >= pTotalDays Then
            Return ("Your trial has expired!")
        End If
        License.mTrialDaysRemain = pTotalDays - pDaysUsed
        Return ("You have " & Convert.ToString(pTotalDays - pDaysUsed) & " days remaining in your free trial period.")
    End Function

    ''' <summary>
    ''' The shared fields carry the loaded document, its two nodes and the config path from
    ''' encrypt_connection into set_server. set_server therefore works only after encrypt_connection
    ''' has loaded them.
    ''' </summary>
    Public Class connection_utilities
        Shared xd As New Xml.XmlDocument
        Shared altered As Boolean
        Shared stringConnect As String
        Shared xnAltered, xnConnect As Xml.XmlNode
        Shared ConfigPath, SettingName As String

        ''' <summary>
        ''' serverip(0) is the server and serverip(1) the database. While Altered is False, the
        ''' connection string is rewritten in encrypted form and the process ends. Once Altered is
        ''' True, the stored string is decrypted and rewritten only when the server or database
        ''' differs. Any exception is shown in a message box and the method returns.
        ''' </summary>
        Public Shared Sub encrypt_connection(ByVal serverip() As String)
            Dim crypto As New Crypt
            Dim parsed_altered As Boolean
            Try
                ConfigPath = "Entries.exe.config"
                SettingName = "Entries.My.MySettings.entriesConnectionString"

                xd.Load(ConfigPath)

                xnAltered = xd.SelectSingleNode("//setting[@name=""Altered""]")

                If IsNothing(xnAltered) OrElse Not Boolean.TryParse(xnAltered.InnerText, parsed_altered) Then
                    MessageBox.Show("Required 'Altered' Setting not found")
                End If

                If Not CBool(xnAltered.InnerText) Then


                    xnConnect = xd.SelectSingleNode("//add[@name=""" & SettingName & """]")

                    If IsNothing(xnConnect) Then
                        MessageBox.Show("Required '" & SettingName & "' Setting not found.")
                    End If

                    For Each Att As Xml.XmlAttribute In xnConnect.Attributes
                        If Att.Name = "connectionString" Then
                            ' set_server saves the document and ends the process itself, so the
                            ' lines after this loop run only when the node has no connectionString
                            ' attribute.
                            set_server(serverip)
                        End If
                    Next

                    ' Set Altered flag to Boolean of True (as string)
                    xnAltered.InnerXml = "<value>True</value>"

                    ' Save XML Document
                    xd.Save(ConfigPath)

                    ' Terminate application
                    End
                Else
                    altered = True

                    'look for node & check for nothing
                    xnConnect = xd.SelectSingleNode("//add[@name=""" & SettingName & """]")

                    If IsNothing(xnConnect) Then
                        MessageBox.Show("Required '" & SettingName & "' setting not found.")

                    End If

                    For Each Att As Xml.XmlAttribute In xnConnect.Attributes
                        If Att.Name = "connectionString" Then
                            stringConnect = crypto.Decrypt(Att.Value)

                            ' Both helpers rely on the layout that set_server writes, where
                            ' splitting on ';' puts server= at index 0 and database= at index 4.
                            Dim str_ip As String = split_server_string_IP(stringConnect)
                            Dim str_catalog As String = split_server_string_Catalog(stringConnect)
                            'If server IP or catalog is not equal configuration to be changed
                            If serverip(0) <> str_ip Or serverip(1) <> str_catalog Then : set_server(serverip) : End If
                        End If
                    Next


                End If


            Catch ex As Exception
                MessageBox.Show(ex.Message, "Connection Setting Error...", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        ''' <summary>
        ''' Builds the connection string from serverip, stores it encrypted with Crypt in the
        ''' connectionString attribute, marks Altered as True, saves to ConfigPath and ends the
        ''' process with End.
        ''' </summary>
        Public Shared Sub set_server(ByVal serverip() As String)
            Dim crypto As New Crypt
            Dim val As String = ""
            Dim catalog As String = ""
            Dim connection_string As String = ""
            val = "server=" & serverip(0).ToString
            catalog = "database=" & serverip(1).ToString
            connection_string = val & ";user id=brokerage_user;Password=YOUR_DB_PASSWORD;persist security info=True;" & catalog & ";Connect Timeout=120;Use Procedure Bodies=false;port=3306"
            For Each Att As Xml.XmlAttribute In xnConnect.Attributes
                If Att.Name = "connectionString" Then
                    Att.Value = crypto.Encrypt(connection_string)
                End If
            Next

            ' Set Altered flag to Boolean of True (as string)
            xnAltered.InnerXml = "<value>True</value>"

            ' Save XML Document
            xd.Save(ConfigPath)

            ' Terminate application
            End
        End Sub

        ''' <summary>
        ''' Returns the text after '=' in the first ';' part, so "server=host;..." gives "host".
        ''' split_server_string_Catalog does the same with the fifth part.
        ''' </summary>
        Public Shared Function split_server_string_IP(ByVal connect As String) As String
            Dim str As String = connect

            Dim Mystring() As String = str.Split(";"c)
            Dim val As String = Mystring(0).ToString
            Dim string_element() As String = val.Split("="c)
            Return string_element(1)
        End Function

        Public Shared Function split_server_string_Catalog(ByVal connect As String) As String
            Dim str As String = connect

            Dim Mystring() As String = str.Split(";"c)
            Dim val As String = Mystring(4).ToString
            Dim string_element() As String = val.Split("="c)
            Return string_element(1)
        End Function
    End Class


    ''' <summary>
    ''' Calls the stored procedure get_ulgid with the registration code and application type and
    ''' returns its rows in an ActiveLicenseDataTable. Fill opens and closes the connection itself,
    ''' and any database error propagates to the caller.
    ''' </summary>
    Public Shared Function get_online_license(ByVal papplication_type As String, ByVal puser_code As String) As dsLicense.ActiveLicenseDataTable
        Dim license_table As New dsLicense.ActiveLicenseDataTable()
        Dim gc_global_connection_local As String = "server=203.0.113.9;user id=Admin;Password=YOUR_DB_PASSWORD;persist security info=True;database=gc_global;Connect Timeout=120;Use Procedure Bodies=false;port=3306"
        Dim myConnection As New MySql.Data.MySqlClient.MySqlConnection(gc_global_connection_local)
        Dim sqlDa As New MySql.Data.MySqlClient.MySqlDataAdapter


        Dim stored_procedure As String = "get_ulgid"
        sqlDa.SelectCommand = New MySql.Data.MySqlClient.MySqlCommand()
        sqlDa.SelectCommand.CommandText = stored_procedure
        sqlDa.SelectCommand.CommandType = CommandType.StoredProcedure
        sqlDa.SelectCommand.Connection = myConnection
        'put in parameters that needed
        sqlDa.SelectCommand.Parameters.AddWithValue("@preg", puser_code)
        sqlDa.SelectCommand.Parameters.AddWithValue("@papp", papplication_type)
        ' Maps the adapter's default result name Table onto ActiveLicense.
        sqlDa.TableMappings.Add("Table", "ActiveLicense")

        sqlDa.Fill(license_table)
        myConnection.Close()

        Return license_table
    End Function

    ''' <summary>
    ''' Returns True when at least one row has account_status ACTIVE; an empty table gives False.
    ''' </summary>
    Public Shared Function validate_online_license(ByVal dt_license As dsLicense.ActiveLicenseDataTable) As Boolean
        Dim allowed_to_continue As Boolean = False
        If dt_license.Rows.Count > 0 Then
            For Each rowView As dsLicense.ActiveLicenseRow In dt_license.Rows
                If rowView.account_status = "ACTIVE" Then
                    allowed_to_continue = True
                End If
            Next

        End If
        Return allowed_to_continue
    End Function
End Class
