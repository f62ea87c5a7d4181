''' <summary>
''' Wraps MySQL access for the application by running stored procedures or SQL text with named
''' parameters that FillParameters binds as strings. Every database call runs on a connection built
''' from get_connection_string or get_remote_connection_string and closed or disposed when the call
''' ends, except generic_transaction_dataset, whose connection the caller supplies and owns. The
''' domain methods pack their arguments into parallel name and value arrays and pass them to
''' generic_dataset, generic_selecter or generic_updater. calculate_line_duties chains two of these:
''' it reads a line's tax rows, computes exempted duties in memory, then writes one row back for
''' each qualifying tax.
''' </summary>
Public Class DataAccessLayer
    ' Command types that generic_dataset and its kin cast to CommandType: a procedure name, or SQL text.
    Public Const InsertUpdate As Integer = CommandType.StoredProcedure
    Public Const [ReadOnly] As Integer = CommandType.Text
    ''' <summary>
    ''' Holds one tax line of an entry row. calculate_line_duties fills an array of these from
    ''' sp_entry_line_taxes rows, indexed by each row's duty_type, and derives mcalculated_tax from
    ''' mfull_duties and mexemption_rate.
    ''' </summary>
    Public Structure tax_structure
        Dim mrecord_number As Long
        Dim mtariff_number As String
        Dim mregime_code As String
        Dim mcpc_code As String
        Dim mprocedure_code As String
        Dim mtax_rate As Decimal
        Dim mduty_type As Integer
        Dim msuppl_weight As Decimal
        Dim msuppl_quantity As Decimal
        Dim mrpt_unit As String
        Dim mexemption_rate, mcif_value As Decimal
        Dim mfreight As Decimal
        Dim magreement, mcalculation_mode As String
        Dim mcalculated_tax As Decimal
        Dim mrrd_mode As String
        Dim mfull_duties As Decimal
        Dim mrrd_units As Decimal
        Dim mentry_code As String
    End Structure
    ''' <summary>
    ''' Runs sp_entry_controls and returns each result set it produces as a table of the DataSet, in
    ''' order. The connection is opened before the Try, so a failing Open propagates with nothing to
    ''' close; once it is open, Finally closes it even if Fill throws, and that exception still
    ''' reaches the caller.
    ''' </summary>
    Public Shared Function load_control_files() As DataSet
        Dim mconnection As New MySql.Data.MySqlClient.MySqlConnection(get_connection_string)
        Dim dataAdapter As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim msearch_string As String

        msearch_string = "sp_entry_controls"
        load_control_files = New DataSet
        mconnection.Open()
        Try
        dataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(msearch_string, mconnection)
        dataAdapter.SelectCommand.CommandType = CommandType.StoredProcedure
        dataAdapter.Fill(load_control_files)
        Finally
            mconnection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Fills a table from SQL text, the adapter's default command type, with optional parameters;
    ''' Fill opens and closes the connection itself. Any error is caught, Err.Description is passed
    ''' to alreno_email, and the table is returned empty or as far as it got, so the caller sees no
    ''' exception.
    ''' </summary>
    Public Shared Function GetDataTable(ByVal sql As String, ByVal parameterNames As String() _
                                           , ByVal parameterVals As String()) As DataTable

        Using connection As New MySql.Data.MySqlClient.MySqlConnection(get_connection_string)
            Using adapter As New MySql.Data.MySqlClient.MySqlDataAdapter(sql, connection)
                Dim dt As New DataTable()
                Try
                    FillParameters(adapter.SelectCommand, parameterNames, parameterVals)
                    adapter.Fill(dt)
                    Return dt
                Catch
                    alreno_email("app.errors@mailhost.example", "App Errors", Err.Description, "")
                    Return dt
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Binds by position, so name i gets value i, and every value goes in as a String. Nothing for
    ''' parameterNames adds no parameters; otherwise parameterVals needs at least as many entries as
    ''' parameterNames, and any extra values are ignored.
    ''' </summary>
    Private Shared Sub FillParameters(ByVal command As MySql.Data.MySqlClient.MySqlCommand _
                                          , ByVal parameterNames As String(), ByVal parameterVals As String())
        If parameterNames IsNot Nothing Then
            For i As Integer = 0 To parameterNames.Length - 1
                command.Parameters.AddWithValue(parameterNames(i), parameterVals(i))
            Next
        End If
    End Sub


    ''' <summary>
    ''' Executes a command that returns no rows; mcommand_type is one of the InsertUpdate or
    ''' ReadOnly values and is converted to CommandType here. Errors propagate to the caller, while
    ''' the Using blocks still dispose the command and the connection.
    ''' </summary>
    Public Shared Sub generic_updater(ByVal mcommand_type As Integer, ByVal sql As String, _
                                          ByVal parameterNames As String(), ByVal parameterVals As String())
        Using connection As New MySql.Data.MySqlClient.MySqlConnection(get_connection_string)
            Using command As New MySql.Data.MySqlClient.MySqlCommand(sql, connection)
                command.CommandType = mcommand_type

                FillParameters(command, parameterNames, parameterVals)
                connection.Open()
                command.ExecuteNonQuery()
                connection.Close()

            End Using
        End Using

    End Sub
    ''' <summary>
    ''' Same shape as generic_dataset but returns a single DataTable; when the command yields
    ''' several result sets, Fill loads only the first into this table.
    ''' </summary>
    Public Shared Function generic_selecter(ByVal mcommand_type As Integer, ByVal sql As String, _
                                          ByVal parameterNames As String(), ByVal parameterVals As String()) As DataTable

        Using connection As New MySql.Data.MySqlClient.MySqlConnection(get_connection_string)
            Using adapter As New MySql.Data.MySqlClient.MySqlDataAdapter(sql, connection)
                adapter.SelectCommand.CommandType = mcommand_type
                Dim tbl As DataTable = New DataTable
                FillParameters(adapter.SelectCommand, parameterNames, parameterVals)

                connection.Open()
                adapter.Fill(tbl)
                connection.Close()
                Return tbl

            End Using
        End Using

    End Function
    ''' <summary>
    ''' Returns all result sets of the command as tables of one DataSet. The domain methods below
    ''' route through it, including update_cif_value, which ignores what comes back.
    ''' </summary>
    Public Shared Function generic_dataset(ByVal mcommand_type As Integer, ByVal sql As String, _
                                          ByVal parameterNames As String(), ByVal parameterVals As String()) As DataSet

        Using connection As New MySql.Data.MySqlClient.MySqlConnection(get_connection_string)
            Using adapter As New MySql.Data.MySqlClient.MySqlDataAdapter(sql, connection)
                adapter.SelectCommand.CommandType = mcommand_type
                Dim tbl As DataSet = New DataSet
                FillParameters(adapter.SelectCommand, parameterNames, parameterVals)

                connection.Open()
                adapter.Fill(tbl)
                connection.Close()
                Return tbl
            End Using
        End Using

    End Function
    ''' <summary>
    ''' Identical to generic_dataset except that it connects through get_remote_connection_string,
    ''' so the same command runs against whatever server that string names.
    ''' </summary>
    Public Shared Function remote_dataset(ByVal mcommand_type As Integer, ByVal sql As String, _
                                          ByVal parameterNames As String(), ByVal parameterVals As String()) As DataSet

        Using connection As New MySql.Data.MySqlClient.MySqlConnection(get_remote_connection_string)
            Using adapter As New MySql.Data.MySqlClient.MySqlDataAdapter(sql, connection)
                adapter.SelectCommand.CommandType = mcommand_type
                Dim tbl As DataSet = New DataSet
                FillParameters(adapter.SelectCommand, parameterNames, parameterVals)

                connection.Open()
                adapter.Fill(tbl)
                connection.Close()
                Return tbl
            End Using
        End Using

    End Function
    Public Shared Function stock_search(ByVal msearch_string As String, ByVal mstock As Boolean, ByVal mstock_number As String,
                                       ByVal mitem_name_selected As Boolean, ByVal mitem_name As String,
                                       ByVal mdepartment_selected As Boolean, ByVal mdepartment As String,
                                       ByVal mwarehouse_selected As Boolean, ByVal mwarehouse As String) As DataTable
        Dim mconnection As New MySql.Data.MySqlClient.MySqlConnection(get_connection_string)
        Dim dataAdapter As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim mdataset As New DataSet

        mconnection.Open()
        Try
        dataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(msearch_string, mconnection)
        dataAdapter.SelectCommand.CommandType = CommandType.Text
        If mstock = True Then
            dataAdapter.SelectCommand.Parameters.AddWithValue("@mstock_number", mstock_number)
        End If
        If mitem_name_selected = True Then
            dataAdapter.SelectCommand.Parameters.AddWithValue("@mitem_name", mitem_name)
        End If
        If mdepartment_selected = True Then
            dataAdapter.SelectCommand.Parameters.AddWithValue("@mdepartment_code", mdepartment)
        End If
        If mwarehouse_selected = True Then
            dataAdapter.SelectCommand.Parameters.AddWithValue("@mwarehouse_code", mwarehouse)
        End If

        dataAdapter.Fill(mdataset)
        Finally
            mconnection.Close()
        End Try

        ' Only the first table is returned; a statement that produces no result set leaves Tables
        ' empty, and Tables(0) then throws.
        stock_search = mdataset.Tables(0)
    End Function
    ''' <summary>
    ''' Packs the ten arguments into string arrays in the same order as the names, converting each
    ''' numeric argument to its string form, and returns whatever sp_temp_order_details selects for
    ''' the given operation.
    ''' </summary>
    Public Shared Function maintain_temp_orders_details(ByVal moperation As String, ByVal mstock_no As String, _
                                                        ByVal mdescription As String, ByVal mquantity As Decimal, _
                                                        ByVal muom As String, ByVal munit_price As Decimal, _
                                                        ByVal mcreated_by As String, ByVal morder_no As Integer, _
                                                        ByVal mexisting As String, ByVal mtariff_number As String) As DataSet
        Dim parameterNames As String() = {"moperation", "mstock_no", "mdescription", "mquantity", "muom", "munit_price", "mcreated_by", _
                                "morder_no", "mexisting", "mtariff_number"}
        Dim parameterValues As String() = {moperation, mstock_no, mdescription, mquantity, muom, munit_price, _
                                            mcreated_by, morder_no, mexisting, mtariff_number}
        maintain_temp_orders_details = generic_dataset(CommandType.StoredProcedure, "sp_temp_order_details", parameterNames, parameterValues)
        parameterNames = Nothing
        parameterValues = Nothing
    End Function
    ''' <summary>
    ''' Hands the five cost ratios, the entry number and the document type to sp_update_cif_value.
    ''' The DataSet that comes back is not read, so the call matters only for what the procedure
    ''' changes.
    ''' </summary>
    Public Shared Sub update_cif_value(ByVal mbz_ratio As Decimal, ByVal mfreight_ratio As Decimal, ByVal minsurance_ratio As Decimal, _
                                       ByVal mdrayage_ratio As Decimal, ByVal mother_ratio As Decimal, ByVal mentry_number As Long, _
                                       ByVal mdocument_type As String)


        Dim parameterNames As String() = {"mbz_ratio", "mfreight_ratio", "minsurance_ratio", "mdrayage_ratio",
                                          "mother_ratio", "mentry_number", "mdocument_type"}
        Dim parameterValues As String() = {mbz_ratio, mfreight_ratio, minsurance_ratio, mdrayage_ratio, mother_ratio, mentry_number, _
                                           mdocument_type}

        Dim mresult As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_update_cif_value", parameterNames, parameterValues)
        parameterNames = Nothing
        parameterValues = Nothing

    End Sub
    ''' <summary>
    ''' Recomputes the exempted duties of one entry line. Each row from sp_entry_line_taxes is
    ''' stored at tax_array(duty_type), so duty_type must lie between 0 and the row count minus one,
    ''' and two rows with the same duty_type leave only the later one.
    ''' </summary>
    Public Shared Sub calculate_line_duties(ByVal mentry_number As Long, ByVal mrecord_number As Long, ByVal mdocument_type As String)
        Dim mduty_detail As DataTable
        Dim total_taxes, mcif_value As Decimal
        Dim tax_array() As tax_structure
        Dim qq, itemscount As Integer
        Dim parameterNames As String() = {"mentry_number", "mrecord_number", "mdocument_type"}
        Dim parameterValues As String()

        parameterValues = {mentry_number, mrecord_number, mdocument_type}
        mduty_detail = generic_selecter(CommandType.StoredProcedure, "sp_entry_line_taxes", parameterNames, parameterValues)

        ' The array is sized to the row count; for zero rows this is ReDim to -1, an empty array,
        ' and the If below skips all the work.
        ReDim tax_array(mduty_detail.Rows.Count - 1)
        total_taxes = 0
        mcif_value = 0
        ' itemscount bounds the write-back loop, while the computation below is fixed at indexes 0
        ' to 4.
        itemscount = mduty_detail.Rows.Count
        If mduty_detail.Rows.Count > 0 Then
            For Each dr As Object In mduty_detail.Rows
                'populate tax structure with database values
                tax_array(dr("duty_type")).magreement = dr("natl_status")
                ' Appending "" turns a DBNull text column into an empty string. The numeric
                ' columns get no such guard except rrd_units further down, so a NULL in any of the
                ' others throws on conversion.
                tax_array(dr("duty_type")).mcalculation_mode = dr("calculation_mode") & ""
                tax_array(dr("duty_type")).mcif_value = dr("cif_value")
                tax_array(dr("duty_type")).mcpc_code = dr("cpc_code") & ""
                tax_array(dr("duty_type")).mduty_type = dr("duty_type")
                tax_array(dr("duty_type")).mexemption_rate = dr("id_rate_exemption")
                tax_array(dr("duty_type")).mfreight = dr("freight")
                tax_array(dr("duty_type")).mprocedure_code = dr("procedure_code") & ""
                tax_array(dr("duty_type")).mrecord_number = dr("record_number")
                tax_array(dr("duty_type")).mregime_code = dr("regime_code") & ""
                tax_array(dr("duty_type")).mrpt_unit = dr("rpt_unit") & ""
                tax_array(dr("duty_type")).msuppl_quantity = dr("suppl_qty")
                tax_array(dr("duty_type")).mtariff_number = dr("tariff_no") & ""
                tax_array(dr("duty_type")).mtax_rate = dr("tax_rate")
                tax_array(dr("duty_type")).mcalculated_tax = 0
                tax_array(dr("duty_type")).mrrd_mode = dr("rrd_mode") & ""
                tax_array(dr("duty_type")).mfull_duties = dr("full_taxes")
                tax_array(dr("duty_type")).mrrd_units = If(IsDBNull(dr("rrd_units")), 0D, dr("rrd_units"))
                tax_array(dr("duty_type")).mentry_code = dr("entry_code") & ""
            Next
            ' Net duty is the full duty less the exemption percentage, rounded to two places: full
            ' duties 200 with exemption 25 gives 200 - 200 * 0.25 = 150.00. Math.Round on Decimal
            ' rounds halves to even, so 10.125 becomes 10.12. These five lines run whenever any
            ' row exists, so rows for duty types 0 to 4 must all be present.
            tax_array(0).mcalculated_tax = Math.Round((tax_array(0).mfull_duties - (tax_array(0).mfull_duties * (tax_array(0).mexemption_rate / 100))), 2)
            tax_array(1).mcalculated_tax = Math.Round((tax_array(1).mfull_duties - (tax_array(1).mfull_duties * (tax_array(1).mexemption_rate / 100))), 2)
            tax_array(2).mcalculated_tax = Math.Round((tax_array(2).mfull_duties - (tax_array(2).mfull_duties * (tax_array(2).mexemption_rate / 100))), 2)
            tax_array(3).mcalculated_tax = Math.Round((tax_array(3).mfull_duties - (tax_array(3).mfull_duties * (tax_array(3).mexemption_rate / 100))), 2)
            tax_array(4).mcalculated_tax = Math.Round((tax_array(4).mfull_duties - (tax_array(4).mfull_duties * (tax_array(4).mexemption_rate / 100))), 2)
            ' Only taxes with both a positive exemption and a positive rate are written back. The
            ' index qq goes out as the tax code, mrrd_units as the calculation unit, and the
            ' unexempted amount as moriginal_taxes. Each write is a separate generic_updater call
            ' on its own connection, so a failure part way leaves the earlier rows written.
            For qq = 0 To itemscount - 1
                If tax_array(qq).mexemption_rate > 0 And tax_array(qq).mtax_rate > 0 Then
                    Dim parameterNames2 As String() = {"mentry_no", "mline_no", "mtax_code", "mtax_percentage", "mexemption_rate", _
                                                       "mcalculation_mode", "mcalculation_unit", "mtaxes", "mdocument_type", _
                                                       "moriginal_taxes", "mentry_code"}
                    Dim parameterVals2 As String() = {mentry_number, tax_array(qq).mrecord_number, qq, tax_array(qq).mtax_rate, tax_array(qq).mexemption_rate, _
                                            tax_array(qq).mcalculation_mode, tax_array(qq).mrrd_units, tax_array(qq).mcalculated_tax, mdocument_type, tax_array(qq).mfull_duties, tax_array(qq).mentry_code}

                    generic_updater(CommandType.StoredProcedure, "sp_data_entry_duties", parameterNames2, parameterVals2)
                    parameterNames2 = Nothing
                    parameterVals2 = Nothing

                End If
            Next

        End If
        parameterNames = Nothing
        parameterValues = Nothing
    End Sub
    ''' <summary>
    ''' Asks sp_data_purchase_order_items for its SUMMARIZE operation on one order and returns the
    ''' result sets unchanged; the user name comes from main.musername.
    ''' </summary>
    Public Shared Function get_total_purchase_order(ByVal mpurchase_order As Integer) As DataSet
        Dim total_taxes As Decimal
        Dim parameterNames As String() = {"moperation", "morder_number", "mstock_no", "mquantity", "mprice", "musername", "mimport_duty", _
                                          "mgst", "mrrd", "met", "mreceived", "mtariff_no", "mrowid", "mbonded", "mexcise", "mpackage_code", "magreement_code", _
                                          "mgross_weight", "mnet_weight", "mline_no"}
        Dim parameterValues As String()
        total_taxes = 0

        ' The 20 values line up with the 20 names above. Apart from the operation, the order
        ' number and the user name, they are placeholders the procedure signature requires.
        parameterValues = {"SUMMARIZE", mpurchase_order, "", 0, 0, main.musername, 0, 0, 0, 0, 0, "", 0, "N", 0, "", "", 0, 0, 0}
        get_total_purchase_order = generic_dataset(CommandType.StoredProcedure, "sp_data_purchase_order_items", parameterNames, parameterValues)
        parameterNames = Nothing
        parameterValues = Nothing

    End Function
    Public Shared Function get_purchase_orders_view(ByVal mpurchase_order As Integer) As DataSet
        Dim total_taxes As Decimal
        Dim parameterNames As String() = {"morder_number"}
        Dim parameterValues As String()
        total_taxes = 0

        parameterValues = {mpurchase_order}

        ' The order number is bound as a parameter of the SQL text rather than joined into the
        ' query string.
        get_purchase_orders_view = generic_dataset(CommandType.Text, "select * from view_purchase_orders where order_number = @morder_number", parameterNames, parameterValues)
        parameterNames = Nothing
        parameterValues = Nothing

    End Function
    ''' <summary>
    ''' Builds the string one character at a time: each character of mselling_price is read as a
    ''' digit and selects the character at that index in mbase_string. With base "QRSTUVWXYZ" and
    ''' price "305" the result is "TQV". A character that is not a digit, such as a decimal point,
    ''' fails the implicit conversion to Integer, and a digit at or past the base string's length is
    ''' out of range for Substring.
    ''' </summary>
    Public Shared Function build_hidden_price(ByVal mbase_string As String, ByVal mselling_price As String) As String
        Dim integer_marker As Integer
        build_hidden_price = ""
        integer_marker = 0

        Dim instr As Char
        For Each instr In mselling_price
            build_hidden_price = build_hidden_price & mbase_string.Substring(mselling_price.Substring(integer_marker, 1), 1)
            integer_marker = integer_marker + 1
        Next
    End Function
    ''' <summary>
    ''' Passes 37 entry-header fields to sp_data_entry_bodies and returns its result sets. The names
    ''' follow the procedure's parameters rather than the VB ones (msupplier_name goes as msupplier,
    ''' mmarks1 as mmarks_numbers1, mentry_number as mentry_no). Both arrays must keep the same
    ''' order, since FillParameters pairs them by position.
    ''' </summary>
    Public Shared Function maintain_entry_header(ByVal moperation As String, ByVal msupplier_code As String, ByVal msupplier_name As String, ByVal msupplier_address As String, _
                                                ByVal msupplier_city As String, ByVal mconsignee As String, ByVal mconsignee_address As String, ByVal mconsignee_city As String, _
                                                ByVal mpayment_code As String, ByVal mmarks1 As String, ByVal mmarks2 As String, ByVal mentry_number As Integer, _
                                                ByVal mregime_code As String, ByVal mpage_count As Integer, ByVal mitems_count As Integer, _
                                                ByVal mtop_message As String, ByVal mcomments As String, ByVal mentry_code As Integer, ByVal mpackage_count As Integer, _
                                                ByVal mcustoms_office As String, ByVal mcurrency_code As String, ByVal mexchange_rate As Decimal, ByVal mdocument_type As String, _
                                                ByVal mdocument_number As String, ByVal mcountry_code As String, ByVal mcontainer_number As String, _
                                                ByVal mtransport_vessel As String, ByVal mdeclarant_code As String, ByVal mmanifest_reference As String, _
                                                ByVal marrival_date As Date, ByVal mdue_date As Date, ByVal massessment_number As String, ByVal massessment_date As Date, _
                                                ByVal mdate_paid As Date, ByVal mdate_delivered As Date, ByVal massessment_status As String, ByVal mentrystatus As String) As DataSet
        Dim parameterNames As String() = {"moperation", "msupplier_code", "msupplier", "msupplier_address",
                                          "msupplier_city", "mconsignee", "mconsignee_address", "mconsignee_city", "mpayment_code", "mmarks_numbers1", "mmarks_numbers2", "mentry_no",
                                          "mregime_code", "mpage_count", "mitems_count", "mtop_message", "mcomments", "mentry_code", "mpackage_count", "mcustoms_office", "mcurrency_code",
                                          "mexchange_rate", "mdocument_type", "mdocument_number", "mcountry_code", "mcontainer_number", "mtransport_vessel", "mdeclarant_code",
                                          "mmanifest_reference", "marrival_date", "mdue_date", "massessment_number", "massessment_date", "mdate_paid", "mdate_delivered",
                                          "massessment_status", "mentrystatus"}
        ' The five dates pass through convert_date_to_string before binding, so the procedure
        ' receives them in whatever text form that function returns.
        Dim parameterValues As String() = {moperation, msupplier_code, msupplier_name, msupplier_address,
                                           msupplier_city, mconsignee, mconsignee_address, mconsignee_city, mpayment_code, mmarks1, mmarks2, mentry_number, mregime_code,
            mpage_count, mitems_count, mtop_message, mcomments, mentry_code, mpackage_count, mcustoms_office, mcurrency_code, mexchange_rate, mdocument_type,
                                           mdocument_number, mcountry_code,
                                           mcontainer_number, mtransport_vessel, mdeclarant_code,
                                          mmanifest_reference, convert_date_to_string(marrival_date), convert_date_to_string(mdue_date), massessment_number,
                                          convert_date_to_string(massessment_date), convert_date_to_string(mdate_paid), convert_date_to_string(mdate_delivered),
                                          massessment_status, mentrystatus}
        maintain_entry_header = generic_dataset(CommandType.StoredProcedure, "sp_data_entry_bodies", parameterNames, parameterValues)
        parameterNames = Nothing
        parameterValues = Nothing
    End Function

    ''' <summary>
    ''' Calls sp_vessel_rotation through the remote connection. Every exception is caught and the
    ''' DataSet is returned as it stands, empty if Open failed, so an error looks the same to the
    ''' caller as a result with no rows.
    ''' </summary>
    Public Shared Function download_rotation_numbers(ByVal moperation As String) As DataSet
        Dim ds As New DataSet
        Try
            Using connection As New MySql.Data.MySqlClient.MySqlConnection(get_remote_connection_string)
                Using adapter As New MySql.Data.MySqlClient.MySqlDataAdapter("sp_vessel_rotation", connection)
                    Dim parameterNames As String() = New String() {"moperation"}
                    Dim parameterValues As String() = New String() {moperation}

                    adapter.SelectCommand.CommandType = CommandType.StoredProcedure
                    FillParameters(adapter.SelectCommand, parameterNames, parameterValues)
                    connection.Open()

                    adapter.Fill(ds)
                    connection.Close()
                    Return ds
                End Using
            End Using
        Catch
            Return ds
        End Try

    End Function
    ''' <summary>
    ''' Runs a command on a connection the caller owns, and never opens or closes it directly. Fill
    ''' opens a closed connection and closes it again afterwards, while a connection the caller has
    ''' already opened stays open, so several calls can share it.
    ''' </summary>
    Public Shared Function generic_transaction_dataset(ByVal mcommand_type As Integer, ByVal sql As String, _
                                         ByVal parameterNames As String(), ByVal parameterVals As String(), ByVal mconnection As MySql.Data.MySqlClient.MySqlConnection) _
                                         As DataSet


        Using adapter As New MySql.Data.MySqlClient.MySqlDataAdapter(sql, mconnection)
            adapter.SelectCommand.CommandType = mcommand_type
            Dim tbl As DataSet = New DataSet
            FillParameters(adapter.SelectCommand, parameterNames, parameterVals)
            adapter.Fill(tbl)
            Return tbl
        End Using

    End Function
End Class
''' <summary>
''' Its one member equals CommandType.StoredProcedure, so SQLTYPES.GENERAL converts to the same
''' Integer as InsertUpdate when passed as mcommand_type.
''' </summary>
Public Enum SQLTYPES
    GENERAL = CommandType.StoredProcedure
End Enum
''' <summary>
''' DatabaseName.Entries carries the CommandType.StoredProcedure value as well, and it widens to the
''' Integer that the command helpers accept.
''' </summary>
Public Class MyEnums
    Public Enum DatabaseName
        Entries = CommandType.StoredProcedure
    End Enum
End Class
