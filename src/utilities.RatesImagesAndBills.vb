' Database helpers for customs entries: a tax-rate refresh loop, thin stored-procedure wrappers,
' image readers, Excel export of a grid and transactional bill creation. Most wrappers build two
' parallel arrays, one of parameter names and one of values, and pass them to generic_dataset,
' which pairs them by position. refresh_tax_rates chains three of these calls per item: load the
' entry's lines, look each stock number up in the tariff book, then write the found rates back.
' sp_issue_data_bills opens one connection and transaction and calls create_invoice once for the
' bill header and once per line on that same connection, so the header number returned by the
' first call keys every later line.
Imports MySql.Data.MySqlClient

Partial Module utilities


    ''' <summary>
    ''' Re-applies current tariff-book rates to every item line of one entry. Each line is matched
    ''' to a classification by its national status and stock number, and the matched rates are
    ''' written back for that line's record number.
    ''' </summary>
    Public Sub refresh_tax_rates(ByVal mentrynumber As Integer, ByVal mshow_confirmation As Boolean)
        Dim mstocknumber As String = ""
        Dim mnatlstatus As String = ""
        Dim mrecid As Integer = 0
        ' The SELECTION call returns the entry's item lines. Each row must carry natl_status,
        ' stock_no and record_number, read below.
        Dim mstocklst As DataSet = sp_data_entry_items_loader("SELECTION", mentrynumber, 0, "", 0, "")
        For Each mrow As DataRow In mstocklst.Tables(0).Rows
            mnatlstatus = mrow.Item("natl_status")
            mstocknumber = mrow.Item("stock_no")
            mrecid = mrow.Item("record_number")
            ' The lookup is keyed only by national status and stock number. The other filter
            ' arguments are passed empty.
            Dim mclassification As DataTable = sp_cat_tariff_book("STOCK_NUMBER", mnatlstatus, "", "", "", "", "", "", "", "", "", mstocknumber, "").Tables(0)
            ' Lines with no tariff match are skipped silently and keep whatever rates they already
            ' hold.
            If mclassification.Rows.Count > 0 Then
                ' If several classifications match, only the first row returned is used.
                Dim mrow_classification As DataRow = mclassification.Rows(0)
                Dim mtariff_no As String = "", mdescription As String = "", msupplementary1 As String = "", msupplementary2 As String = ""
                Dim mrpt_unit As String = "", mid_rate As Decimal = 0, mcalculation_mode As String = "", mgst_rate As Decimal = 0
                Dim met_rate As Decimal = 0, mexcise_rate As Decimal = 0, mex_rate As Decimal = 0, mexcise_divisor As Integer = 0, mexcise_symbol As String = ""
                Dim mexciserate_id As Integer = 0, mrrdrate_id As Integer = 0, mrrd_base As String = "", mrrd_units As Decimal = 0, mrrd_rate As Decimal = 0

                mtariff_no = mrow_classification.Item("tariff_no").ToString
                mdescription = mrow_classification.Item("description").ToString
                msupplementary1 = mrow_classification.Item("supplementary1").ToString
                msupplementary2 = mrow_classification.Item("supplementary2").ToString

                mrpt_unit = mrow_classification.Item("rpt_unit").ToString
                ' Numeric columns go through ToString and then CDec or CInt, so the text is parsed
                ' with the current culture's number format.
                mid_rate = CDec(mrow_classification.Item("id_rate").ToString)
                mcalculation_mode = mrow_classification.Item("calculation_mode").ToString
                mgst_rate = CDec(mrow_classification.Item("gst_rate").ToString)
                met_rate = CDec(mrow_classification.Item("et_rate").ToString)
                mexcise_rate = CDec(mrow_classification.Item("excise_rate").ToString)
                mex_rate = CDec(mrow_classification.Item("ex_rate").ToString)
                mexcise_divisor = CInt(mrow_classification.Item("excise_divisor").ToString)
                mexcise_symbol = mrow_classification.Item("excise_symbol").ToString
                mexciserate_id = CInt(mrow_classification.Item("exciserate_id").ToString)
                mrrdrate_id = CInt(mrow_classification.Item("rrdrate_id").ToString)
                mrrd_base = mrow_classification.Item("rrd_base").ToString
                mrrd_units = CDec(mrow_classification.Item("rrd_units").ToString)
                mrrd_rate = CDec(mrow_classification.Item("rrd_rate").ToString)

                ' Element i of argvlr is sent under the name at position i of argfldr. A new field
                ' must be inserted at the same index in both arrays, or every later value shifts
                ' onto the wrong parameter.
                Dim argfldr() As String = {"mrpt_unit", "mid_rate", "mcalculation_mode", "mgst_rate", "met_rate", "mexcise_divisor", "mexcise_symbol", "mrrdrate_id", _
                                           "mrrd_base", "mrrd_units", "mrrd_rate", "mexcise_rate", "mrecord_number", "mexciserate_id"}
                ' The numeric values become strings when placed in this String array. mrecid is
                ' sent as mrecord_number and identifies the item row the procedure updates.
                Dim argvlr() As String = {mrpt_unit, mid_rate, mcalculation_mode, mgst_rate, met_rate, mexcise_divisor, mexcise_symbol, mrrdrate_id, _
                                          mrrd_base, mrrd_units, mrrd_rate, mex_rate, mrecid, mexciserate_id}

                ' One procedure call is made per matched line, so an entry with 40 matched lines
                ' makes 40 round trips after the load.
                Dim msource As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_refresh_tax_rates", argfldr, argvlr)

            End If
        Next

        ' The confirmation box appears only when the caller asks for it. This lets the refresh run
        ' silently inside another process.
        If mshow_confirmation Then MessageBox.Show("Process Completed.  Tax Rates have been verified/updated.", "Tax Rates Verifier", _
            MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
    ''' <summary>
    ''' Sends one downloaded stock line to sp_vallario_download and returns the procedure's result.
    ''' </summary>
    Public Function write_vallario_record(ByVal moperation As String, ByVal mrec_id As String, ByVal mstore As String, _
                              ByVal mstock_no As String, ByVal mbull As String, ByVal minv_num As String, _
                              ByVal mroute As String, ByVal mdept As String, ByVal mgroup_id As String, _
                              ByVal mdefin As String, ByVal mstrat As String, ByVal mdescrip As String, _
                              ByVal morder_no As String, ByVal mven As String, ByVal mord_qty As Decimal, ByVal mqty_in As Decimal, _
                              ByVal mpacked As String, ByVal mpage_no As String, ByVal mchk As Decimal, _
                              ByVal mordered As Integer, ByVal mshipped As Integer, ByVal mbo As Integer, ByVal mh_chg As Integer, _
                              ByVal munit_pri As Decimal, ByVal munit_d As Decimal, ByVal md_cost As Decimal, _
                              ByVal mfob_total As Decimal, ByVal msale_pri As Decimal, ByVal mmargin As Decimal, _
                              ByVal morig As String, ByVal mcase_no As String, ByVal mupc As String, _
                              ByVal mcounter As Integer, ByVal mdelete_record As String, ByVal musername As String, _
                              ByVal mupdate_record As String, ByVal minsert_record As String, _
                              ByVal mcommodity_group As String, ByVal mtracking_number As Integer, _
                              ByVal mimporter_name As String, ByVal mimporter_address As String, _
                              ByVal mentry_code As Integer, ByVal mentry_number As Integer, _
                              ByVal mvin As String, ByVal madditional As String, _
                              ByVal mcolor As String, ByVal msuppl_weight As Decimal, ByVal msuppl_desc As String, ByVal msuppl_weight_unit As String, _
                              ByVal msuppl_qty As Decimal) As DataSet
        ' The names sent differ from some parameter names: mgroup_id goes as mgroup_no,
        ' mdelete_record as mdelete, mupdate_record as mupdate and minsert_record as minsert.
        ' Pairing is purely by position, and both arrays hold 50 entries in the same order.
        Dim argfldr() As String = {"moperation", "mrec_id", "mstore", _
                    "mstock_no", "mbull", "minv_num", _
                    "mroute", "mdept", "mgroup_no", _
                    "mdefin", "mstrat", "mdescrip", _
                    "morder_no", "mven", "mord_qty", "mqty_in", _
                    "mpacked", "mpage_no", "mchk", _
                    "mordered", "mshipped", "mbo", "mh_chg", _
                    "munit_pri", "munit_d", "md_cost", _
                    "mfob_total", "msale_pri", "mmargin", _
                    "morig", "mcase_no", "mupc", _
                    "mcounter", "mdelete", "musername", _
                    "mupdate", "minsert", "mcommodity_group", _
                    "mtracking_number", "mimporter_name", "mimporter_address", _
                    "mentry_code", "mentry_number", "mvin", "madditional", _
                    "mcolor", "msuppl_weight", "msuppl_desc", "msuppl_weight_unit", _
                    "msuppl_qty"}
        ' Decimal and Integer arguments are converted to text here, so quantities and prices reach
        ' the procedure as culture-formatted strings.
        Dim argvlr() As String = {moperation, mrec_id, mstore, _
                    mstock_no, mbull, minv_num, _
                    mroute, mdept, mgroup_id, _
                    mdefin, mstrat, mdescrip, _
                    morder_no, mven, mord_qty, mqty_in, _
                    mpacked, mpage_no, mchk, _
                    mordered, mshipped, mbo, mh_chg, _
                    munit_pri, munit_d, md_cost, _
                    mfob_total, msale_pri, mmargin, _
                    morig, mcase_no, mupc, _
                    mcounter, mdelete_record, musername, _
                    mupdate_record, minsert_record, mcommodity_group, _
                    mtracking_number, mimporter_name, mimporter_address, _
                    mentry_code, mentry_number, mvin, madditional, _
                    mcolor, msuppl_weight, msuppl_desc, msuppl_weight_unit, _
                    msuppl_qty}
        Dim msource As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_vallario_download", argfldr, argvlr)
        Return msource
    End Function
    ''' <summary>
    ''' Marks one row as imported by its row number. With no As clause, the function is typed
    ''' Object, and callers receive the DataSet through that type.
    ''' </summary>
    Public Function sp_flag_imported(ByVal mrow_number As Integer)
        Dim argfldr() As String = {"mrow_number"}
        Dim argvlr() As String = {mrow_number}
        Dim msource As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_flag_imported", argfldr, argvlr)
        Return msource
    End Function
    ''' <summary>
    ''' The moperation argument selects what sp_cat_bank_branches does. The remaining six values are
    ''' passed through unchanged in the listed order.
    ''' </summary>
    Public Function sp_cat_bank_branches(ByVal moperation As String, ByVal mbank_code As String, ByVal mbranch_code As String, _
                                         ByVal mdescription As String, ByVal maddress1 As String, ByVal maddress2 As String, _
                                         ByVal musername As String) As DataSet
        Dim argfldr() As String = {"moperation", "mbank_code", "mbranch_code", "mdescription", "maddress1", "maddress2", "musername"}
        Dim argvlr() As String = {moperation, mbank_code, mbranch_code, mdescription, maddress1, maddress2, musername}
        Dim msource As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_cat_bank_branches", argfldr, argvlr)
        Return msource
    End Function
    Public Sub ExportToXls(ByVal GridView As DevExpress.XtraGrid.Views.Grid.GridView)

        ' With auto width off, each column exports at its own width instead of being squeezed to
        ' fit the visible view.
        GridView.OptionsView.ColumnAutoWidth = False
        Dim dialog As New SaveFileDialog()
        ' The filter offers only .xls, matching the format GridView.ExportToXls writes.
        dialog.Filter = "Excel files (*.xls)|*.xls"

        Try

            ' If the dialog is cancelled, nothing is written and no message is shown.
            If dialog.ShowDialog() = DialogResult.OK Then
                GridView.ExportToXls(dialog.FileName)
                MessageBox.Show("File succesfully exported")
                System.GC.Collect()
            End If
        Catch ex As Exception
            ' Any failure from the dialog or the export is reported here and not rethrown. The
            ' caller cannot tell whether the file was written.
            MessageBox.Show(ex.Message, "AlreNo Systems")
        Finally

            ' Runs on every path (saved, cancelled or failed), so the grid always returns to
            ' auto-fit columns.
            GridView.OptionsView.ColumnAutoWidth = True
        End Try
    End Sub
    ''' <summary>
    ''' Reads one image from the first row of cat_default_values and decodes it into an Image. It
    ''' returns Nothing when the column is NULL or holds fewer than two bytes.
    ''' </summary>
    Public Function read_logo(ByVal mcompany_code As String) As Image
        Dim strSQL As String = ""
        ' The code "XXX" reads the companylogo column. Any other code reads stockimage under the
        ' same alias, so the decoding below needs only one column name.
        If mcompany_code = "XXX" Then
            strSQL = "select companylogo from cat_default_values"
        Else
            strSQL = "select stockimage as companylogo from cat_default_values"
        End If

        Dim connectionString As String = utilities.get_connection_string()
        Dim myConnection As New MySqlConnection(connectionString)
        Dim myData As New DataTable()
        Dim myCommand As New MySqlCommand(strSQL, myConnection)
        myCommand.Parameters.AddWithValue("@mcompany_code", mcompany_code)
        Dim myAdapter As New MySqlDataAdapter(myCommand)
        Dim myRecord As Object

        ' The adapter opens and closes the connection itself during Fill, so no explicit Open or
        ' Close is needed here.
        myAdapter.Fill(myData)

        ' Rows(0) requires cat_default_values to hold at least one row. Otherwise this line
        ' throws, and the exception is not caught in this method.
        If IsDBNull(myData.Rows(0).Item("companylogo")) Then
            myRecord = Nothing
        Else
            Dim ImageData As Byte() = DirectCast(myData.Rows(0).Item("companylogo"), Byte())

            ' GetUpperBound(0) > 0 requires at least two bytes. An empty array has upper bound -1
            ' and a one-byte array has 0, and both yield Nothing.
            If ImageData.GetUpperBound(0) > 0 Then
                Dim ms As IO.MemoryStream
                ' The stream is left undisposed because an Image created with FromStream needs its
                ' source stream to stay open for as long as the image is used.
                ms = New IO.MemoryStream(ImageData)

                myRecord = Image.FromStream(ms)
            Else
                myRecord = Nothing
            End If
        End If
        ' This only drops the reference. The connection is already closed, because Fill closed it.
        myConnection = Nothing
        Return myRecord
    End Function
    ''' <summary>
    ''' Decodes the emblem column of cat_default_values, using the same NULL and two-byte rules as
    ''' read_logo. Unlike read_logo, it catches its own errors.
    ''' </summary>
    Public Function read_coat_of_arms() As Image
        Dim strSQL As String = ""
        strSQL = "select emblem as companylogo from cat_default_values"
        Dim connectionString As String = utilities.get_connection_string()
        Dim myConnection As New MySqlConnection(connectionString)
        Dim myData As New DataTable()
        Try
            Dim myCommand As New MySqlCommand(strSQL, myConnection)
            Dim myAdapter As New MySqlDataAdapter(myCommand)
            Dim myRecord As Object

            ' Fill opens and closes the connection around the query.
            myAdapter.Fill(myData)

            If IsDBNull(myData.Rows(0).Item("companylogo")) Then
                myRecord = Nothing
            Else
                Dim ImageData As Byte() = DirectCast(myData.Rows(0).Item("companylogo"), Byte())

                If ImageData.GetUpperBound(0) > 0 Then
                    Dim ms As IO.MemoryStream
                    ms = New IO.MemoryStream(ImageData)

                    myRecord = Image.FromStream(ms)
                Else
                    myRecord = Nothing
                End If
            End If
            myConnection = Nothing
            Return myRecord
        Catch
            ' Any failure, such as an empty table or bytes that are not a valid image, is shown to
            ' the user. The function then reaches End Function without a Return, so it yields
            ' Nothing.
            MessageBox.Show(Err.Description, "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Function
    ''' <summary>
    ''' Loads the photograph of the security officer whose login_name matches. The name is bound as
    ''' a parameter, not concatenated into the SQL.
    ''' </summary>
    Public Function read_photograph(ByVal mlogin_name As String) As Image
        Dim strSQL As String = "select photograph from security_officers where login_name = @musername"
        Dim connectionString As String = utilities.get_connection_string()
        Dim myConnection As New MySqlConnection(connectionString)
        Dim myData As New DataTable()
        Dim myCommand As New MySqlCommand(strSQL, myConnection)
        myCommand.Parameters.AddWithValue("@musername", mlogin_name)
        Dim myAdapter As New MySqlDataAdapter(myCommand)
        Dim myRecord As Object

        myAdapter.Fill(myData)

        ' At least one officer must match, or Rows(0) throws. A NULL photograph, or one shorter
        ' than two bytes, returns Nothing.
        If IsDBNull(myData.Rows(0).Item("photograph")) Then
            myRecord = Nothing
        Else
            Dim ImageData As Byte() = DirectCast(myData.Rows(0).Item("photograph"), Byte())

            If ImageData.GetUpperBound(0) > 0 Then
                Dim ms As IO.MemoryStream
                ms = New IO.MemoryStream(ImageData)

                myRecord = Image.FromStream(ms)
            Else
                myRecord = Nothing
            End If
        End If
        Return myRecord
    End Function
    ''' <summary>
    ''' Creates a bill header and all of its lines inside one transaction. It returns the bill
    ''' number the header call produced, or the caller's original number if anything fails.
    ''' </summary>
    Public Function sp_issue_data_bills(ByVal moperation As String, ByVal mbill_number As Integer, ByVal mpayment_terms As String, ByVal missued_to As String, _
                                        ByVal minvoice_total As Decimal, ByVal mline_count As Integer, ByVal mline_items As DataTable, _
                                        ByVal mquantity As Integer, ByVal mfee_code As String, ByVal mcharges As Decimal, _
                                        ByVal mcomments As String, ByVal mphysical_address As String, ByVal mtelephone As String, _
                                        ByVal mheading_comments As String, ByVal mline_number As Integer) As Integer
        'create connection and open it
        Dim myConnection As New MySqlConnection(utilities.get_connection_string)
        ' The connection is opened explicitly because a transaction can only begin on an open
        ' connection. The same connection object is passed to every create_invoice call.
        myConnection.Open()
        Dim mdebit_number As Integer = 0
        'create transaction
        Dim mTrans As MySqlTransaction
        mTrans = myConnection.BeginTransaction

        ' The header call uses the caller's operation. With ADDITION, create_invoice returns the
        ' newly created bill_no. With any other operation, it returns mbill_number unchanged.
        Try
            'create master record

            mdebit_number = create_invoice(moperation, mbill_number, mpayment_terms, missued_to, minvoice_total, mline_count, mquantity, mfee_code, mcharges, mcomments, _
                                           main.musername, mphysical_address, mtelephone, mheading_comments, myConnection, 0, Date.Today, Date.Today)
            ' After the header, every call adds a line to the header's number. The operation is
            ' overwritten here so the loop needs no separate variable.
            moperation = "ADD_ITEM"
            ' Each line row must provide quantity, item_code, amount, comments and line_number.
            ' item_code is sent as the fee code and amount as the charges.
            For Each mrow As DataRow In mline_items.Rows
                create_invoice(moperation, mdebit_number, "", "", 0, 0, mrow.Item("quantity"), mrow.Item("item_code"), mrow.Item("amount"), _
                               mrow.Item("comments"), main.musername, mphysical_address, mtelephone, mheading_comments, _
                               myConnection, mrow.Item("line_number"), Date.Today, Date.Today)
            Next
            ' end transaction
            mTrans.Commit()
            ' Example: an ADDITION with mbill_number 0, where the procedure returns bill_no 1052
            ' and the three lines are stored under 1052, commits and returns 1052.
            Return mdebit_number
        Catch
            ' Rollback removes the header and any lines already written. The caller receives its
            ' own mbill_number back, so a new bill started with 0 gets 0 after a failure.
            mTrans.Rollback()
            MessageBox.Show(Err.Description, "Error Encountered while attempting Save Transaction", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return mbill_number
        Finally
            ' close connection
            myConnection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Runs one sp_data_bills call on the caller's open connection, the one sp_issue_data_bills
    ''' began its transaction on. It never opens or closes that connection.
    ''' </summary>
    Public Function create_invoice(ByVal moperation As String, ByVal mbill_number As Integer, ByVal mpayment_terms As String, ByVal missued_to As String, _
                                        ByVal minvoice_total As Decimal, ByVal mline_count As Integer, _
                                        ByVal mquantity As Integer, ByVal mfee_code As String, ByVal mcharges As Decimal, _
                                        ByVal mcomments As String, ByVal mcreated_by As String, ByVal mphysical_address As String, ByVal mtelephone As String, _
                                        ByVal mheading_comments As String, ByVal mconnection As MySqlConnection, ByVal mline_number As Integer, _
                                        ByVal mstarting_date As Date, ByVal mending_date As Date) As Integer
        Dim treturnvalue As Integer = 0
        Dim argfldr() As String = {"moperation", "mbill_number", "mpayment_terms", "missued_to", "minvoice_total", "mline_count", "mquantity", "mfee_code", _
                                   "mcharges", "mcomments", "mcreated_by", "mphysical_address", "mtelephone", "mheading_comments", "mline_number", "mstarting_date", "mending_date"}
        Dim argvlr() As String = {moperation, mbill_number, mpayment_terms, missued_to, minvoice_total, mline_count, mquantity, mfee_code, _
                                   mcharges, mcomments, mcreated_by, mphysical_address, mtelephone, mheading_comments, mline_number, mstarting_date, mending_date}
        ' Only ADDITION reads a result. The first row of the first returned table must contain
        ' bill_no, which becomes the return value.
        Select Case moperation
            Case Is = "ADDITION"
                treturnvalue = CInt(generic_transaction_dataset(4, "sp_data_bills", argfldr, argvlr, mconnection).Tables(0).Rows(0).Item("bill_no"))
            Case Else
                ' For other operations, such as ADD_ITEM, any result is ignored. The given number
                ' is echoed, so adding a line to bill 1052 returns 1052.
                generic_transaction_dataset(4, "sp_data_bills", argfldr, argvlr, mconnection)
                treturnvalue = mbill_number
        End Select
        Return treturnvalue
    End Function
    ''' <summary>
    ''' Calls the same sp_data_bills procedure through generic_dataset, outside any transaction, and
    ''' returns the resulting rows. Dates are sent through convert_date_to_string, and quantity is
    ''' accepted as Decimal here, whereas create_invoice takes an Integer.
    ''' </summary>
    Public Function sp_view_data_bills(ByVal moperation As String, ByVal mbill_number As Integer, ByVal mpayment_terms As String, ByVal missued_to As String, _
                                        ByVal minvoice_total As Decimal, ByVal mline_count As Integer, _
                                        ByVal mquantity As Decimal, ByVal mfee_code As String, ByVal mcharges As Decimal, _
                                        ByVal mcomments As String, ByVal mcreated_by As String, ByVal mphysical_address As String, ByVal mtelephone As String, _
                                        ByVal mheading_comments As String, ByVal mline_number As Integer, _
                                        ByVal mstarting_date As Date, ByVal mending_date As Date) As DataSet
        Dim argfldr() As String = {"moperation", "mbill_number", "mpayment_terms", "missued_to", "minvoice_total", "mline_count", "mquantity", "mfee_code", _
                                   "mcharges", "mcomments", "mcreated_by", "mphysical_address", "mtelephone", "mheading_comments", "mline_number", "mstarting_date", "mending_date"}
        Dim argvlr() As String = {moperation, mbill_number, mpayment_terms, missued_to, minvoice_total, mline_count, mquantity, mfee_code, _
                                   mcharges, mcomments, mcreated_by, mphysical_address, mtelephone, mheading_comments, mline_number, convert_date_to_string(mstarting_date), _
                                   convert_date_to_string(mending_date)}
        Dim msource As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_data_bills", argfldr, argvlr)
        Return msource
    End Function

    ''' <summary>
    ''' Passes a customs procedure code, its description and five exemption values to
    ''' sp_cat_customs_procedures. moperation decides what the procedure does with them.
    ''' </summary>
    Public Function sp_cat_customs_procedures(ByVal moperation As String, ByVal mcode As String, ByVal mdescription As String, _
                                   ByVal mid_exemption As Decimal, ByVal met_exemption As Decimal, _
                                   ByVal mex_exemption As Decimal, ByVal mgst_exemption As Decimal, _
                                   ByVal mrrd_exemption As Decimal, ByVal mperformed_by As String, ByVal mapply_alternate As String) As DataSet
        Dim argfldr() As String = {"moperation", "mcode", "mdescription", "mid_exemption", "met_exemption", _
                                   "mex_exemption", "mgst_exemption", "mrrd_exemption", "mperformed_by", "mapply_alternate"}
        Dim argvlr() As String = {moperation, mcode, mdescription, mid_exemption, met_exemption, _
                                   mex_exemption, mgst_exemption, mrrd_exemption, mperformed_by, mapply_alternate}
        Dim msource As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_cat_customs_procedures", argfldr, argvlr)
        Return msource
    End Function
    ''' <summary>
    ''' Passes a declarant's contact record to sp_cat_declarants. The fourteen names and values must
    ''' stay in matching positions.
    ''' </summary>
    Public Function sp_cat_declarants(ByVal moperation As String, ByVal mcode As String, ByVal mdescription As String, ByVal mstreet As String, _
                                      ByVal mcity As String, ByVal mdistrict As String, ByVal mpobox As String, ByVal mworkphone As String, _
                                      ByVal mfax As String, ByVal mcellular As String, ByVal memailaddress As String, ByVal mperformed_by As String, _
                                      ByVal macronym As String, ByVal minactive As String) As DataSet
        Dim argfldr() As String = {"moperation", "mcode", "mdescription", "mstreet", "mcity", "mdistrict", "mpobox", "mworkphone", _
                                     "mfax", "mcellular", "memailaddress", "mperformed_by", "macronym", "minactive"}
        Dim argvlr() As String = {moperation, mcode, mdescription, mstreet, mcity, mdistrict, mpobox, mworkphone, _
                                    mfax, mcellular, memailaddress, mperformed_by, macronym, minactive}
        Dim msource As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_cat_declarants", argfldr, argvlr)
        Return msource
    End Function
    ''' <summary>
    ''' Sends one consignment note for an entry to sp_data_consignment_note. Only the departure date
    ''' is converted, through convert_date_to_string; the remaining values are passed as given.
    ''' </summary>
    Public Function sp_data_consignment_note(ByVal moperation As String, ByVal mentry_no As Integer, ByVal mmotor_carrier As String, ByVal mdeparture_date As Date, _
                               ByVal mcarrier_address As String, ByVal mdriver_name As String, ByVal mplate_number As String, ByVal mpackage_code As String, _
                               ByVal mconveyance_agent As String, ByVal mgoods_description As String, ByVal mref_number As String, ByVal mvoyage_number As String, _
                             ByVal mcarrier_country As String, ByVal mvessel_nationality As String, ByVal mdestination_code As String, ByVal mfreight_mode As String, _
                             ByVal mdriver_signature As String, ByVal magent_signature As String, ByVal mcarrier_signature As String, ByVal mperformed_by As String, ByVal mcarrier_agent As String) As DataSet
        Dim argfldr() As String = {"moperation", "mentry_no", "mmotor_carrier", "mdeparture_date", "mcarrier_address", "mdriver_name", "mplate_number", "mpackage_code", _
                                   "mconveyance_agent", "mgoods_description", "mref_number", "mvoyage_number", "mcarrier_country", "mvessel_nationality", "mdestination_code", _
                                   "mfreight_mode", "mdriver_signature", "magent_signature", "mcarrier_signature", "mperformed_by", "mcarrier_agent"}
        Dim argvlr() As String = {moperation, mentry_no, mmotor_carrier, convert_date_to_string(mdeparture_date), mcarrier_address, mdriver_name, mplate_number, mpackage_code, _
                                   mconveyance_agent, mgoods_description, mref_number, mvoyage_number, mcarrier_country, mvessel_nationality, mdestination_code, _
                                   mfreight_mode, mdriver_signature, magent_signature, mcarrier_signature, mperformed_by, mcarrier_agent}
        Dim msource As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_data_consignment_note", argfldr, argvlr)
        Return msource
    End Function

End Module
