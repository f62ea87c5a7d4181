Imports System.Configuration
Namespace Global
    ''' <summary>
    ''' Reads a setting from the connectionStrings of the program's config file, under the name
    ''' "GroupName.setting" (Entries.My.MySettings.entriesConnectionString), where
    ''' License.connection_utilities keeps it encrypted with Crypt, and hands it back decrypted.
    ''' Application-scoped settings are not written back.
    ''' </summary>
    Public Class EncryptedSettingsProvider
        Inherits SettingsProvider

        Public Overrides Property ApplicationName As String = "Entries"

        Public Overrides Sub Initialize(ByVal name As String, ByVal config As Specialized.NameValueCollection)
            MyBase.Initialize(If(String.IsNullOrEmpty(name), "EncryptedSettingsProvider", name), config)
        End Sub

        Public Overrides Function GetPropertyValues(ByVal context As SettingsContext, ByVal collection As SettingsPropertyCollection) As SettingsPropertyValueCollection
            Dim crypto As New Entries.Crypt
            Dim mvalues As New SettingsPropertyValueCollection
            For Each mproperty As SettingsProperty In collection
                Dim mvalue As New SettingsPropertyValue(mproperty)
                Dim mentry = ConfigurationManager.ConnectionStrings(context("GroupName") & "." & mproperty.Name)
                If mentry IsNot Nothing Then mvalue.PropertyValue = crypto.Decrypt(mentry.ConnectionString)
                mvalue.IsDirty = False
                mvalues.Add(mvalue)
            Next
            Return mvalues
        End Function

        Public Overrides Sub SetPropertyValues(ByVal context As SettingsContext, ByVal collection As SettingsPropertyValueCollection)
        End Sub
    End Class
End Namespace
