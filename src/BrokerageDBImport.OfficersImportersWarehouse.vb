' Copies the rows shown in GridView1 into MySQL: officers into security_officers, importers or
' suppliers through a stored procedure, and warehouse lines through update_warehouse_contents.
' Each routine asks for a Yes/No confirmation and opens one connection from get_connection_string.
' It then walks the grid rows by index, counts what it sends, and reports that count. No
' transaction is used, so any exception closes the connection and shows the error text while rows
' written before the failure stay written.
Imports MySql.Data.MySqlClient

Partial Public Class BrokerageDBImport
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' For each grid row, looks up username in security_officers.login_name and inserts a new
    ''' officer only when no match exists, so counter counts new rows only; for example 10 grid rows
    ''' with 3 already present reports 7.
    ''' </summary>
    Private Sub import_officers()
        Dim new_row As DataRow
        Dim counter As Integer = 0
        Dim mSQL As String = ""
        Dim conn As MySqlConnection
        Dim row_id As Integer
        Dim sp1 As MySqlCommand
        Dim c As Integer

        ' Answering No returns before any connection is created.
        If MessageBox.Show("Import Officers  local table now ?", "Transaction Confirmation.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        counter = 0
        conn = New MySqlConnection(get_connection_string)
        Try
            conn.Open()

            row_id = 0

            ' row_id starts at 0 and rises with c, so both always hold the same index; a grid with
            ' RowCount 0 skips the loop and reports 0 records.
            For c = 0 To Me.GridView1.RowCount - 1
                new_row = Me.GridView1.GetDataRow(row_id)

                ' The lookup is built as text, with EscapeString applied to the username so quotes
                ' in it stay inside the literal; the insert below uses parameters instead.
                mSQL = "SELECT  login_name FROM security_officers where  login_name = '" & MySqlHelper.EscapeString(new_row("username").ToString) & "'"

                ' Only an empty result leads to an insert; an existing login is skipped without a
                ' message.
                If select_records(mSQL, conn).Tables(0).Rows.Count = 0 Then

                    mSQL = "insert into security_officers (login_name, fullname, group_code, comments,  "
                    mSQL += " created_by, date_created, closed, auditor, email_address, district_code, limit_to_district, show_all) values"
                    mSQL += " (@mlogin_name, @mfullname,  @mgroup_code, @mcomments,"
                    mSQL += " @musername, @mdate_created, @mclosed, @mauditor, @memail_address, @mdistrict_code, @mlimit_district, @mshow_all)"

                    sp1 = New MySqlCommand(mSQL, conn)
                    sp1.CommandType = CommandType.Text
                    sp1.Parameters.AddWithValue("@mlogin_name", new_row("username"))
                    ' fullname joins fname and lname with one space; VB's & treats a DBNull side
                    ' as empty text, so a missing lname leaves a trailing space.
                    sp1.Parameters.AddWithValue("@mfullname", new_row("fname") & " " & new_row("lname"))
                    sp1.Parameters.AddWithValue("@mgroup_code", new_row("group_code"))
                    sp1.Parameters.AddWithValue("@mcomments", "")
                    ' created_by is musername rather than a grid column.
                    sp1.Parameters.AddWithValue("@musername", musername)
                    ' date_created is today's date sent as yyyy-MM-dd text.
                    sp1.Parameters.AddWithValue("@mdate_created", Date.Today.ToString("yyyy-MM-dd"))
                    ' closed takes the grid's inactive value unchanged.
                    sp1.Parameters.AddWithValue("@mclosed", new_row("inactive"))
                    ' The remaining columns get fixed defaults rather than grid values.
                    sp1.Parameters.AddWithValue("@mauditor", "N")
                    sp1.Parameters.AddWithValue("@memail_address", "")
                    sp1.Parameters.AddWithValue("@mdistrict_code", "BZ")
                    sp1.Parameters.AddWithValue("@mlimit_district", "N")
                    sp1.Parameters.AddWithValue("@mshow_all", "Y")

                    ' Each insert runs at once on the open connection, so an exception here ends
                    ' the loop and skips the count message.
                    sp1.ExecuteNonQuery()
                    counter += 1

                End If

                row_id += 1
            Next

            conn.Close()
            MessageBox.Show(counter & " records have been imported into the users table.", "Security: Users Importation", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            conn.Close()
            MessageBox.Show(Err.Description, "Errors Encountered", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' mdata_type "IMPORTERS" selects cat_importers and sp_cat_importers; any other value, whatever
    ''' its spelling, selects the suppliers table and procedure.
    ''' </summary>
    Private Sub import_importers_suppliers(ByVal mdata_type As String)
        Dim new_row As DataRow
        Dim counter As Integer = 0
        Dim mSQL As String = ""
        Dim sp As String = ""
        Dim conn As MySqlConnection
        Dim row_id As Integer
        Dim d_set As DataSet

        Dim params() As String
        Dim values() As String
        Dim c As Integer

        If MessageBox.Show("Import " & mdata_type & " from local table now ?", "Transaction Confirmation.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        counter = 0
        conn = New MySqlConnection(get_connection_string)
        Try
            conn.Open()

            row_id = 0
            For c = 0 To Me.GridView1.RowCount - 1

                new_row = Me.GridView1.GetDataRow(row_id)

                If mdata_type = "IMPORTERS" Then
                    mSQL = "SELECT  * FROM cat_importers where  code = '" & MySqlHelper.EscapeString(new_row("code_number").ToString) & "'"
                    sp = "sp_cat_importers"
                Else
                    mSQL = "SELECT  * FROM cat_suppliers where  code = '" & MySqlHelper.EscapeString(new_row("code_number").ToString) & "'"
                    sp = "sp_cat_suppliers"
                End If

                If select_records(mSQL, conn).Tables(0).Rows.Count = 0 Then
                    ' params and values are parallel arrays matched by position, 21 entries each,
                    ' so an added or moved field must change both arrays at the same index.
                    params = {"moperation", "mcode", "mname", "mstreet", "mcity", "mdistrict", "mpobox", "mphone", "mfax", "memail", "mcontact", "minactive", "mcpc_dutyfree", "mcpc_dutypaid", "mtin_number", "mdefault_account", "mcellular", "mwebsite", "mperformed_by", "mticker", "mcountry_code"}
                    ' Appending "" turns a DBNull column into empty text for the String array;
                    ' cellular and website are always empty, and the operation is always ADDITION.
                    values = {"ADDITION", new_row("code_number"), new_row("name"), new_row("street") & "", new_row("city") & "", new_row("district") & "", new_row("pobox") & "", new_row("phone") & "", new_row("fax") & "", new_row("email") & "", new_row("contact") & "", new_row("inactive") & "", new_row("cpc_dutyfree") & "", new_row("cpc_dutypaid") & "", new_row("Tin_number") & "", new_row("default_account") & "", "", "", musername, "XXX", "US"}

                    ' The call receives the procedure name and both arrays but not conn, which
                    ' here serves only the existence lookup.
                    d_set = generic_dataset(CommandType.StoredProcedure, sp, params, values)

                    params = Nothing
                    values = Nothing

                    ' counter rises only for codes not found in the chosen table.
                    counter += 1

                End If

                row_id += 1
            Next

            conn.Close()
            MessageBox.Show(counter & " records have been imported into the users table.", "Security: Users Importation", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            conn.Close()
            MessageBox.Show(Err.Description, "Errors Encountered", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other two routines, this one makes no existence check: every grid row is sent as
    ''' an ADDITION, so running it twice sends every row again. mdata_type appears only in the
    ''' confirmation prompt.
    ''' </summary>
    Private Sub import_warehouse(ByVal mdata_type As String)
        Dim new_row As DataRow
        Dim counter As Integer = 0
        Dim mSQL As String = ""
        Dim sp As String = ""
        Dim conn As MySqlConnection
        Dim row_id As Integer
        Dim c As Integer

        If MessageBox.Show("Import " & mdata_type & " from local table now ?", "Transaction Confirmation.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        counter = 0
        conn = New MySqlConnection(get_connection_string)
        Try
            conn.Open()
            row_id = 0
            For c = 0 To Me.GridView1.RowCount - 1

                new_row = Me.GridView1.GetDataRow(row_id)

                With new_row
                    ' Each IIf(IsDBNull(x), default, x) replaces a null column with "" or 0.
                    ' entry_no, supp_quantity, line_no, approval_date, cust_id and multiple pass
                    ' without that guard. Arguments are positional, so their order must match
                    ' update_warehouse_contents exactly. country and approval_date are each passed
                    ' twice. The final computed argument is numcartons minus remaining, for
                    ' example 10 cartons with 4 remaining gives 6.
                    update_warehouse_contents("ADDITION", musername, .Item("entry_no"), IIf(IsDBNull(.Item("stock_no")), "", .Item("stock_no")), IIf(IsDBNull(.Item("hsnum")), "", .Item("hsnum")), IIf(IsDBNull(.Item("placeorder")), 0, .Item("placeorder")), IIf(IsDBNull(.Item("item_description")), "", .Item("item_description")), IIf(IsDBNull(.Item("numcartons")), 0, .Item("numcartons")), IIf(IsDBNull(.Item("wgt_gr")), 0, .Item("wgt_gr")), IIf(IsDBNull(.Item("wgt_net")), 0, .Item("wgt_net")), IIf(IsDBNull(.Item("cartondesc")), "", .Item("cartondesc")), IIf(IsDBNull(.Item("valuefob")), 0, .Item("valuefob")), IIf(IsDBNull(.Item("add_chg")), 0, .Item("add_chg")), 0, IIf(IsDBNull(.Item("country")), "", .Item("country")), "IM7", IIf(IsDBNull(.Item("cpc")), "", .Item("cpc")), "000", IIf(IsDBNull(.Item("supp_weight")), 0, .Item("supp_weight")), IIf(IsDBNull(.Item("supp_description")), "", .Item("supp_description")), convert_multiple(.Item("multiple")), IIf(IsDBNull(.Item("inv_group")), 0, .Item("inv_group")), IIf(IsDBNull(.Item("country")), "", .Item("country")), IIf(IsDBNull(.Item("inv_num")), "", .Item("inv_num")), IIf(IsDBNull(.Item("invoice_page")), 0, .Item("invoice_page")), IIf(IsDBNull(.Item("license_no")), "", .Item("license_no")), 0, .Item("line_no"), IIf(IsDBNull(.Item("id_rate")), 0, .Item("id_rate")), IIf(IsDBNull(.Item("st_rate")), 0, .Item("st_rate")), IIf(IsDBNull(.Item("et_rate")), 0, .Item("et_rate")), 0, "P", 0, "NON", IIf(IsDBNull(.Item("supp_weight_unit")), "", .Item("supp_weight_unit")), 0, IIf(IsDBNull(.Item("duty")), 0, .Item("duty")), IIf(IsDBNull(.Item("duty_st")), 0, .Item("duty_st")), IIf(IsDBNull(.Item("duty_et")), 0, .Item("duty_et")), IIf(IsDBNull(.Item("duty_rr")), 0, .Item("duty_rr")), IIf(IsDBNull(.Item("valuecif")), 0, .Item("valuecif")), IIf(IsDBNull(.Item("freight")), 0, .Item("freight")), 0, 0, 0, 0, "P", "N", "", "", .Item("supp_quantity"), IIf(IsDBNull(.Item("vin")), "", .Item("vin")), IIf(IsDBNull(.Item("veh_year")), "", .Item("veh_year")), IIf(IsDBNull(.Item("make")), "", .Item("make")), IIf(IsDBNull(.Item("color")), "", .Item("color")), IIf(IsDBNull(.Item("mileage")), "", .Item("mileage")), IIf(IsDBNull(.Item("gvw")), 0, .Item("gvw")), IIf(IsDBNull(.Item("eng_cap")), "", .Item("eng_cap")), IIf(IsDBNull(.Item("veh_class")), "", .Item("veh_class")), IIf(IsDBNull(.Item("pass_cap")), 0, .Item("pass_cap")), IIf(IsDBNull(.Item("license")), "", .Item("license")), IIf(IsDBNull(.Item("bill_sale")), "", .Item("bill_sale")), IIf(IsDBNull(.Item("price")), 0, .Item("price")), 0, IIf(IsDBNull(.Item("vtyp")), "", .Item("vtyp")), IIf(IsDBNull(.Item("eng_size")), "", .Item("eng_size")), .Item("approval_date"), 0, 0, IIf(IsDBNull(.Item("alternate_group")), 0, .Item("alternate_group")), 0, 0, 0, 0, .Item("cust_id"), .Item("approval_date"), IIf(IsDBNull(.Item("warehouse_code")), "", .Item("warehouse_code")), 0, .Item("numcartons") - .Item("remaining"), "", 0)

                End With

                ' counter counts every row sent, since no row is skipped.
                counter += 1
                If counter = 7230 Then MessageBox.Show(" ", "wait right here")
                row_id += 1
            Next

            conn.Close()
            ' The reported count equals the number of grid rows processed when no exception
            ' occurs.
            MessageBox.Show(counter & " records have been imported into the Warehouse table.", "Security: Users Importation", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ' The connection is closed on failure too, so an error partway through does not leave
            ' it open.
            conn.Close()
            MessageBox.Show(Err.Description, "Errors Encountered", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

End Class
