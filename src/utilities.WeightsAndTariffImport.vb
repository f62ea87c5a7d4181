' Helpers for a MySQL-backed customs program. One pair stores an employee signature image file as
' a blob through a stored procedure, and another turns a stored signature back into an Image.
' Others copy a settings row into module-level g* globals, wrap several stored procedures, compute
' supplementary quantities, read module flags from a licence string and fetch an entry's FOB.
' adjust_weights rescales an entry's item weights to a target total in two steps: a proportional
' update, then calculate_weight, then the leftover difference added to the last record.
' import_tariff walks an Excel worksheet and adds or modifies tariff rows and their four rate
' schemes.
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports System.Drawing.Imaging
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraReports.UI

Imports System.IO
Imports System.Net.Mail

Imports excel = Microsoft.Office.Interop.Excel


Partial Module utilities
    'employee_signature
    Public Sub sp_Save_employee_signature(ByVal moperation As String, ByVal mfile_path As String, ByVal mentity_number As String, ByVal mcreated_by As String)

        Dim mthefile As String = mfile_path
        Dim command As New MySqlCommand
        command.CommandText = "sp_employee_signature"
        command.CommandType = CommandType.StoredProcedure
        command.Connection = New MySqlConnection(get_connection_string)

        ' The whole image file is read into memory and the file closed before any database work
        ' starts, so a missing or locked file throws here and no connection is ever opened.
        Dim fstream As New FileStream(mthefile, FileMode.Open, FileAccess.Read)
        Dim reader As New BinaryReader(fstream)

        Dim imagedata As Byte() = reader.ReadBytes(fstream.Length)

        reader.Close()
        fstream.Close()

        command.Parameters.Add("@moperation", MySqlDbType.VarChar)
        command.Parameters("@moperation").Value = moperation

        command.Parameters.Add("@mlogin_name", MySqlDbType.VarChar)
        ' The entity number travels as @mlogin_name, so the procedure stores the signature against
        ' that value.
        command.Parameters("@mlogin_name").Value = mentity_number

        command.Parameters.Add("@mcreated_by", MySqlDbType.VarChar)
        command.Parameters("@mcreated_by").Value = mcreated_by

        command.Parameters.Add("@mimage", MySqlDbType.Blob)
        command.Parameters("@mimage").Value = imagedata

        ' The connection is opened only after every parameter is filled, and the Finally closes it
        ' even when the procedure raises an error.
        command.Connection.Open()
        Try
            command.ExecuteNonQuery()
        Finally
            command.Connection.Close()
        End Try

    End Sub
    Public Function locate_employee_signature(ByVal mcode As String) As Image

        ' Only the operation and the code are given to sp_cat_declarants, with every other
        ' argument blank, and only the first returned row's "signature" column is used.
        Dim dataset As DataSet = sp_cat_declarants("LOCATE_SIGNATURE", mcode, "", "", "", "", "", "", "", "", "", "", "", "")
        If dataset.Tables(0).Rows.Count = 0 Then
            Return Nothing
        Else
            If IsDBNull(dataset.Tables(0).Rows(0)("signature")) Then
                Return Nothing
            Else
                Dim mimage As Byte() = dataset.Tables(0).Rows(0)("signature")
                ' GetUpperBound(0) > 0 needs at least two bytes, so a one-byte array (upper bound
                ' 0) returns Nothing just like a missing row or a DBNull.
                If mimage.GetUpperBound(0) > 0 Then

                    ' The MemoryStream is left open, because GDI+ needs the stream for the
                    ' lifetime of an image loaded from it.
                    Dim ms As New MemoryStream(mimage)
                    Return Image.FromStream(ms)
                Else
                    Return Nothing
                End If
            End If
        End If

    End Function
    Public Function get_image_path() As String
        Dim myPicturePath As String = ""
        Dim mypicturedialog As OpenFileDialog
        Try

            mypicturedialog = New OpenFileDialog
            ' The filter text alternates description|pattern pairs, and the first pair makes the
            ' combined picture list the default choice.
            mypicturedialog.Filter = "All Pictures|*.bmp;*.gif;*.jpg;*.png|Bitmaps|*.bmp|GIFs|*.gif|JPEGs|*.jpg|PNGs|*.png"

            ' On Cancel the path stays empty, so callers receive "" and must check for it before
            ' opening the file.
            If mypicturedialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                myPicturePath = mypicturedialog.FileName
            End If

            Return myPicturePath
        Catch ex As Exception
            ' Any failure shows a bare message box and returns whatever path was set so far,
            ' usually "".
            MessageBox.Show("Error")
            Return myPicturePath
        Finally

            Dim img As Image = Nothing
            mypicturedialog = Nothing
        End Try
    End Function

    'emails
    Public Sub alreno_email(ByVal mreceiver_email As String, ByVal memail_subject As String, ByVal memail_body As String, ByVal mdisclaimer As String)

    End Sub
    ''' <summary>
    ''' Each named column must exist in the row, or .Item throws. The ToString calls below turn
    ''' DBNull into "".
    ''' </summary>
    Public Sub load_global_variables(ByVal mrow As DataRow)

        With mrow

			gcustomerName = .Item("customername").ToString
			gaddress = .Item("businessaddress").ToString
			gcity = .Item("city").ToString

			gasycuda_path = .Item("asycuda_path").ToString
			galreno_path = .Item("alreno_path").ToString
			gexport_path = .Item("export_path").ToString

			gdefault_tariff = .Item("tariff_number").ToString
			gdefault_cpc = .Item("cpc_code").ToString
			gdefault_regime = .Item("regime_code").ToString
			gdefault_warehouse = .Item("warehouse_code").ToString
			gdefault_country = .Item("country_code").ToString
			' The procedure code is not read from the row; it is always set to "000", and the
			' district code is always cleared.
			gdefault_procedure = "000"

			gdepartment = .Item("inv_department_code").ToString
			gcatalog = .Item("inv_catalogue_code").ToString
			gsupplier = .Item("supplier_code").ToString
			gdistrict_code = ""

			' These items are assigned without ToString, so a DBNull value is converted according
			' to each global's declared type.
			gpackage_code = .Item("inv_package_code")    'occurance
			gec_code = .Item("inv_ec_code")    'type of goods
			ggeneral_code = .Item("inv_general_code") 'shipping method
			gdefault_currency = .Item("currency_code")
			glinelength = .Item("line_length")
			glan_exchange = .Item("lan_exchange")

			gtariff_last_updated = .Item("tariff_updated_on")
			gbol_type_code = .Item("bol_type_code")
			gbol_nature_code = .Item("bol_nature_code")
			gbol_freight_code = .Item("bol_freight_code")
			' Concatenating with "" turns a DBNull fee code into an empty string instead of
			' failing.
			gdefault_social_fee_code = .Item("social_fee_code") & ""
			gdefault_admin_fee_code = .Item("admin_fee_code") & ""

		End With

    End Sub

    Public Function sp_entry_splits(ByVal moperation As String, ByVal mentry_no As Integer, ByVal mentry_code As Integer, ByVal mstarting_group As Integer, ByVal mending_group As Integer) As DataSet
        Dim dataset As DataSet
        Dim mparam_names As String()
        ' Names and values are matched by position, so the two arrays must stay in the same order;
        ' the Integer arguments become their decimal text in the String array.
        mparam_names = New String() {"moperation", "mentry_no", "mentry_code", "mstarting_group", "mending_group"}

        Dim mparam_values As String()
        mparam_values = New String() {moperation, mentry_no, mentry_code, mstarting_group, mending_group}

        dataset = generic_dataset(CommandType.StoredProcedure, "sp_entry_splits", mparam_names, mparam_values)

        Return dataset
    End Function

    'cat fees
    Public Function sp_cat_fees_other(ByVal moperation As String, ByVal mfee_description As String, ByVal mfee_amount As Decimal,
    ByVal mdefault_cost As String, ByVal mfee_status As String, ByVal mfee_code As String, ByVal mcalculate_loss As String, ByVal mapply_gst As String, ByVal mthird_schedule As String) As DataSet

        Dim dataset As DataSet
        Dim mparam_names As String()
        mparam_names = New String() {"moperation", "mfee_description", "mfee_amount", "mdefault_cost", "mfee_status", "mfee_code", "mcalculate_loss", "mapply_gst", "mthird_schedule"}

        Dim mparam_values As String()
        ' mfee_amount is turned into text by implicit conversion, which follows the current
        ' culture's decimal separator.
        mparam_values = New String() {moperation, mfee_description, mfee_amount, mdefault_cost, mfee_status, mfee_code, mcalculate_loss, mapply_gst, mthird_schedule}

        dataset = generic_dataset(CommandType.StoredProcedure, "sp_cat_fees_other", mparam_names, mparam_values)

        Return dataset
    End Function

    'supplementary
    Public Function calculate_supps(ByVal mrpt_unit As String, ByVal mnet_weight As Double, ByVal mshipped As Double, ByVal mcalculation_unit As String,
                ByVal mcalculation_code As String) As supplementary_quantities

        ' Every field starts at zero or empty, so any calculation code other than "D", or an
        ' unmatched unit, returns all zeros.
        Dim mreturn_value As New supplementary_quantities
        mreturn_value.msupp_weight = 0
        mreturn_value.msupp_weightdesc = ""
        mreturn_value.msupp_quantity = 0
        mreturn_value.msupp_quantitydesc = ""
        'calculate the supplementary quantities 
        If mcalculation_code = "D" Then
            ' The description fields receive the calculation code itself ("D"), not the unit.
            Select Case mrpt_unit
                Case "A"
                    ' mcalculation_unit is text, converted implicitly to Double. For example, net
                    ' weight 2.5 × shipped 10 with unit "1000" gives 25 / 1000 = 0.025 as the
                    ' supplementary weight.
                    mreturn_value.msupp_weight = Math.Round((mnet_weight * mshipped) / mcalculation_unit, 3)
                    mreturn_value.msupp_weightdesc = mcalculation_code
                Case "D"
                    ' Shipped 25 with unit "12" gives 2.0833…, rounded to 2.08 as the
                    ' supplementary quantity.
                    mreturn_value.msupp_quantity = Math.Round(mshipped / mcalculation_unit, 2)
                    mreturn_value.msupp_quantitydesc = mcalculation_code
                Case "G"
                    If mnet_weight = 0 Then
                        mreturn_value.msupp_quantity = 1
                    Else
                        ' With net weight 3.75 and 5 shipped, 18.75 / 9.375 = 2. A zero net weight
                        ' yields a quantity of 1 instead of 0.
                        mreturn_value.msupp_quantity = Math.Round((mnet_weight * mshipped) / 9.375, 2)
                    End If
                    mreturn_value.msupp_quantitydesc = mcalculation_code
            End Select

        End If

        Return mreturn_value

    End Function
    ''' <summary>
    ''' The licence string is read as fixed three-character flags at zero-based offsets 1, 4, 8 and
    ''' 12; characters 0, 7 and 11 are never examined. A string shorter than offset + 3 throws
    ''' ArgumentOutOfRangeException, and an unknown module name returns False.
    ''' </summary>
    Public Function check_modules(ByVal gmodule_license As String, ByVal mmodule_name As String) As Boolean
        check_modules = False
        Select Case mmodule_name
            Case "ENTRIES"
                ' For example, "0111000000000000" enables ENTRIES only, because characters 1–3 are
                ' "111".
                If gmodule_license.Substring(1, 3) = "111" Then
                    check_modules = True
                End If
            Case "COSTINGS"
                If gmodule_license.Substring(4, 3) = "111" Then
                    check_modules = True
                End If
            Case "WAREHOUSING"
                If gmodule_license.Substring(8, 3) = "111" Then
                    check_modules = True
                End If
            Case "BILLING"
                If gmodule_license.Substring(12, 3) = "111" Then
                    check_modules = True
                End If

        End Select
    End Function

    Public Function refresh_fob(ByVal mentry_number As Integer) As Decimal

        Dim dataset As DataSet
        Dim mparam_names As String()
        mparam_names = New String() {"mentry_no", "moperation_type"}

        Dim mparam_values As String()
        mparam_values = New String() {mentry_number, "REFRESH_FOB"}

        dataset = generic_dataset(CommandType.StoredProcedure, "sp_summary_control", mparam_names, mparam_values)
        ' The first column of the first row is parsed as Decimal, so an empty result table or a
        ' blank value throws instead of returning zero.
        refresh_fob = CType(dataset.Tables(0).Rows(0).Item(0).ToString, Decimal)
    End Function

    'new weight column change weight scaling
    Public Sub adjust_weights(ByVal mentry_number As Integer, ByVal mtotal_weight As Decimal, ByVal mcalculate_by_cif As Boolean)

        ' Scales every item of the entry so its gross weights sum to mtotal_weight. The
        ' proportional update runs first, and then any remainder is put on the last record that
        ' calculate_weight reports.
        Dim weight_ratio As Decimal, msql As String = ""

        'get the sums
        Dim mparam_names As String() = {"mentry_no"}
        Dim mparam_values As String() = {mentry_number}

        Dim gross_weight, cif_value, difference As Decimal

        ' Only the gross weight and CIF totals from this query drive the ratio.
        msql = "SELECT sum(gross_weight) as gross_weight, sum(net_weight) as net_weight, sum(cif_value) as cif_value FROM data_entry_items where entry_no = @mentry_no"
        Dim dataset As DataSet = generic_dataset(CommandType.Text, msql, mparam_names, mparam_values)

        With dataset.Tables(0).Rows(0)
            cif_value = .Item("cif_value")
            gross_weight = .Item("gross_weight")
        End With

        'varying weight
        weight_ratio = 0

        'update the weights
        Dim update_sql As String = "update data_entry_items set gross_weight = gross_weight + @mdifference, net_weight = net_weight + @mdifference where record_number = @mrecord"

        ' Items with no gross weight yet are spread by their CIF value instead, and a zero CIF
        ' total leaves the ratio 0, so the whole target goes to the last record below. An entry
        ' with no items gives DBNull sums, which fail the Decimal assignment above.
        If mcalculate_by_cif Or gross_weight = 0 Then
            'adopt the cif value to distribute the weights
            If cif_value <> 0 Then weight_ratio = mtotal_weight / cif_value
            ' In CIF mode, net and gross weight both become cif_value × ratio, so they end up
            ' equal. For example, a CIF total of 5000 with a target of 1000 gives ratio 0.2, and
            ' an item with CIF 1200 gets 240.
            msql = "update data_entry_items set net_weight = cif_value * @mweight_ratio, gross_weight = cif_value * @mweight_ratio where entry_no = @mentry_no"
        Else
            ' This reduces to target / current gross. For example, gross 800 with target 1000
            ' gives 1 + 200/800 = 1.25, and net weight is scaled by the same ratio so each item
            ' keeps its net-to-gross proportion.
            weight_ratio = 1 + ((mtotal_weight - gross_weight) / gross_weight)
            'use the weight instead
            msql = "update data_entry_items set net_weight = net_weight * @mweight_ratio, gross_weight = gross_weight * @mweight_ratio where entry_no = @mentry_no"
        End If

        ' Both updates share one connection but no transaction, so if the second statement fails
        ' the proportional scaling stays applied.
        Dim connection As New MySqlConnection(get_connection_string)
        connection.Open()
        Try
        ' The adapter only serves as a holder for a command; nothing is filled, and both
        ' statements run through ExecuteNonQuery.
        Dim cmd As MySqlDataAdapter = New MySqlDataAdapter

        cmd.SelectCommand = connection.CreateCommand
        cmd.SelectCommand.CommandText = msql
        cmd.SelectCommand.CommandType = CommandType.Text
        ' Both SQL variants use exactly these two parameter names, so a new variant must keep
        ' @mweight_ratio and @mentry_no.
        cmd.SelectCommand.Parameters.AddWithValue("@mweight_ratio", weight_ratio)
        cmd.SelectCommand.Parameters.AddWithValue("@mentry_no", mentry_number)
        cmd.SelectCommand.ExecuteNonQuery()

        'leave souvenir when gross_weight equals net weight from both sides

        Dim weight_table As DataTable = calculate_weight(mentry_number)
        'leave souvenir when gross_weight equals net weight from both sides

        Dim weight_row As DataRow = weight_table.Rows(0)
        ' The difference is whatever the scaled total still misses the target by. For example, a
        ' scaled total of 999.97 against 1000 gives 0.03, which is added to both gross and net
        ' weight of the last record.
        difference = mtotal_weight - CDec(weight_row.Item("gross_weight").ToString)
        'leave souvenir when gross_weight equals net weight from both sides

        cmd.SelectCommand.CommandText = update_sql
        ' The earlier parameters are cleared because update_sql binds @mdifference and @mrecord
        ' instead.
        cmd.SelectCommand.Parameters.Clear()
        cmd.SelectCommand.Parameters.AddWithValue("@mdifference", difference)
        cmd.SelectCommand.Parameters.AddWithValue("@mrecord", weight_row.Item("last_record"))

        cmd.SelectCommand.ExecuteNonQuery()

        Finally
            ' The connection is closed even if either update or calculate_weight throws.
            connection.Close()
        End Try

    End Sub


    Public Sub import_tariff(ByVal mfile_name As String, ByVal mcurrent_operation As String)

        ' Only "IMPORT_SADAC" does anything; any other operation value returns without work.
        Select Case mcurrent_operation
            Case "IMPORT_SADAC"

                Dim oExcelApp As Microsoft.Office.Interop.Excel.Application
                Dim oExcelWB As Microsoft.Office.Interop.Excel.Workbook
                Dim oSheetWS As Microsoft.Office.Interop.Excel.Worksheet

                Dim strWorkbookPath As String = mfile_name
                ' A new Excel instance is started here. Close and Quit below are reached only when
                ' the loop finishes without an exception.
                oExcelApp = New Microsoft.Office.Interop.Excel.Application
                oExcelWB = oExcelApp.Workbooks.Open(strWorkbookPath)
 
                Dim rowcount As Integer = 0, mtariff_code, mlineno, mtariff_level_0, mpreferential_duty, mmfn As String, mdescription_0, melevation_description, mdutyunit As String
                Dim muom, muom_desc As String

                Dim mICMS, mMVA, mMixICMS As String, mICMSratio, mSFG, mNBMCL, mCEST, mtax_level_0 As String, mchoice_code As String, mchoice_description As String
                Dim mchoice_qualifier As String

                Dim m3rdunit, mdutyby, mcar, mepa, mgua As String, mdescription_02, mdescription_03, m3rdunit1, m3rdunit2, m3rdunit3, m3rdunit4, m3rdunit5 As String

                Dim mpolicy_code, mmfn_policy As String, mcess_level_0, mcess_by, mspecific_rate, mspecific_mode, mspecific_status, mspecific_unit, mspecific_unit2 As String

                Dim mmfn_value, mmfn_ratevalue, mmfn_ratecurrency, mmfn_ratecurr, mmfn_c3_basis, mmfn_ratetype, mmfn_duty_code, mmfn_4_references, mmfn_5_references, mmfn_6_references As String

                Dim mstatistical, mfreight_charges, minsurance_charges, mother_charges, mimport_tax_base As String
                Dim mduty, msurtax, mduty_amount, mimport_tax_amount As String
                Dim msocial_fee, madmin_fee As String

                Dim mdigityear, mlqd, mlqd_value, mweight, mother_taxes, mrawexclude As String
                Dim mrows As Integer
                Dim minvoice_value As Decimal, mrate As Decimal, mexchange_rate As Decimal

                oSheetWS = CType(oExcelWB.Worksheets(1), Microsoft.Office.Interop.Excel.Worksheet)
                rowcount = 2
                ' Rows.Count is the sheet's full row count, not just the filled range, so the loop
                ' visits every row from 2 down (row 1 holds headings) and skips rows whose column
                ' A is empty.
                mrows = oSheetWS.Rows.Count

                For rowcount = 2 To mrows
                    'here check the codes not duplicated
                    'usecase here we append the headings not with the rates -- check occurence, valuation fees
                    'if sum given take it as 1
                    If CStr(oSheetWS.Cells(rowcount, 1).Value()) <> "" Then

                        ' Appending "" turns an empty cell's Nothing into an empty string.
                        mtariff_code = oSheetWS.Cells(rowcount, 1).Value() & ""
                        mlineno = oSheetWS.Cells(rowcount, 2).Value() & ""
                        mtariff_level_0 = oSheetWS.Cells(rowcount, 3).Value() & ""
                        mmfn = oSheetWS.Cells(rowcount, 4).Value() & ""
                        ' An empty rate cell becomes 0, which is stored as the text "0" in these
                        ' String variables, so the later Decimal conversions see a number.
                        mpreferential_duty = IIf(CStr(oSheetWS.Cells(rowcount, 5).Value()) = "", 0, CStr(oSheetWS.Cells(rowcount, 5).Value())) '5
                        mcar = IIf(CStr(oSheetWS.Cells(rowcount, 6).Value()) = "", 0, CStr(oSheetWS.Cells(rowcount, 6).Value())) '6
                        mepa = IIf(CStr(oSheetWS.Cells(rowcount, 7).Value()) = "", 0, CStr(oSheetWS.Cells(rowcount, 7).Value())) '7
                        mgua = IIf(CStr(oSheetWS.Cells(rowcount, 8).Value()) = "", 0, CStr(oSheetWS.Cells(rowcount, 8).Value()))
                        '9
                        mdescription_0 = oSheetWS.Cells(rowcount, 10).Value() & ""
                        ' Columns 9, 11, 19, 20, 25–28 and 30 are not read by this import.
                        mdescription_02 = oSheetWS.Cells(rowcount, 12).Value() & ""
                        mdescription_03 = oSheetWS.Cells(rowcount, 13).Value() & ""

                        mmfn_value = oSheetWS.Cells(rowcount, 14).Value() & ""
                        mmfn_c3_basis = oSheetWS.Cells(rowcount, 15).Value() & ""
                        mmfn_duty_code = oSheetWS.Cells(rowcount, 16).Value() & ""
                        mmfn_4_references = oSheetWS.Cells(rowcount, 17).Value() & ""
                        mchoice_code = oSheetWS.Cells(rowcount, 18).Value() & ""

                        mcess_level_0 = oSheetWS.Cells(rowcount, 21).Value() & ""
                        mmfn_5_references = oSheetWS.Cells(rowcount, 22).Value() & ""

                        ' Non-numeric text in columns 23, 29 or 31 fails the implicit Decimal
                        ' conversion and stops the import.
                        mexchange_rate = IIf(CStr(oSheetWS.Cells(rowcount, 23).Value()) = "", 0, CStr(oSheetWS.Cells(rowcount, 23).Value()))

                        muom = oSheetWS.Cells(rowcount, 24).Value() & ""

                        'ADDITION BLOCK
                        'LOCATE THAT IT EXISTS THEN ADD THE RATES TO THE EXISTING TARIFF PROFILE

                        'check if exists
                        minvoice_value = IIf(CStr(oSheetWS.Cells(rowcount, 29).Value()) = "", 0, CStr(oSheetWS.Cells(rowcount, 29).Value()))
                        mrate = IIf(CStr(oSheetWS.Cells(rowcount, 31).Value()) = "", 0, CStr(oSheetWS.Cells(rowcount, 31).Value()))

                        ' LOCATE is called with the same arguments as the write. No rows leads to
                        ' ADDITION and any rows to MODIFY, so a re-run modifies an existing row
                        ' rather than adding a second one.
                        If sp_import_cat_tariff_book("LOCATE", mtariff_code, _
                                                     mlineno, _
                                                     mtariff_level_0, _
                                                     muom, _
                                                     mmfn, _
                                                     mcar, _
                                                     mepa, _
                                                     mgua, _
                                                     mmfn_4_references, _
                                                     mmfn_5_references, _
                                                     "", _
                                                     mchoice_code).Tables(0).Rows.Count = 0 Then
                            sp_import_cat_tariff_book("ADDITION", mtariff_code, _
                                                      mlineno, _
                                                      mtariff_level_0, _
                                                      muom, _
                                                      mmfn, _
                                                      mcar, _
                                                      mepa, _
                                                      mgua, _
                                                      mmfn_4_references, _
                                                      mmfn_5_references, _
                                                      "", _
                                                      mchoice_code)
                        Else
                            sp_import_cat_tariff_book("MODIFY", mtariff_code, _
                                                      mlineno, _
                                                      mtariff_level_0, _
                                                      muom, _
                                                      mmfn, _
                                                      mcar, _
                                                      mepa, _
                                                      mgua, _
                                                      mmfn_4_references, _
                                                      mmfn_5_references, _
                                                      "", _
                                                      mchoice_code)

                        End If
                        ' Each of the four schemes gets its rate from columns 5–8 in turn; the MFN
                        ' rate comes from column 5, not from the column 4 value sent as mmfn. The
                        ' CType calls to Integer use banker's rounding, so an exchange rate of
                        ' 1.35 becomes 1 and 2.5 becomes 2.
                        sp_import_cat_rates("MODIFY", mtariff_code, "MFN", CType(mpreferential_duty, Decimal), 3, CType(minvoice_value, Integer), mrate, "ACTIVE", 1.5, "AF1", CType(mexchange_rate, Integer), musername)
                        sp_import_cat_rates("MODIFY", mtariff_code, "CAR", CType(mcar, Decimal), 3, CType(minvoice_value, Integer), mrate, "ACTIVE", 1.5, "AF1", CType(mexchange_rate, Integer), musername)
                        sp_import_cat_rates("MODIFY", mtariff_code, "EPA", CType(mepa, Decimal), 3, CType(minvoice_value, Integer), mrate, "ACTIVE", 1.5, "AF1", CType(mexchange_rate, Integer), musername)
                        sp_import_cat_rates("MODIFY", mtariff_code, "GUA", CType(mgua, Decimal), 3, CType(minvoice_value, Integer), mrate, "ACTIVE", 1.5, "AF1", CType(mexchange_rate, Integer), musername)

                    End If

                Next
                ' Close(False) discards any changes to the workbook without prompting before Excel
                ' is quit.
                oExcelWB.Close(False)
                oExcelApp.Quit()

                oSheetWS = Nothing
                oExcelWB = Nothing
                oExcelApp = Nothing
        End Select

    End Sub
   
End Module
