' Copies charge amounts and entry dates onto data_entryheader rows matched by entry_no.
' import_charges walks the rows exposed by GridView1 and issues one update per row over a
' connection it opens and closes itself. date_mode runs a single query joining log_ent, entries
' and datafile. In DISPLAY mode it binds that result to the grid; in UPLOAD mode it reruns the
' query and writes each entry's dates. The entry-dates button sets the mode label and calls
' date_mode in DISPLAY mode.
Imports entries.utilities
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Partial Public Class BrokerageDBImport
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rows are read through the grid view rather than its underlying table, so the updates follow
    ''' whatever rows the view currently exposes. Any charge column that is DBNull is written as 0,
    ''' which overwrites the stored value instead of leaving it unchanged.
    ''' </summary>
    Private Sub import_charges()
        Dim select_command As MySqlCommand
        Dim dr As DataRow
        Dim fgt, insurance As Decimal
        Dim drayage, other_charges As Decimal
        Dim landing, inland_gst As Decimal
        Dim ratio As Decimal
        fgt = 0 : insurance = 0 : drayage = 0 : other_charges = 0 : landing = 0 : inland_gst = 0
        ratio = 0
        Dim mcommand As String

        ' The same statement text is reused for every row; only the parameter values change.
        mcommand = "update data_entryheader set freight = @freight, insurance = @insur, drayage = @drayage, other_charges = @other, landing_charge = @landing, landing_gst = @lgst, "
        mcommand += " freight_ratio = @ratio      "
        mcommand += "  where entry_no = @entrynumber"

        select_command = New MySqlCommand
        Dim myconnection As New MySqlConnection(get_connection_string)
        myconnection.Open()
        Try
        select_command.Connection = myconnection
        For x As Integer = 0 To GridView1.RowCount - 1
            dr = GridView1.GetDataRow(x)
            fgt = IIf(IsDBNull(dr("fgt")), 0, dr("fgt"))
            insurance = IIf(IsDBNull(dr("insur")), 0, dr("insur"))
            ' The grid's column names differ from the target columns: oth feeds drayage, oth2
            ' feeds other_charges and inland_freight feeds landing_charge.
            drayage = IIf(IsDBNull(dr("oth")), 0, dr("oth"))
            other_charges = IIf(IsDBNull(dr("oth2")), 0, dr("oth2"))
            landing = IIf(IsDBNull(dr("inland_freight")), 0, dr("inland_freight"))
            inland_gst = IIf(IsDBNull(dr("inland_gst")), 0, dr("inland_gst"))
            ratio = IIf(IsDBNull(dr("ratio")), 0, dr("ratio"))
            select_command.CommandText = mcommand
            ' Parameters are cleared on each pass because one command object serves every row;
            ' without the clear, the names would be added again on each loop.
            select_command.Parameters.Clear()
            select_command.Parameters.Add("@entrynumber", MySqlDbType.Int64, 20).Value = dr("entry_no")
            select_command.Parameters.Add("@freight", MySqlDbType.Double, 18, 2).Value = fgt
            select_command.Parameters.Add("@insur", MySqlDbType.Double, 18, 2).Value = insurance
            select_command.Parameters.Add("@drayage", MySqlDbType.Double, 18, 2).Value = drayage
            select_command.Parameters.Add("@other", MySqlDbType.Double, 18, 2).Value = other_charges
            select_command.Parameters.Add("@landing", MySqlDbType.Double, 18, 2).Value = landing
            select_command.Parameters.Add("@lgst", MySqlDbType.Double, 18, 2).Value = inland_gst
            ' Ratio is declared with scale 5, where the money amounts use 2.
            select_command.Parameters.Add("@ratio", MySqlDbType.Double, 18, 5).Value = ratio
            ' Each row runs as its own statement with no transaction, so an exception partway
            ' through leaves earlier rows already updated. An entry_no with no matching header row
            ' updates nothing and raises no error.
            select_command.ExecuteNonQuery()
        Next
        Finally
            myconnection.Close()
        End Try
    End Sub

    Private Sub btnentrydates_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnentrydates.Click
        ' DISPLAY only loads and shows the joined rows and writes nothing to the database.
        TextMode.Text = "ENTRY-DATES"
        date_mode("DISPLAY")
    End Sub
    Private Sub date_mode(ByVal current_mode As String)
        Dim mentry_no As Integer
        Dim date_created, date_submitted, date_assessed As Date
        Dim arrival_date As Date
        Dim payment_date, delivery_date As Date

        Dim mcommand As String
        mcommand = ""
        mcommand = "SELECT l.entry_no, l.date_created, e.approval_date, ifnull(e.payment_date, approval_date) as payment_date, "
        mcommand += " ifnull(e.delivery_date, approval_date) as delivery_date, ifnull(d.date_submitted, approval_date) as date_submitted, d.date_in"
        ' Comma joins act as inner joins, so only entries present in log_ent, entries and datafile
        ' all at once are listed or updated. Missing payment, delivery and submission dates fall
        ' back to the approval date; date_in does so only in the upload below.
        mcommand += " from log_ent l, entries e, datafile d where l.entry_no = e.entry_no and l.entry_no = d.entry_no;"
        ' The import and clear buttons are enabled only when at least one row came back; nothing
        ' here disables them when the result is empty.
        If current_mode = "DISPLAY" Then
            GridControl1.DataSource = select_records(mcommand, myconnection).Tables(0)
            If GridView1.RowCount > 0 Then
                btnImportTable.Enabled = True
                btnclear.Enabled = True
                labelrecords.Text = "Records Found:" + GridView1.RowCount.ToString
            End If
        End If
        If current_mode = "UPLOAD" Then
            mentry_no = 0
            Dim update_connection As New MySqlConnection(get_connection_string)
            update_connection.Open()
            Try
            ' Rows come from a fresh run of the query, not from the grid, so edits or filters made
            ' in the grid do not affect the upload. Reads go through myconnection, while the
            ' updates use the second connection opened above.
            For Each dr As DataRow In select_records(mcommand, myconnection).Tables(0).Rows
                With dr

                    mentry_no = .Item("entry_no")

                    date_created = .Item("date_created")
                    date_assessed = .Item("approval_date")
                    payment_date = .Item("payment_date")
                    delivery_date = .Item("delivery_date")
                    date_submitted = .Item("date_submitted")
                    ' date_in is the only date here without an SQL fallback, so a null date_in
                    ' makes arrival_date equal to date_assessed.
                    arrival_date = IIf(IsDBNull(.Item("date_in")), date_assessed, .Item("date_in"))
                End With
                ' The statement is rebuilt and a new command created for every row. It names the
                ' lanrevan_gcu143 schema explicitly.
                mcommand = "update lanrevan_gcu143.data_entryheader set date_created = @mdate_created, "
                mcommand += " entry_assessed = @mapproval_date, payment_date = @mpayment_date,"
                mcommand += " cargo_delivery = @mdelivery_date, actual_dropoff = @mdate_submitted,"
                mcommand += " arrival_date = @marrival_date where entry_no = @mentry_no"
                Dim myCommand As New MySqlCommand(mcommand, update_connection)
                myCommand.CommandType = CommandType.Text
                ' Dates are sent as the strings returned by convert_date_to_string, so the stored
                ' form depends on that helper.
                myCommand.Parameters.AddWithValue("@mdate_created", convert_date_to_string(date_created))
                myCommand.Parameters.AddWithValue("@mapproval_date", convert_date_to_string(date_assessed))
                myCommand.Parameters.AddWithValue("@mpayment_date", convert_date_to_string(payment_date))
                myCommand.Parameters.AddWithValue("@mdelivery_date", convert_date_to_string(delivery_date))
                myCommand.Parameters.AddWithValue("@mdate_submitted", convert_date_to_string(date_submitted))
                myCommand.Parameters.AddWithValue("@marrival_date", convert_date_to_string(arrival_date))
                myCommand.Parameters.AddWithValue("@mentry_no", mentry_no)
                myCommand.ExecuteNonQuery()
            Next
            Finally
                ' Closing in Finally releases the connection even if an update throws; rows
                ' updated before the failure stay updated.
                update_connection.Close()
            End Try
        End If
    End Sub

End Class
