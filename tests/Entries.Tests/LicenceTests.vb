Imports System.Configuration

Public Class LicenceTests
    <Fact>
    Public Sub Registry_values_round_trip_and_a_wrong_phrase_does_not_open_them()
        Dim hidden As String = Entries.License.Encrypt("phrase one", "15")
        Assert.NotEqual("15", hidden)
        Assert.Equal("15", Entries.License.Decrypt("phrase one", hidden))
        ' Decrypting with the wrong phrase must return a value rather than throw, and that value
        ' must differ from "15".
        Assert.NotEqual("15", Entries.License.Decrypt("phrase two", hidden))
    End Sub

    <Fact>
    Public Sub Settings_provider_hands_back_the_decrypted_connection_string()
        Dim provider As New EncryptedSettingsProvider
        ' GroupName tells the provider which settings class the requested property belongs to.
        Dim context As New SettingsContext From {{"GroupName", "Entries.My.MySettings"}}
        Dim properties As New SettingsPropertyCollection From {New SettingsProperty("entriesConnectionString") With {.PropertyType = GetType(String)}}
        Dim value As String = provider.GetPropertyValues(context, properties)("entriesConnectionString").PropertyValue
        Assert.StartsWith("server=localhost;", value)
        ' The catalog part of the decrypted string is the database name, "entries".
        Assert.Equal("entries", Entries.License.connection_utilities.split_server_string_Catalog(value))
    End Sub

    <Fact>
    Public Sub Trial_status_counts_the_days_left_and_expires()
        Dim started As Date = Date.Today.AddDays(-10)
        ' DiffDate takes the day, month and year as separate strings and returns the days since
        ' then: a start 10 days ago gives 10.
        Dim used As Integer = Entries.License.DiffDate(started.Day.ToString, started.Month.ToString, started.Year.ToString)
        Assert.Equal(10, used)
        ' Days remaining are the limit minus those used: 30 - 10 = 20.
        Assert.Equal("You have 20 days remaining in your free trial period.", Entries.License.DisplayApplicationStatus(used, 30))
        ' Used days equal to the limit already count as expired.
        Assert.Equal("Your trial has expired!", Entries.License.DisplayApplicationStatus(30, 30))
        ' Empty date parts give 0 days rather than an error.
        Assert.Equal(0, Entries.License.DiffDate("", "", ""))
    End Sub

    ' A trial started 31 days ago has expired: the login form's Login button is disabled. The registry values (the Enable mark the check writes included) are put back as they were.
    <Fact>
    Public Sub Expired_trial_disables_login()
        ' A function, so the writable key can be opened again in Finally after the Close below.
        Dim mopen = Function() Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey(Entries.License.kstrRegSubKeyName)
        Dim mkey = mopen()
        ' Snapshot of every value name and value, so the registry can be put back afterwards.
        Dim msaved = mkey.GetValueNames().ToDictionary(Function(n) n, Function(n) mkey.GetValue(n))
        Dim started As Date = Date.Today.AddDays(-31)
        Try
            ' The trial start's day, month and year are each stored encrypted with gPhrase, under
            ' these three value names.
            mkey.SetValue("UserSettings", Entries.License.Encrypt(Entries.License.gPhrase, started.Day.ToString))
            mkey.SetValue("operatingsystem", Entries.License.Encrypt(Entries.License.gPhrase, started.Month.ToString))
            mkey.SetValue("GUID", Entries.License.Encrypt(Entries.License.gPhrase, started.Year.ToString))
            ' Closing the key writes the values before the login form reads them.
            mkey.Close()
            Using login As New LoginForm
                login.Show()
                Assert.Equal("Your trial has expired!", login.lblApplicationStatus.Text)
                Assert.False(login.OK.Enabled)
            End Using
        Finally
            mkey = mopen()
            ' Values that were not in the snapshot are removed first, then each saved value is
            ' written back.
            For Each n In mkey.GetValueNames().Where(Function(x) Not msaved.ContainsKey(x))
                mkey.DeleteValue(n)
            Next
            For Each v In msaved
                mkey.SetValue(v.Key, v.Value)
            Next
            mkey.Close()
        End Try
    End Sub
End Class
