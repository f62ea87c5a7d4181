Option Strict Off
Option Explicit On

Namespace reportsTableAdapters

    Partial Public Class data_entry_itemsTableAdapter

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New MySql.Data.MySqlClient.MySqlConnection
            Me._connection.ConnectionString = Global.Entries.My.MySettings.Default.entriesConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New MySql.Data.MySqlClient.MySqlCommand(0) {}
            Me._commandCollection(0) = New MySql.Data.MySqlClient.MySqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     data_entry_items.*" & Global.Microsoft.VisualBasic.vbCrLf & "FROM         data_entry_items"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

    End Class

End Namespace
