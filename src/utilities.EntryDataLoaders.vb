' Wraps stored-procedure and query calls as thin functions. Each one packs its arguments into two
' parallel String arrays, one of parameter names and one of values, and hands them to
' DataAccessLayer.generic_dataset along with a command type and a procedure name or SQL text; the
' rates call uses generic_selecter instead. Names and values are paired by position only, so entry
' k of one array must describe entry k of the other. Non-string arguments become text through
' Visual Basic's implicit conversions, and Date arguments go through convert_date_to_string first.
' IsOpen is the one helper that does not touch the database: it searches MDI child forms for a Tag
' and leaves the index it found in main.openmdiindex for callers to read afterwards.
Imports MySql.Data.MySqlClient.MySqlConnection
Imports MySql.Data.MySqlClient.MySqlCommand
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports DevExpress.XtraEditors
Imports System.Web.Mail
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Export
Imports DevExpress.Utils
Imports DevExpress.XtraPivotGrid.Data
Partial Module utilities
    Public Function show_source_documents() As DataSet
        ' Both arrays are declared with an upper bound of -1, which makes them zero-length, so
        ' sp_warehouse_source_documents is called with no parameters bound.
        Dim mparam_list(-1) As String
        Dim mvalue_list(-1) As String
        show_source_documents = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_warehouse_source_documents", mparam_list, mvalue_list)
        ' The arrays are cleared only after the DataSet has been stored in the function's return
        ' variable, so clearing them does not change what the caller receives.
        mparam_list = Nothing
        mvalue_list = Nothing
    End Function
    Public Function reset_entry_regimes(ByVal mentry_number As Long, ByVal mentry_code As String, ByVal mregime_code As String, ByVal mcpc_code As String, ByVal msocial_fee_code As String, ByVal madmin_fee_code As String) As DataSet
        Dim mparam_list() As String = {"moperation", "mentry_number", "mentry_code", "mregime_code", "mcpc_code", "msocial_fee_code", "madmin_fee_code"}
        ' The first value is always the fixed operation "REGIMES", so this wrapper cannot ask
        ' sp_reset_entry_regimes for any other operation. The Long entry number is converted to
        ' its digits, for example 10452 becomes "10452".
        Dim mvalue_list() As String = {"REGIMES", mentry_number, mentry_code, mregime_code, mcpc_code, msocial_fee_code, madmin_fee_code}
        reset_entry_regimes = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_reset_entry_regimes", mparam_list, mvalue_list)
        mparam_list = Nothing
        mvalue_list = Nothing
    End Function
    ''' <summary>
    ''' There is no As clause, so the function's return type is Object and callers get the
    ''' generic_dataset result without a static type. Any code that reads tables from it has to cast
    ''' it first.
    ''' </summary>
    Public Function entry_summary_items(ByVal moperation As String, ByVal minvoice_group As String, ByVal malternate_group As String, ByVal mdescription As String, ByVal mlicense_number As String, ByVal mpreceeding_code As String, ByVal mquantity As Decimal, ByVal mpackages As Integer, ByVal mgross_weight As Decimal, ByVal mnet_weight As Decimal, ByVal minvoice_amount As Decimal, ByVal mrecord_number As Double)
        Dim mparam_list() As String = {"moperation", "minvoice_group", "malternate_group", "mdescription", "mlicense_number", "mpreceeding_code", "mquantity", "mpackages", "mgross_weight", "mnet_weight", "minvoice_amount", "mrecord_number"}
        ' Decimal and Double arguments are turned into text by implicit conversion, which formats
        ' with the current culture. A quantity of 2.5 is sent as "2.5" under a culture that uses a
        ' period and as "2,5" under one that uses a comma, and the procedure receives that text as
        ' it is.
        Dim mvalue_list() As String = {moperation, minvoice_group, malternate_group, mdescription, mlicense_number, mpreceeding_code, mquantity, mpackages, mgross_weight, mnet_weight, minvoice_amount, mrecord_number}
        entry_summary_items = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_data_summary", mparam_list, mvalue_list)
        mparam_list = Nothing
        mvalue_list = Nothing
    End Function
    ''' <summary>
    ''' Returns True when any MDI child's Tag equals tag. main.openmdiindex is rewritten on every
    ''' match and the loop never exits early, so with children tagged "A", "B", "A" and a tag of "A"
    ''' the index ends at 2, the last match. When nothing matches, the result is False and
    ''' main.openmdiindex keeps whatever value it held before the call.
    ''' </summary>
    Public Function IsOpen(ByVal tag As String, ByVal callingform As Form) As Boolean
        Dim mopened As Boolean = False
        Dim findex As Integer = 0
        ' Only FormAlreNoMain is treated as the MDI parent whose own children are searched.
        ' Every other caller is searched through its parent.
        Select Case callingform.Name
            Case "FormAlreNoMain"
                ' When the parent has no MDI children the range is 0 To -1, so the loop body never
                ' runs and the function returns False.
                For findex = 0 To callingform.MdiChildren.Length - 1
                    ' Object.Equals compares values, so a child matches when its Tag holds a String
                    ' equal in text to tag, even one built at run time.
                    If (Object.Equals(callingform.MdiChildren(findex).Tag, tag)) Then
                        mopened = True
                        main.openmdiindex = findex
                    End If
                Next
            Case Else
                ' Any form not named FormAlreNoMain must be an MDI child here. Otherwise
                ' MdiParent is Nothing and this line throws.
                For findex = 0 To callingform.MdiParent.MdiChildren.Length - 1
                    ' This is the same match-and-record rule as the parent branch, applied to the
                    ' caller's parent's children, so the caller's own form is counted among them.
                    If (Object.Equals(callingform.MdiParent.MdiChildren(findex).Tag, tag)) Then
                        mopened = True
                        main.openmdiindex = findex
                    End If
                Next
        End Select
        Return mopened
    End Function
    ''' <summary>
    ''' Like entry_summary_items, this function has no As clause, so it returns Object and callers
    ''' must cast the result to a DataSet to use it.
    ''' </summary>
    Public Function entry_costing_editor(ByVal moperation As String, ByVal mentry_no As Long, ByVal mscope As String, ByVal mdocument_number As String, ByVal mcost As Decimal, ByVal mratio As Decimal, ByVal mcalculation_mode As String, ByVal mitem_code As String, ByVal mrecord_number As Double, ByVal mentry_line_number As Decimal, ByVal mexchlossrate As Decimal)
        Dim mparam_list() As String = {"moperation", "mentry_no", "mscope", "mdocument_number", "mcost", "mratio", "mcalculation_mode", "mitem_code", "mrecord_number", "mentry_line_number", "mexchlossrate"}
        ' mentry_line_number is a Decimal and keeps its scale when turned into text, so 3.0D is
        ' sent as "3.0" and not "3". mrecord_number is a Double and is formatted as a Double.
        Dim mvalue_list() As String = {moperation, mentry_no, mscope, mdocument_number, mcost, mratio, mcalculation_mode, mitem_code, mrecord_number, mentry_line_number, mexchlossrate}
        entry_costing_editor = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_data_entry_costings", mparam_list, mvalue_list)
        mparam_list = Nothing
        mvalue_list = Nothing
    End Function
    ''' <summary>
    ''' Runs plain SQL text, not a stored procedure. Because the two arrays are zero-length, no
    ''' parameters are bound, and the query returns every row and column of master_warehouse.
    ''' </summary>
    Public Function get_warehouse_contents() As DataSet
        Dim mparam_list(-1) As String
        Dim mvalue_list(-1) As String
        get_warehouse_contents = DataAccessLayer.generic_dataset(CommandType.Text, "select * from master_warehouse", mparam_list, mvalue_list)
    End Function
    Public Function check_stock_number(ByVal mstock_number As String) As DataSet
        ' The stock number is sent as the only parameter, under the name mstock_number, to
        ' sp_inventory_search.
        Dim mparam_list() As String = {"mstock_number"}
        Dim mvalue_list() As String = {mstock_number}
        check_stock_number = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_inventory_search", mparam_list, mvalue_list)
        mparam_list = Nothing
        mvalue_list = Nothing
    End Function
    ''' <summary>
    ''' Sends every ledger field to sp_data_warehouse_ledger in a single call. moperation is passed
    ''' through unchanged, so this one wrapper serves whatever operations that procedure accepts. To
    ''' add a field, insert its name and its value at the same index in both arrays; a mismatch
    ''' shifts every later value onto the wrong parameter name.
    ''' </summary>
    Public Function update_warehouse_contents(ByVal moperation As String, ByVal mcurrent_user As String, ByVal mentry_no As Integer, ByVal mstock_no As String, ByVal mtariff_no As String, ByVal mquantity As Decimal, ByVal mdescription As String, ByVal mpackages As Integer, ByVal mgross_weight As Decimal, ByVal mnet_weight As Decimal, ByVal mpackage_code As String, ByVal minvoice_amount As Decimal, ByVal madditional_charge As Decimal, ByVal mdiscount As Decimal, ByVal mcurrency_code As String, ByVal mregime_code As String, ByVal mcpc_code As String, ByVal mprocedure_code As String, ByVal msuppl_weight As Decimal, ByVal msuppl_desc As String, ByVal mentry_code As String, ByVal mentry_group As Integer, ByVal mcountry_code As String, ByVal minvoice_number As String, ByVal minvoice_page As Integer, ByVal mlicense_number As String, ByVal mrecord_number As Integer, ByVal mline_number As Integer, ByVal mid_rate As Decimal, ByVal mgst_rate As Decimal, ByVal met_rate As Decimal, ByVal mrrd_rate As Decimal, ByVal mrrd_mode As String, ByVal mrrd_unit As Decimal, ByVal mnatl_status As String, ByVal msuppl_weight_unit As String, ByVal mpacking_list As Decimal, ByVal mid_taxes As Decimal, ByVal mgst_taxes As Decimal, ByVal met_taxes As Decimal, ByVal mrrd_taxes As Decimal, ByVal mcif_value As Decimal, ByVal mfreight As Decimal, ByVal mid_rate_exemption As Decimal, ByVal mgst_rate_exemption As Decimal, ByVal met_rate_exemption As Decimal, ByVal mrrd_rate_exemption As Decimal, ByVal mcalculation_mode As String, ByVal mselection As String, ByVal mec_code As String, ByVal mtemp_1 As String, ByVal msuppl_qty As Decimal, ByVal mvin_number As String, ByVal mvehicle_year As String, ByVal mvehicle_make As String, ByVal mvehicle_color As String, ByVal mvehicle_mileage As String, ByVal mvehicle_gvw As Decimal, ByVal mvehicle_enginecapacity As String, ByVal mvehicle_class As String, ByVal mvehicle_passengers As Integer, ByVal mvehicle_license As String, ByVal mbill_of_sale As String, ByVal mvehicle_price As Decimal, ByVal minsurance As Decimal, ByVal mvehicle_type As String, ByVal mengine_size As String, ByVal minvoice_date As Date, ByVal msocial_fee As Decimal, ByVal madmin_fee As Decimal, ByVal malternate_group As Integer, ByVal mlocal_cost_global As Decimal, ByVal mlocal_cost_item As Decimal, ByVal mdrayage As Decimal, ByVal mother As Decimal, ByVal massessment_number As String, ByVal massessment_date As Date, ByVal mwarehouse_code As String, ByVal mbonding_number As Long, ByVal mquantity_out As Integer, ByVal msupplier_code As String, ByVal mrepacking_quantity As Integer) As DataSet
        Dim mparam_list() As String = {"moperation", "mcurrent_user", "mentry_no", "mstock_no", "mtariff_no", "mquantity", "mdescription", "mpackages", "mgross_weight", "mnet_weight", "mpackage_code", "minvoice_amount", "madditional_charge", "mdiscount", "mcurrency_code", "mregime_code", "mcpc_code", "mprocedure_code", "msuppl_weight", "msuppl_desc", "mentry_code", "mentry_group", "mcountry_code", "minvoice_number", "minvoice_page", "mlicense_number", "mrecord_number", "mline_number", "mid_rate", "mgst_rate", "met_rate", "mrrd_rate", "mrrd_mode", "mrrd_unit", "mnatl_status", "msuppl_weight_unit", "mpacking_list", "mid_taxes", "mgst_taxes", "met_taxes", "mrrd_taxes", "mcif_value", "mfreight", "mid_rate_exemption", "mgst_rate_exemption", "met_rate_exemption", "mrrd_rate_exemption", "mcalculation_mode", "mselection", "mec_code", "mtemp_1", "msuppl_qty", "mvin_number", "mvehicle_year", "mvehicle_make", "mvehicle_color", "mvehicle_mileage", "mvehicle_gvw", "mvehicle_enginecapacity", "mvehicle_class", "mvehicle_passengers", "mvehicle_license", "mbill_of_sale", "mvehicle_price", "minsurance", "mvehicle_type", "mengine_size", "minvoice_date", "msocial_fee", "madmin_fee", "malternate_group", "mlocal_cost_global", "mlocal_cost_item", "mdrayage", "mother", "massessment_number", "massessment_date", "mwarehouse_code", "mbonding_number", "mquantity_out", "msupplier_code", "mrepacking_quantity"}
        ' Only minvoice_date and massessment_date go through convert_date_to_string. Every other
        ' non-string value, including the Long mbonding_number and the Decimal rates, taxes and
        ' weights, is converted implicitly with current-culture formatting.
        Dim mvalue_list() As String = {moperation, mcurrent_user, mentry_no, mstock_no, mtariff_no, mquantity, mdescription, mpackages, mgross_weight, mnet_weight, mpackage_code, minvoice_amount, madditional_charge, mdiscount, mcurrency_code, mregime_code, mcpc_code, mprocedure_code, msuppl_weight, msuppl_desc, mentry_code, mentry_group, mcountry_code, minvoice_number, minvoice_page, mlicense_number, mrecord_number, mline_number, mid_rate, mgst_rate, met_rate, mrrd_rate, mrrd_mode, mrrd_unit, mnatl_status, msuppl_weight_unit, mpacking_list, mid_taxes, mgst_taxes, met_taxes, mrrd_taxes, mcif_value, mfreight, mid_rate_exemption, mgst_rate_exemption, met_rate_exemption, mrrd_rate_exemption, mcalculation_mode, mselection, mec_code, mtemp_1, msuppl_qty, mvin_number, mvehicle_year, mvehicle_make, mvehicle_color, mvehicle_mileage, mvehicle_gvw, mvehicle_enginecapacity, mvehicle_class, mvehicle_passengers, mvehicle_license, mbill_of_sale, mvehicle_price, minsurance, mvehicle_type, mengine_size, convert_date_to_string(minvoice_date), msocial_fee, madmin_fee, malternate_group, mlocal_cost_global, mlocal_cost_item, mdrayage, mother, massessment_number, convert_date_to_string(massessment_date), mwarehouse_code, mbonding_number, mquantity_out, msupplier_code, mrepacking_quantity}
        update_warehouse_contents = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_data_warehouse_ledger", mparam_list, mvalue_list)
        mparam_list = Nothing
        mvalue_list = Nothing
    End Function
    Public Function maintain_entry_ratio(ByVal moperation As String, ByVal mentry_number As Integer, ByVal minvoice_number As String) As DataSet
        ' The entry number is sent under the name "mentry_no", not under the VB parameter name
        ' mentry_number. The procedure sees only the names in mparam_list.
        Dim mparam_list() As String = {"moperation", "mentry_no", "minvoice_number"}
        Dim mvalue_list() As String = {moperation, mentry_number, minvoice_number}
        maintain_entry_ratio = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_entry_ratio", mparam_list, mvalue_list)
        mparam_list = Nothing
        mvalue_list = Nothing
    End Function
    ''' <summary>
    ''' The function name is spelled "tranfers" while the procedure it calls is
    ''' sp_maintain_data_transfers, so callers must use the function's spelling. The server,
    ''' database, user, table and query text are only packed as parameter values here; no connection
    ''' is opened with them in this function.
    ''' </summary>
    Public Function maintain_data_tranfers(ByVal moperation As String, ByVal mserver_name As String, ByVal mdatabase_name As String, ByVal muser_name As String, ByVal mtable_name As String, ByVal mquery_string As String) As DataSet
        Dim mparam_list() As String = {"moperation", "mserver_name", "mdatabase_name", "muser_name", "mtable_name", "mquery_string"}
        Dim mvalue_list() As String = {moperation, mserver_name, mdatabase_name, muser_name, mtable_name, mquery_string}
        maintain_data_tranfers = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_maintain_data_transfers", mparam_list, mvalue_list)
        mparam_list = Nothing
        mvalue_list = Nothing
    End Function
    ''' <summary>
    ''' Goes through DataAccessLayer.generic_selecter, with 4 as its first argument in place of a
    ''' CommandType, and returns a DataTable instead of a DataSet. msocial_fee and madmin_fee are
    ''' taken as Strings and sent unchanged, while the rates are Decimals or Integers and are
    ''' converted implicitly.
    ''' </summary>
    Public Function sp_cat_rates(ByVal moperation As String, ByVal mtariff As String, ByVal magreement_code As String, ByVal mid_rate As Decimal, ByVal met_rate As Decimal, ByVal mrrdrate_id As Integer, ByVal mgst_rate As Decimal, ByVal mtax_status As String, ByVal msocial_fee As String, ByVal madmin_fee As String, ByVal mexcise_rate As Integer, ByVal mperformed_by As String) As DataTable
        Dim mparam_list() As String = {"moperation", "mtariff", "magreement_code", "mid_rate", "met_rate", "mrrdrate_id", "mgst_rate", "mtax_status", "msocial_fee", "madmin_fee", "mexcise_rate", "mperformed_by"}
        Dim mvalue_list() As String = {moperation, mtariff, magreement_code, mid_rate, met_rate, mrrdrate_id, mgst_rate, mtax_status, msocial_fee, madmin_fee, mexcise_rate, mperformed_by}
        sp_cat_rates = DataAccessLayer.generic_selecter(4, "sp_cat_rates", mparam_list, mvalue_list)
    End Function
    ''' <summary>
    ''' Sends the whole entry header in one call. mentrynumber goes out as "mentry_no", the same
    ''' procedure parameter name the loader wrappers use, so all of them address the entry under one
    ''' name.
    ''' </summary>
    Public Function sp_data_entryheader(ByVal moperation As String, ByVal mentrynumber As Integer, ByVal mtransaction_type As String, ByVal mcountry_origin As String, ByVal mimporter_code As String, ByVal msupplier_code As String, ByVal mdefault_currency As String, ByVal mdeclaration_type As String, ByVal mlast_port As String, ByVal mdelivery_term As String, ByVal mbank_branch As String, ByVal mpayment_term As String, ByVal mgoods_location As String, ByVal mcustoms_office As String, ByVal mdeclarant_code As String, ByVal mloading_port As String, ByVal mdischarge_place As String, ByVal mmanifest_reference As String, ByVal minvoice_number As String, ByVal mreference_number As String, ByVal marrival_date As Date, ByVal minvoice_date As Date, ByVal mdocument_date As Date, ByVal minventory_mode As String, ByVal mcreated_by As String, ByVal mdate_created As Date, ByVal mused_by As String, ByVal mvessel_code As String, ByVal mentry_status As String, ByVal mfob_xch_rate As Decimal, ByVal magreement_code As String, ByVal mgrouping_mode As String, ByVal mdocument_type_code As String, ByVal mdocument_number As String, ByVal mcontainer_number As String, ByVal mdue_date As Date, ByVal mcargo_description As String, ByVal mrepresentative As String, ByVal mdestination As String, ByVal mfinancial_id As Integer, ByVal musername As String, ByVal mloss_rate As Decimal, ByVal mcomments As String, ByVal mdefault_lancurrency As String, ByVal mlanrate As Decimal, ByVal mconsign_descrip As String, ByVal mactual_drop_off As Date, ByVal mmaster_document As String, ByVal mdeparture_date As Date, ByVal mbol_nature_code As String, ByVal mbol_type_code As String, ByVal mbol_freight_code As String, ByVal mvoyage As String, ByVal mmaster_start_number As Integer, ByVal mtotal_weight As Decimal, ByVal mtotal_packages As Integer, ByVal mcontainer_count As Integer) As DataSet
        ' The first name here is "moperation_type", not the "moperation" the other wrappers send,
        ' and the value of mdefault_lancurrency is sent as "mlancurrency". Renaming a VB parameter
        ' changes nothing for the procedure; only these strings count.
        Dim mparam_list() As String = {"moperation_type", "mentry_no", "mtransaction_type", "mcountry_origin", "mimporter_code", "msupplier_code", "mdefault_currency", "mdeclaration_type", "mlast_port", "mdelivery_term", "mbank_branch", "mpayment_term", "mgoods_location", "mcustoms_office", "mdeclarant_code", "mloading_port", "mdischarge_place", "mmanifest_reference", "minvoice_number", "mreference_number", "marrival_date", "minvoice_date", "mdocument_date", "minventory_mode", "mcreated_by", "mdate_created", "mused_by", "mvessel_code", "mentry_status", "mfob_xch_rate", "magreement_code", "mgrouping_mode", "mdocument_type_code", "mdocument_number", "mcontainer_number", "mdue_date", "mcargo_description", "mrepresentative", "mdestination", "mfinancial_id", "musername", "mloss_rate", "mcomments", "mlancurrency", "mlanrate", "mconsign_descrip", "mactual_drop_off", "mmaster_document", "mdeparture_date", "mbol_nature_code", "mbol_type_code", "mbol_freight_code", "mvoyage", "mmaster_start_number", "mtotal_weight", "mtotal_packages", "mcontainer_count"}
        ' Seven dates go through convert_date_to_string: arrival, invoice, document, creation,
        ' due, actual drop-off and departure. All other non-string values, such as mfob_xch_rate
        ' and mlanrate, are converted implicitly.
        Dim mvalue_list() As String = {moperation, mentrynumber, mtransaction_type, mcountry_origin, mimporter_code, msupplier_code, mdefault_currency, mdeclaration_type, mlast_port, mdelivery_term, mbank_branch, mpayment_term, mgoods_location, mcustoms_office, mdeclarant_code, mloading_port, mdischarge_place, mmanifest_reference, minvoice_number, mreference_number, convert_date_to_string(marrival_date), convert_date_to_string(minvoice_date), convert_date_to_string(mdocument_date), minventory_mode, mcreated_by, convert_date_to_string(mdate_created), mused_by, mvessel_code, mentry_status, mfob_xch_rate, magreement_code, mgrouping_mode, mdocument_type_code, mdocument_number, mcontainer_number, convert_date_to_string(mdue_date), mcargo_description, mrepresentative, mdestination, mfinancial_id, musername, mloss_rate, mcomments, mdefault_lancurrency, mlanrate, mconsign_descrip, convert_date_to_string(mactual_drop_off), mmaster_document, convert_date_to_string(mdeparture_date), mbol_nature_code, mbol_type_code, mbol_freight_code, mvoyage, mmaster_start_number, mtotal_weight, mtotal_packages, mcontainer_count}
        sp_data_entryheader = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_data_entryheader", mparam_list, mvalue_list)
    End Function
    Public Function sp_data_entry_items_loader(ByVal moperation As String, ByVal mentry_no As Integer, ByVal mrecord_number As Integer, ByVal minvoice_number As String, ByVal madditional_ratio As Decimal, ByVal mentry_code As String) As DataSet
        ' mrecord_number is sent under the shorter name "mrecord". madditional_ratio is a Decimal
        ' and reaches the procedure as current-culture text.
        Dim mparam_list() As String = {"moperation", "mentry_no", "mrecord", "minvoice_number", "madditional_ratio", "mentry_code"}
        Dim mvalue_list() As String = {moperation, mentry_no, mrecord_number, minvoice_number, madditional_ratio, mentry_code}
        sp_data_entry_items_loader = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_data_entry_items_loader", mparam_list, mvalue_list)
    End Function

    Public Function sp_data_entryheader_loader(ByVal moperation As String, ByVal mentrynumber As Integer, ByVal musername As String, ByVal msubentry As Integer) As DataSet
        ' musername is sent as "mcreated_by", so inside the procedure the value is known by that
        ' name. The Integer msubentry is sent as its digits.
        Dim mparam_list() As String = {"moperation", "mentry_no", "mcreated_by", "msubentry"}
        Dim mvalue_list() As String = {moperation, mentrynumber, musername, msubentry}
        sp_data_entryheader_loader = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_data_entryheader_loader", mparam_list, mvalue_list)
        mparam_list = Nothing
        mvalue_list = Nothing
    End Function
    ''' <summary>
    ''' mentry_no is a String here, while the other wrappers take the entry number as an Integer or
    ''' Long. It is passed through unchanged, so no numeric formatting is applied.
    ''' </summary>
    Public Function sp_get_entry_line(ByVal moperation As String, ByVal mrecord_number As Integer, ByVal mline_number As Integer, ByVal minvoice_number As String, ByVal mentry_no As String) As DataSet
        Dim mparam_list() As String = {"moperation", "mrecord_number", "mline_number", "minvoice_number", "mentry_no"}
        Dim mvalue_list() As String = {moperation, mrecord_number, mline_number, minvoice_number, mentry_no}
        sp_get_entry_line = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_get_entry_line", mparam_list, mvalue_list)
        mparam_list = Nothing
        mvalue_list = Nothing
    End Function
    Public Function sp_payment_statistics(ByVal moperation As String, ByVal mstarting_date As Date, ByVal mending_date As Date) As DataSet
        Dim mparam_list() As String = {"moperation", "mstarting_date", "mending_date"}
        ' Both ends of the range go through convert_date_to_string and not through implicit
        ' Date-to-String conversion, so the procedure receives them in that function's text form.
        Dim mvalue_list() As String = {moperation, convert_date_to_string(mstarting_date), convert_date_to_string(mending_date)}
        sp_payment_statistics = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_payment_statistics", mparam_list, mvalue_list)
        mparam_list = Nothing
        mvalue_list = Nothing
    End Function
    Public Function sp_generic_xml_selection(ByVal mentry_no As Integer) As DataSet
        Dim mparam_list() As String = {"mentry_no"}
        ' The Integer entry number becomes plain digits, for example 305 becomes "305", and is
        ' sent as the only parameter to sp_generic_xml_selection.
        Dim mvalue_list() As String = {mentry_no}
        sp_generic_xml_selection = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_generic_xml_selection", mparam_list, mvalue_list)
        mparam_list = Nothing
        mvalue_list = Nothing
    End Function

End Module
