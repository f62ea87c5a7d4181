' Lets a user connect to a MySQL database, browse its tables and columns, and build SQL text from
' ticked columns. Connect builds a connection from the typed details and stores it in
' myconnection. Connect then shows the database's tables in GridControl1. Double-clicking a table
' there fills GridControl2 with its columns, and a second table list loaded at startup into
' GridControl4 fills GridControl3 the same way. Ticked columns are turned into a SELECT or an
' INSERT column list in memofields. Both column lookups reuse myconnection, so Connect must
' succeed before either double-click can fetch columns.
Imports MySql.Data.MySqlClient

Public Class formPorting
    Private mconnectionstring As String
    Private myconnection As MySqlConnection
    Private mysql1 As String = ""
    Private bindingsource1 As New BindingSource

    Private Sub btnconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnconnect.Click

        ' open_connection shows a message box on failure instead of throwing, so the state check
        ' below decides whether anything else runs.
        open_connection()
        If myconnection.State = ConnectionState.Open Then

            'Update connection string on table
            Call maintain_data_tranfers("MODIFY", textserveraddress.Text, textdatabase.Text, textusername.Text, "", "")

            btndisconnect.Enabled = True
            btnconnect.Enabled = False

            'Get list of tables from the MYSQL  database
            mysql1 = "show tables"
            ' SHOW TABLES returns a single column, which is why both double-click handlers read
            ' the table name by position with Item(0).
            Me.GridControl1.DataSource = get_data(mysql1, myconnection).Tables(0)

        End If

    End Sub

    Private Sub open_connection()
        Try

            ' Each field is pasted in as typed, e.g. host h, database d, user u and password p
            ' give "Data Source=h;Database=d;User ID=u;Password=p;".
            mconnectionstring = "Data Source=" & textserveraddress.Text & ";Database=" & textdatabase.Text & ";User ID=" & textusername.Text & ";Password=" & textpassword.Text & ";"
            myconnection = New MySqlConnection(mconnectionstring)


            ' Open throws when it fails, so control jumps to Catch and the status colour keeps
            ' whatever it was before.
            myconnection.Open()

            If myconnection.State = ConnectionState.Open Then
                textstatus.BackColor = Color.Green
            Else
                textstatus.BackColor = Color.Red
            End If

        Catch
            ' Err.Description holds the message of the exception caught here.
            MessageBox.Show(Err.Description, "Unable to establish connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub close_connection()

        ' This needs myconnection to have been assigned by open_connection; it re-checks the state
        ' so the indicator turns red once the close has taken effect.
        myconnection.Close()

        If myconnection.State = ConnectionState.Open Then
            textstatus.BackColor = Color.Green
        Else
            textstatus.BackColor = Color.Red
        End If

    End Sub

    Private Sub btndisconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndisconnect.Click

        close_connection()

        If myconnection.State = ConnectionState.Closed Then
            btndisconnect.Enabled = False
            btnconnect.Enabled = True
        End If

    End Sub

    Private Function get_data(ByVal mquery As String, ByVal mcurrent_connection As MySqlConnection) As DataSet

        Dim mysqlcommand As New MySqlCommand
        Dim mydataadapter As New MySqlDataAdapter
        Dim mydataset As New DataSet

        mysqlcommand.Connection = mcurrent_connection
        mysqlcommand.CommandText = mquery

        mydataadapter.SelectCommand = mysqlcommand
        ' Fill opens a closed connection for the query and closes it again afterwards, so this
        ' also works after Disconnect as long as myconnection exists.
        mydataadapter.Fill(mydataset)

        Return mydataset

    End Function

    'Escape a value so that it can be placed inside a quoted SQL string
    Private Function escape_sql_value(ByVal mvalue As String) As String

        ' For example, O'Brien\x becomes O''Brien\\x; backslashes are doubled because MySQL string
        ' literals treat a backslash as an escape character.
        Return mvalue.Replace("\", "\\").Replace("'", "''")

    End Function


    Private Sub GridControl1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick

        Dim mdatarow As DataRow

        ' With no rows there is no focused row to read, so nothing happens.
        If GridView1.RowCount = 0 Then
        Else

            mdatarow = Me.GridView1.GetDataRow(GridView1.FocusedRowHandle)

            With mdatarow

                'Show name of table in edit box
                texttable.Text = .Item(0)

                'Show list of fields associated with the selected table
                mysql1 = "select  distinct(column_name)   as field_name ,'N' as selected from information_schema.columns "
                ' The literal 'N' gives every column a selected flag, which the select-all buttons
                ' flip and btnloadsourcefields reads.
                mysql1 = mysql1 & " where table_name = '" & escape_sql_value(texttable.Text) & "'  and table_schema = '" & escape_sql_value(textdatabase.Text) & "'"

                Dim mdataset As DataSet = get_data(mysql1, myconnection)
                GridControl2.DataSource = mdataset.Tables(0)
                GridControl2.RefreshDataSource()
                btnselectallsource.Enabled = True
                btnunselectallsource.Enabled = True
                btnloadsourcefields.Enabled = True

                ' The query name defaults to the table name, and btnsavequery later sends it on.
                textqueryname.Text = .Item(0)

            End With

        End If

    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click

        ' myconnection stays Nothing until Connect has been pressed, so the form closes without
        ' touching it in that case.
        If myconnection Is Nothing Then
            Me.Close()
        Else

            If myconnection.State = ConnectionState.Open Then
                myconnection.Close()
                Me.Close()
            Else
                Me.Close()
            End If

        End If

    End Sub

    Private Sub formPorting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'Loading in connection string
        Dim mdataset As DataSet = maintain_data_tranfers("STARTUP", textserveraddress.Text, textdatabase.Text, textusername.Text, "", "")

        ' Only the first returned row is used, and the password box is never filled, so it must be
        ' retyped before connecting.
        With mdataset.Tables(0)
            If .Rows.Count > 0 Then
                With .Rows(0)
                    textserveraddress.Text = .Item("server_name")
                    textdatabase.Text = .Item("database_name")
                    textusername.Text = .Item("user_name")
                End With
            End If

        End With

        'Get list of tables in target database
        mdataset = maintain_data_tranfers("SHOW_TABLES", "", "", "", "", "")
        GridControl4.DataSource = mdataset.Tables(0)


    End Sub

    Private Sub btnselectallsource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselectallsource.Click

        Dim i As Integer, mdatarow As DataRow

        ' AcceptChanges marks each edited row as unchanged, so the flag change is not kept as a
        ' pending row edit.
        For i = 0 To GridView2.RowCount - 1

            mdatarow = Me.GridView2.GetDataRow(i)
            mdatarow.Item("selected") = "Y"
            mdatarow.AcceptChanges()

        Next

    End Sub

    Private Sub btnunselectallsource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnunselectallsource.Click

        Dim i As Integer, mdatarow As DataRow

        For i = 0 To GridView2.RowCount - 1

            mdatarow = Me.GridView2.GetDataRow(i)
            mdatarow.Item("selected") = "N"
            mdatarow.AcceptChanges()

        Next

    End Sub


    Private Sub btnloadsourcefields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnloadsourcefields.Click

        Dim i As Integer, mdatarow As DataRow
        Dim mfields As String = "select "

        i = 0

        ' Each ticked column adds " name,", e.g. id and name give "select  id, name," before
        ' trimming.
        For i = 0 To GridView2.RowCount - 1

            mdatarow = Me.GridView2.GetDataRow(i)

            If mdatarow.Item("selected") = "Y" Then
                mfields = mfields & " " & mdatarow.Item("field_name") & ","
            End If

        Next


        'Remove trailing comma
        mfields = mfields.Substring(0, Len(mfields) - 1)

        ' The source is qualified with the database name typed in the connection box, e.g. "select
        ' id, name from shop.orders".
        mfields = mfields & " from " & textdatabase.Text & "." & texttable.Text

        memofields.Text = mfields

    End Sub




    Private Sub GridControl4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl4.DoubleClick

        Dim mdatarow As DataRow

        ' Nothing can be looked up until Connect has set myconnection.
        If GridView4.RowCount = 0 OrElse myconnection Is Nothing Then
        Else

            mdatarow = Me.GridView4.GetDataRow(GridView4.FocusedRowHandle)

            With mdatarow

                'Show name of table in edit box
                texttable.Text = .Item(0)

                'Show list of fields associated with the selected table
                mysql1 = "select  distinct(column_name)   as field_name ,'N' as selected from information_schema.columns "
                ' Unlike the source lookup, the schema here is always 'entries', whatever database
                ' is typed in textdatabase.
                mysql1 = mysql1 & " where table_name = '" & escape_sql_value(texttable.Text) & "' and table_schema = 'entries'"

                Dim mdataset As DataSet = get_data(mysql1, myconnection)
                GridControl3.DataSource = mdataset.Tables(0)
                GridControl3.RefreshDataSource()
                btnselectalldestination.Enabled = True
                btnunselectalldestination.Enabled = True
                btnloaddestination.Enabled = True

            End With

        End If

    End Sub


    Private Sub btnselectalldestination_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselectalldestination.Click

        Dim i As Integer, mdatarow As DataRow

        For i = 0 To GridView3.RowCount - 1

            mdatarow = Me.GridView3.GetDataRow(i)
            mdatarow.Item("selected") = "Y"
            mdatarow.AcceptChanges()

        Next

    End Sub

    Private Sub btnunselectalldestination_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnunselectalldestination.Click

        Dim i As Integer, mdatarow As DataRow

        For i = 0 To GridView3.RowCount - 1

            mdatarow = Me.GridView3.GetDataRow(i)
            mdatarow.Item("selected") = "N"
            mdatarow.AcceptChanges()

        Next

    End Sub

    Private Sub btnloaddestination_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnloaddestination.Click

        Dim i As Integer, mdatarow As DataRow
        ' texttable was last set by whichever table grid was double-clicked, and the name goes
        ' into the INSERT text unescaped.
        Dim mfields As String = "insert into " & texttable.Text & " ("

        i = 0

        For i = 0 To GridView3.RowCount - 1

            mdatarow = Me.GridView3.GetDataRow(i)

            If mdatarow.Item("selected") = "Y" Then
                mfields = mfields & " " & mdatarow.Item("field_name") & ","
            End If

        Next

        'Remove trailing comma
        If mfields.EndsWith(",") Then
            mfields = mfields.Substring(0, Len(mfields) - 1)
        End If

        mfields = mfields & ") "

        ' This writes to the same memofields box as the SELECT builder and overwrites any SELECT
        ' text already there.
        memofields.Text = mfields

    End Sub

    Private Sub btnsavequery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsavequery.Click

        ' The text saved comes from Memoquery, not from memofields where the generated SQL is
        ' placed, together with the query name and the connection details.
        Dim mdataset As DataSet = maintain_data_tranfers("SAVE_QUERY", textserveraddress.Text, textdatabase.Text, textusername.Text, textqueryname.Text, Memoquery.Text)


    End Sub

End Class
