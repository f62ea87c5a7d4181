' Sends customs entry, inventory and bonded-warehouse data to MySQL stored procedures and reads
' back the rows those procedures return. Most routines build two parallel string arrays, one of
' parameter names and one of values, and pass them to DataAccessLayer.generic_dataset. The two
' arrays are matched by position, so a name and its value must always sit at the same index.
' approve_selected_entry is the main flow. It chooses a bonded-release path or a normal-approval
' path, and it calls update_bonded_warehouse, issue_bonding_number, repack_bottles and
' update_inventory in a fixed order. close_entry and duplicated_groups run read-only queries and
' return text messages for the caller to show.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports System.Management
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports Excel = Microsoft.Office.Interop.Excel
Imports Entries.clsSecurity
Imports System.Text.RegularExpressions
Imports System.Data.OleDb
Imports DevExpress.XtraPivotGrid

Partial Module utilities

#Region "updaters"

    ''' <summary>
    ''' Saves one entry item line through sp_data_entry_items, using moperation as the operation
    ''' type. The procedure's parameter order does not follow this Sub's argument order. For
    ''' example, mentry_number is sent third, and mbond and mline_number come straight after the
    ''' licence number. A new argument must therefore be added to both arrays at the same index.
    ''' </summary>
    Sub update_entry_items(ByVal moperation As String, ByVal mentry_type As String, ByVal mstock_number As String,
                           ByVal mtariff_number As String, ByVal minvoice_quantity As Decimal, ByVal mdescription As String,
                           ByVal mgross_weight As Decimal, ByVal mnet_weight As Decimal, ByVal mpackage_code As String,
                           ByVal mitem_cost As Decimal, ByVal madditional As Decimal, ByVal mdiscount As Decimal,
                           ByVal mcurrency_code As String, ByVal mexchange_rate As Decimal, ByVal mregime As String,
                           ByVal mcpc As String, ByVal mprocedure_code As String, ByVal msuppl_weight As Decimal,
                           ByVal msupp_description As String, ByVal mmultiple As String, ByVal mentry_group As Integer, ByVal mcountry_code As String,
                           ByVal mrpt_units As String, ByVal mpreceeding As String, ByVal mitem_invoice As String,
                           ByVal mpage_number As Integer, ByVal mpurchase_order As String,
                           ByVal mimport_licence As String, ByVal mid_rate As Decimal,
                           ByVal mgst_rate As Decimal, ByVal met_rate As Decimal, ByVal mrrd_rate As Decimal,
                           ByVal magreement As String, ByVal munits As Decimal,
                           ByVal mrrd_calculation_mode As String, ByVal msupp_weight_unit As String, ByVal mpacking_list As Decimal,
                           ByVal midexemptrate As Decimal, ByVal mgstexemptrate As Decimal, ByVal metexemptrate As Decimal, ByVal mrrdexemptrate As Decimal,
                           ByVal mcalculation_mode As String,
                           ByVal msupplementaryqty As Decimal, ByVal mvehiclevin As String, ByVal mvehicleyear As String, ByVal mvehiclemake As String,
                           ByVal mvehiclecolor As String, ByVal mvehiclemileage As String, ByVal mvehiclegvw As String, ByVal mvehicleengcapacity As String,
                           ByVal mvehicleclass As String, ByVal mvehiclepaxcapacity As String, ByVal mvehiclelicense As String, ByVal mvehiclebill As String,
                           ByVal mvehicleprice As Decimal, ByVal mvehicletype As String, ByVal mvehicleengine As String,
                           ByVal mbond As String, ByVal mentry_number As Long, ByVal mrecord_number As Long, ByVal mpackages As Decimal, ByVal mrepacking_quantity As Decimal, ByVal minvoice_date As String,
                           ByVal mrepresentative As String, ByVal mcurrent_user As String, ByVal msupplier_number As String, ByVal mbonding_number As Long, ByVal mexcise_rate_exemption As Decimal, ByVal mexciserate_id As Integer, ByVal mrrdrate_id As Integer,
                           ByVal mcif_value As Decimal, ByVal mimptduty As Decimal, ByVal mgst As Decimal,
                           ByVal mrrd As Decimal, ByVal met As Decimal, ByVal mfreight As Decimal,
                           ByVal mbz_cost As Decimal, ByVal mlandcost As Decimal, ByVal mline_number As Integer, ByVal mtransfer As String,
                           ByVal mexcise_mode As String, ByVal mexcise_divisor As Integer, ByVal mexcise_rate As Decimal,
                           ByVal msupplier_fob As Decimal, ByVal mconsolidator_id As Integer, ByVal mupc As String, ByVal msocial_fee_code As String, ByVal madmin_fee_code As String)
        ' Names are paired with values by index, and several names differ from their arguments.
        ' mquantity takes minvoice_quantity, minvoice_amount takes mitem_cost, mentry_code takes
        ' mmultiple, mnatl_status takes magreement, mrrd_unit takes munits, musername takes
        ' mcurrent_user and msupplier_code takes msupplier_number.
        Dim parameter_names() As String = New String() {"moperation_type", "mentry_type", "mentry_no", "mstock_no",
           "mtariff_number", "mquantity", "mdescription", "mgross_weight", "mnet_weight", "mpackage_code", "minvoice_amount",
           "madditional_charge", "mdiscount", "mcurrency_code", "mexchange_rate", "mregime_code", "mcpc_code", "mprocedure_code",
           "msuppl_weight", "msuppl_desc", "mentry_code", "mentry_group", "mcountry_code", "mrpt_unit", "mpreceeding_code",
           "minvoice_number", "minvoice_page", "mpurchase_order", "mlicense_number", "mbond", "mline_number", "mrecord_number", "mid_rate", "mgst_rate", "met_rate", "mrrd_rate",
           "mnatl_status", "mrrd_unit", "mrrd_mode", "msuppl_weight_unit", "mpacking_list",
           "mid_rate_exemption", "mgst_rate_exemption", "met_rate_exemption", "mrrd_rate_exemption", "mcalculation_mode", "msuppl_qty",
           "mvin_number", "mvehicle_year", "mvehicle_make", "mvehicle_color", "mvehicle_mileage", "mvehicle_gvw", "mvehicle_enginecapacity",
           "mvehicle_class", "mvehicle_passengers", "mvehicle_license", "mbill_of_sale", "mvehicle_price", "mvehicle_type", "mengine_size", "mpackages", "mrepacking_quantity", "minvoice_date", "musername",
           "msupplier_code", "mbonding_number", "mexcise_rate_exemption", "mexciserate_id", "mrrdrate_id",
           "mcif_value", "mimptduty", "mgst", "mrrd",
           "met", "mfreight", "mbz_cost", "mlandcost", "mtransfer", "mexcise_mode", "mexcise_divisor", "mexcise_rate",
           "msupplier_fob", "mconsolidator_id", "mupc", "msocial_fee_code", "madmin_fee_code"}

        ' Every Decimal, Long and Integer argument becomes text here through Visual Basic's
        ' implicit conversion, which formats numbers with the current culture.
        Dim parameter_values() As String = New String() {moperation, mentry_type, mentry_number, mstock_number,
          mtariff_number, minvoice_quantity, mdescription, mgross_weight, mnet_weight, mpackage_code,
          mitem_cost, madditional, mdiscount, mcurrency_code, mexchange_rate, mregime, mcpc, mprocedure_code,
          msuppl_weight, msupp_description, mmultiple, mentry_group, mcountry_code, mrpt_units, mpreceeding, mitem_invoice,
          mpage_number, mpurchase_order, mimport_licence, mbond, mline_number, mrecord_number, mid_rate, mgst_rate, met_rate, mrrd_rate, magreement, munits,
          mrrd_calculation_mode, msupp_weight_unit, mpacking_list, midexemptrate, mgstexemptrate, metexemptrate, mrrdexemptrate, mcalculation_mode, msupplementaryqty,
        mvehiclevin, mvehicleyear, mvehiclemake, mvehiclecolor, mvehiclemileage, mvehiclegvw, mvehicleengcapacity,
  mvehicleclass, mvehiclepaxcapacity, mvehiclelicense, mvehiclebill, mvehicleprice, mvehicletype, mvehicleengine, mpackages, mrepacking_quantity, minvoice_date,
  mcurrent_user, msupplier_number, mbonding_number, mexcise_rate_exemption, mexciserate_id, mrrdrate_id,
                           mcif_value, mimptduty, mgst, mrrd,
           met, mfreight, mbz_cost, mlandcost, mtransfer, mexcise_mode, mexcise_divisor, mexcise_rate, msupplier_fob, mconsolidator_id, mupc, msocial_fee_code, madmin_fee_code}

        ' A failure is shown in a message box and then passed on to the caller, so the caller
        ' does not carry on as if the line were saved.
        Try
            Dim dataset As DataSet = DataAccessLayer.generic_dataset(DataAccessLayer.InsertUpdate, "sp_data_entry_items", parameter_names, parameter_values)
            parameter_names = Nothing
            parameter_values = Nothing

        Catch
            ' Err.Description holds the message of the exception just caught. The bare Throw then
            ' rethrows that same exception with its stack trace intact.
            MessageBox.Show(Err.Description, "Error Saving the Current record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Builds a "year-MM-dd HH:mm:ss" string on a 24-hour clock, with month, day and each time part
    ''' padded to two digits. For example, month 3, day 5, at 21:07:03 gives "-03-05 21:07:03" after
    ''' the year. approve_selected_entry uses it to turn the expiry Date into text for
    ''' sp_approve_entry.
    ''' </summary>
    Function convert_date_to_string(ByVal date_parameter As Date) As String
        Dim entry_hour As String = ""
        Dim entry_minutes As String = ""
        Dim entry_seconds As String = ""
        Dim date_string As String = ""

        date_string = date_parameter.Year & "-"
        entry_hour = date_parameter.Hour.ToString.PadLeft(2, "0"c)
        entry_minutes = date_parameter.Minute.ToString.PadLeft(2, "0"c)
        entry_seconds = date_parameter.Second.ToString.PadLeft(2, "0"c)

        ' Month and day are zero-padded by hand here, giving the same two-digit width that PadLeft
        ' gives the time parts above.
        If date_parameter.Month < 10 Then
            date_string = date_string & "0" & date_parameter.Month & "-"
        Else
            date_string = date_string & date_parameter.Month & "-"
        End If

        If date_parameter.Day < 10 Then
            date_string = date_string & "0" & date_parameter.Day
        Else
            date_string = date_string & date_parameter.Day
        End If
        Return date_string & " " & entry_hour & ":" & entry_minutes & ":" & entry_seconds
    End Function
    ''' <summary>
    ''' Returns whatever sp_get_tax_data produces for a stock number, agreement code, department and
    ''' UPC. The columns of the result are set by the procedure, not by this code.
    ''' </summary>
    Function get_tax_rate(ByVal mstock_no As String, ByVal magreement_code As String, ByVal mdepartment_code As String, ByVal mupc_code As String) As DataSet
        Dim parameter_names() As String = New String() {"mstock_no", "magreement_code", "mdepartment_code", "mupc_code"}
        Dim parameter_values() As String = New String() {mstock_no, magreement_code, mdepartment_code, mupc_code}
        Dim dataset As DataSet = DataAccessLayer.generic_dataset(DataAccessLayer.InsertUpdate, "sp_get_tax_data", parameter_names, parameter_values)
        Return dataset
    End Function
    ''' <summary>
    ''' Passes one catalogue inventory record to sp_cat_inventory and returns its result by
    ''' assigning to the function name. As in update_entry_items, some procedure names differ from
    ''' the arguments. mstockqty goes to mstock_quantity, meccode to mec_code, mwarehouse to
    ''' mwarehouse_code, mreorder to mreorder_number and mgeneralprocedure to mprocedure_code.
    ''' </summary>
    Function sp_cat_inventory(ByVal moperation As String, ByVal mstock_number As String, ByVal mdepartment As String,
                                       ByVal mitem_name As String, ByVal mother_name As String, ByVal mpackage_code As String,
                                        ByVal mstockqty As Integer, ByVal mnet_weight As Decimal,
                                        ByVal mgrossweight As Decimal, ByVal mtariff_no As String, ByVal meccode As String,
                                        ByVal mcpccode As String, ByVal mwholesale As Decimal, ByVal mwarehouse As String,
                                             ByVal mbaha As String, ByVal mcontrol_retail As Decimal, ByVal mcontrol_wholesale As Decimal,
                                             ByVal mregime As String, ByVal msupplier As String, ByVal mcountry As String, ByVal mreorder As String, ByVal mgeneralprocedure As String, ByVal mcatalogue_code As String,
                                             ByVal mcalling_mode As String, ByVal mretail As Decimal, mperformed_by As String) As DataSet

        Dim pName() As String = {"moperation", "mstock_no", "mdepartment_code", "mitem_name", "mother_name", "mpackage_code",
           "mstock_quantity", "mnet_weight", "mgross_weight", "mtariff_no",
            "mec_code", "mcpc_code", "mwholesale", "mwarehouse_code", "mbaha", "mcontrol_retail", "mcontrol_wholesale", "mregime_code", "msupplier_code",
            "mcountry_code", "mreorder_number", "mprocedure_code", "mcatalogue_code", "mcalling_mode", "mretail", "mperformed_by"
        }

        Dim pValue() As String = {moperation, mstock_number, mdepartment, mitem_name, mother_name, mpackage_code,
            mstockqty, mnet_weight, mgrossweight, mtariff_no, meccode, mcpccode, mwholesale, mwarehouse, mbaha, mcontrol_retail, mcontrol_wholesale, mregime, msupplier,
            mcountry, mreorder, mgeneralprocedure, mcatalogue_code, mcalling_mode, mretail, mperformed_by
        }

        Dim ds As DataSet = DataAccessLayer.generic_dataset(DataAccessLayer.InsertUpdate, "sp_cat_inventory", pName, pValue)
        sp_cat_inventory = ds
    End Function

    ''' <summary>
    ''' Asks sp_issue_batch_number for a new number, sending no parameters. It reads column
    ''' "lastnumber" from the first row of the first table. If the procedure returns no table or no
    ''' row, the indexing throws. A DBNull value fails the implicit conversion to Long.
    ''' </summary>
    Function issue_batch_number() As Long
        Dim parameter_names() As String = New String() {}
        Dim parameter_values() As String = New String() {}
        Dim dataset As DataSet = DataAccessLayer.generic_dataset(DataAccessLayer.InsertUpdate, "sp_issue_batch_number", parameter_names, parameter_values)
        issue_batch_number = dataset.Tables(0).Rows(0).Item("lastnumber")
    End Function
    ''' <summary>
    ''' Works like issue_batch_number, but reads a column spelled "last_number".
    ''' approve_selected_entry calls it once for every record that gets a bonding number.
    ''' </summary>
    Function issue_bonding_number() As Long
        Dim parameter_names() As String = New String() {}
        Dim parameter_values() As String = New String() {}
        Dim dataset As DataSet = DataAccessLayer.generic_dataset(DataAccessLayer.InsertUpdate, "sp_issue_bonding_number", parameter_names, parameter_values)
        issue_bonding_number = dataset.Tables(0).Rows(0).Item("last_number")
    End Function
    ''' <summary>
    ''' Calls sp_calculate_landing_gst through generic_updater instead of generic_dataset, so no
    ''' result set is read back here. The first name carries an "@" prefix and the others do not;
    ''' each is passed exactly as written.
    ''' </summary>
    Sub update_landing_gst(ByVal mentry_number As Long, ByVal mgst_rate As Decimal, ByVal mexchange_rate As Decimal, ByVal mcurrency As String)
        Dim parameter_names() As String = New String() {"@mentry_number", "mgst_rate", "mxch_rate", "mcurrency"}
        Dim parameter_values() As String = New String() {mentry_number, mgst_rate, mexchange_rate, mcurrency}
        DataAccessLayer.generic_updater(DataAccessLayer.InsertUpdate, "sp_calculate_landing_gst", parameter_names, parameter_values)

        parameter_names = Nothing
        parameter_values = Nothing
    End Sub

    ''' <summary>
    ''' Approves an entry, with the path chosen by mtransaction_type. "FROM BOND" first reduces
    ''' bonded balances and then approves. Every other value repacks bottles, approves, issues a
    ''' bonding number for each returned record, and finally runs a cost pass that updates inventory
    ''' costs. Both paths send the expiry date as text made by convert_date_to_string.
    ''' </summary>
    Sub approve_selected_entry(ByVal moperation As String, ByVal mentry_number As Long, ByVal mentry_code As Long, ByVal massessment_number As String,
                              ByVal massessment_date As String, ByVal mcurrent_user As String, ByVal mdate_paid As String,
                              ByVal mdate_delivered As String, ByVal mwarehouse_code As String, ByVal mtransaction_type As String, ByVal mexpiry_date As Date)
        Dim dataset As DataSet
        Dim mrecord_number As Long = 0
        Dim mbonding_number As Long = 0
        Dim mquantity As Integer = 0
        Dim mstock_no As String = ""
        Dim mus_each As Decimal = 0
        Dim mbz_each As Decimal = 0
        Dim parameter_names() As String
        Dim parameter_values() As String

        ' Record, transaction and quantity are sent as zero. Only the caller's moperation and the
        ' entry number are meaningful in this first call, which yields the bonded lines of the
        ' entry.
        If mtransaction_type = "FROM BOND" Then
            parameter_names = New String() {"moperation", "mentry_number", "mrecord_number", "mtransaction_number", "mquantity_out"}
            parameter_values = New String() {moperation, mentry_number, 0, 0, 0}

            dataset = DataAccessLayer.generic_dataset(DataAccessLayer.InsertUpdate, "sp_update_bonded_warehouse", parameter_names, parameter_values)
            For Each drow1 As DataRow In dataset.Tables(0).Rows
                mbonding_number = drow1("bonding_number")
                mquantity = drow1("quantity")
                ' Each returned row's bonding_number goes into update_bonded_warehouse's
                ' mrecord_number slot, with quantity as mquantity_out. For example, a row with
                ' bonding number 57 and quantity 10 sends ("REDUCE_BALANCE", entry, 57, 0, 10).
                update_bonded_warehouse("REDUCE_BALANCE", mentry_number, mbonding_number, 0, mquantity)
            Next

            parameter_names = Nothing
            parameter_values = Nothing

            ' The balances are reduced before sp_approve_entry is called, so every line's
            ' reduction is requested before the approval itself runs.
            parameter_names = New String() {"moperation", "mentry_number", "mentry_code", "massessment_number", "massessment_date",
               "musername", "mdate_paid", "mdate_delivered", "mwarehouse_code", "mexpiry_date"}
            parameter_values = New String() {moperation, mentry_number, mentry_code, massessment_number, massessment_date, mcurrent_user, mdate_paid, mdate_delivered, mwarehouse_code, convert_date_to_string(mexpiry_date)}

            dataset = DataAccessLayer.generic_dataset(DataAccessLayer.InsertUpdate, "sp_approve_entry", parameter_names, parameter_values)
            parameter_names = Nothing
            parameter_values = Nothing
        Else
            ' Runs before sp_approve_entry, so the package_code change is already stored when the
            ' approval procedure reads the entry's lines.
            repack_bottles(mentry_number, mentry_code)

            parameter_names = New String() {"moperation", "mentry_number", "mentry_code", "massessment_number", "massessment_date",
               "musername", "mdate_paid", "mdate_delivered", "mwarehouse_code", "mexpiry_date"}
            parameter_values = New String() {moperation, mentry_number, mentry_code, massessment_number, massessment_date, mcurrent_user, mdate_paid, mdate_delivered, mwarehouse_code, convert_date_to_string(mexpiry_date)}


            ' This approval call returns one row per record that needs a bonding number.
            dataset = DataAccessLayer.generic_dataset(DataAccessLayer.InsertUpdate, "sp_approve_entry", parameter_names, parameter_values)

            For Each drow1 As DataRow In dataset.Tables(0).Rows
                mrecord_number = drow1("record_number")
                ' Each row triggers its own call to sp_issue_bonding_number. Three returned
                ' records therefore mean three issue calls and three ISSUE_NUMBER updates.
                mbonding_number = issue_bonding_number()
                update_bonded_warehouse("ISSUE_NUMBER", mentry_number, mrecord_number, mbonding_number, 0)
            Next

            parameter_names = Nothing
            parameter_values = Nothing

            ' moperation is passed ByVal, so overwriting it here leaves the caller's value
            ' untouched. The third call to sp_approve_entry runs the cost pass.
            moperation = "APPROVE-COSTS"
            parameter_names = New String() {"moperation", "mentry_number", "mentry_code", "massessment_number", "massessment_date",
               "musername", "mdate_paid", "mdate_delivered", "mwarehouse_code", "mexpiry_date"}
            parameter_values = New String() {moperation, mentry_number, mentry_code, massessment_number, massessment_date, mcurrent_user, mdate_paid, mdate_delivered, mwarehouse_code, convert_date_to_string(mexpiry_date)}

            dataset = DataAccessLayer.generic_dataset(DataAccessLayer.InsertUpdate, "sp_approve_entry", parameter_names, parameter_values)
            For Each drow1 As DataRow In dataset.Tables(0).Rows
                mstock_no = drow1("stock_no")
                mbz_each = drow1("each_less_gst")
                mus_each = drow1("net_us_each")
                ' Each stock row updates inventory with each_less_gst as the local cost and
                ' net_us_each as the US cost. Retail, wholesale and markup are sent as zero.
                update_inventory("APPROVED", mstock_no, mbz_each, mus_each, 0D, 0D, 0D)
            Next

            parameter_names = Nothing
            parameter_values = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Sets package_code to 'BO' on bonded lines (bond = 'Y') of the entry whose packing_list is
    ''' larger than quantity. A line with packing_list 12 and quantity 1 is changed, while a line
    ''' with 12 and 12 is not. The adapter's SelectCommand is only used to hold and run the UPDATE.
    ''' The Finally block closes the connection even when the update fails.
    ''' </summary>
    Private Sub repack_bottles(ByVal mentry_number As Long, ByVal mentry_code As Long)
        Dim qstring As String = "update data_entry_items set package_code = 'BO'  where entry_no = @mentry_no and entry_code = @mentry_code and bond = 'Y' and packing_list > quantity"

        Dim conn As New MySqlConnection(get_connection_string())
        Try
        conn.Open()

        Dim DBDA As New MySqlDataAdapter
        DBDA.SelectCommand = conn.CreateCommand
        DBDA.SelectCommand.CommandText = qstring
        DBDA.SelectCommand.CommandType = CommandType.Text
        DBDA.SelectCommand.Parameters.AddWithValue("@mentry_no", mentry_number)
        DBDA.SelectCommand.Parameters.AddWithValue("@mentry_code", mentry_code)
        DBDA.SelectCommand.ExecuteNonQuery()
        Finally
        conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Thin wrapper over sp_update_bonded_warehouse. In this module it is called with
    ''' "REDUCE_BALANCE" and "ISSUE_NUMBER", and approve_selected_entry also calls the same
    ''' procedure directly with its own operation. The meaning of the record and transaction slots
    ''' depends on the operation used.
    ''' </summary>
    Function update_bonded_warehouse(ByVal moperation As String, ByVal mentry_number As Long, ByVal mrecord_number As Long, ByVal mtransaction_number As Long, ByVal mquantity_out As Integer) As DataSet
        Dim parameter_names() As String = New String() {"moperation", "mentry_number", "mrecord_number", "mtransaction_number", "mquantity_out"}
        Dim parameter_values() As String = New String() {moperation, mentry_number, mrecord_number, mtransaction_number, mquantity_out}

        Dim dataset As DataSet = DataAccessLayer.generic_dataset(DataAccessLayer.InsertUpdate, "sp_update_bonded_warehouse", parameter_names, parameter_values)
        parameter_names = Nothing
        parameter_values = Nothing
        Return dataset
    End Function
    ''' <summary>
    ''' Thin wrapper over sp_update_inventory. approve_selected_entry calls it with "APPROVED" and
    ''' zeros for retail, wholesale and markup.
    ''' </summary>
    Function update_inventory(ByVal moperation As String, ByVal mstock_number As String,
                              ByVal mbz_cost_each As Decimal, ByVal mus_cost_each As Decimal,
                              ByVal mretail As Decimal, ByVal mwholesale As Decimal, ByVal mmarkup As Decimal) As DataSet
        Dim parameter_names() As String = New String() {"moperation", "mstock_number",
                                                        "mbz_cost_each", "mus_cost_each", "mretail", "mwholesale", "mmarkup"}
        Dim parameter_values() As String = New String() {moperation, mstock_number,
                                                         mbz_cost_each, mus_cost_each, mretail, mwholesale, mmarkup}

        Dim dataset As DataSet = DataAccessLayer.generic_dataset(DataAccessLayer.InsertUpdate, "sp_update_inventory", parameter_names, parameter_values)
        parameter_names = Nothing
        parameter_values = Nothing
        Return dataset
    End Function
    ''' <summary>
    ''' Closes an entry only when every part in data_entry_bodies is approved. The success message
    ''' is set first and replaced on either failure path. An aggregate query without GROUP BY always
    ''' returns one row. When the entry has no parts, COUNT gives 0 and SUM gives NULL, so the
    ''' IsDBNull test sends that case to the "cannot locate" message.
    ''' </summary>
    Function close_entry(ByVal mentry_number As Long) As String
        Dim dataset As DataSet
        Dim DBCONN As MySqlConnection
        Dim Qstring As String
        Dim DBCOMM As MySqlCommand

        close_entry = "Declaration has been closed"

        Qstring = "select count(entry_no) as totalparts, sum(case when assessment_status  = 'APPROVED' then 1 else 0 end) as approved from data_entry_bodies where entry_no = @mentry_number "
        dataset = DataAccessLayer.generic_dataset(DataAccessLayer.ReadOnly, Qstring, {"@mentry_number"}, {mentry_number})
        If dataset.Tables(0).Rows.Count > 0 AndAlso Not IsDBNull(dataset.Tables(0).Rows(0).Item("approved")) Then

            With dataset.Tables(0).Rows(0)
                ' The two values are compared through late binding on Object, so COUNT and SUM are
                ' compared as numbers. For example, 3 parts with 2 approved returns the "remain to
                ' be approved" message, while 3 and 3 marks the header CLOSED.
                If .Item("totalparts") = .Item("approved") Then
                    Qstring = "update data_entryheader set entry_status = 'CLOSED' where  entry_no = @mentry_number"
                    DBCONN = New MySqlConnection(get_connection_string())
                    DBCOMM = New MySqlCommand(Qstring, DBCONN)
                    DBCOMM.CommandType = CommandType.Text
                    DBCOMM.Parameters.AddWithValue("@mentry_number", mentry_number)

                    Try
                    DBCONN.Open()
                    DBCOMM.ExecuteNonQuery()
                    Finally
                    DBCONN.Close()
                    End Try
                Else
                    close_entry = " Additonal part entries remain to be approved"
                End If
            End With
        Else
            close_entry = "Well this is embarassing - cannot locate selected entry header"
        End If
    End Function
    ''' <summary>
    ''' Lists every invoice_group that appears more than once in data_entry_summary for the entry,
    ''' one line per group. For example, group 4 appearing twice gives "Group No.4   2 groups"
    ''' followed by a newline. An empty string means no group is duplicated.
    ''' </summary>
    Function duplicated_groups(ByVal mentry_number As Long) As String
        Dim Qstring As String
        Dim dataset As DataSet

        duplicated_groups = ""

        Qstring = "SELECT invoice_group, count(invoice_group) as duplicates FROM data_entry_summary " & _
                    "where entry_no = @mentry_number " & _
                    " group by invoice_group  " & _
                    "having count(invoice_group)> 1 "

        dataset = DataAccessLayer.generic_dataset(DataAccessLayer.ReadOnly, Qstring, {"@mentry_number"}, {mentry_number})

        For Each drow As DataRow In dataset.Tables(0).Rows
            duplicated_groups = duplicated_groups & "Group No." & drow("invoice_group").ToString & "   " & drow("duplicates").ToString & " groups" & Environment.NewLine
        Next
    End Function

#End Region
End Module
