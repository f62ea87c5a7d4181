' Wraps database stored procedures used in customs entry work and fills the main form's tariff and
' item fields. Most functions build two parallel string arrays, one of procedure parameter names
' and one of values in the same positions, and hand them with a procedure name to
' DataAccessLayer.generic_dataset, returning whatever DataSet it produces. Numeric and date
' arguments become strings when placed in the value arrays, so the procedure receives text for
' every parameter. construct_preceeding builds a reference string without touching the database.
' load_main_rates and load_main_other copy a lookup result or individual values onto FrmMain
' controls. The module holds no state of its own between calls.
Imports System.Net.Mail
Imports System.Data
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports System.Management

Imports DevExpress.Utils
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraEditors.Registrator
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.XtraPivotGrid
Partial Module utilities


    ''' <summary>
    ''' Sends the catalogue of default entry settings to sp_cat_default_values, with moperation
    ''' choosing what the procedure does. The 59 arguments map to the 59 names below by array
    ''' position, so adding or moving a parameter means editing both arrays at the same index. The
    ''' name strings are what bind to the procedure, not the VB argument names. For example,
    ''' mcustomer_name is sent as "mcustomer" and mtransaction_id as "mfinancial_id".
    ''' </summary>
    Public Function sp_cat_default_values(ByVal moperation As String, ByVal mcustomer_name As String, ByVal mbusiness_address As String, ByVal mcity As String, ByVal mtelephone As String, ByVal mcellular As String, ByVal memail_address As String, ByVal mentry_type As String, ByVal mcountry_code As String, ByVal mimporter_code As String, ByVal msupplier_code As String, ByVal mcurrency_code As String, ByVal mregimes As String, ByVal mloading_port As String, ByVal mprevious_port As String, ByVal mdelivery_terms As String, ByVal mbank_code As String, ByVal mpayment_terms As String, ByVal mgoods_location As String, ByVal moffice_code As String, ByVal mdeclarants As String, ByVal mgrouping_mode As String, ByVal mfilter_text As String, ByVal mvehicle_type As String, ByVal mdestination_code As String, ByVal mcustoms_name As String, ByVal mloss As Decimal, ByVal mtransaction_id As Integer, ByVal mvessels As String, ByVal mdischarge_place As String, ByVal mcpc_code As String, ByVal mdepartments As String, ByVal mpackage_type As String, ByVal mec_code As String, ByVal mgeneralprocedure As String, ByVal mcatalogue As String, ByVal mnetweight As Decimal, ByVal mgrossweight As Decimal, ByVal mtariffnumber As String, ByVal mregimes_code As String, ByVal mwarehouse_code As String, ByVal magreement_code As String, ByVal mshipment_document As String, ByVal masycuda_path As String, ByVal malreno_path As String, ByVal mline_length As Integer, ByVal mfrombond_supplier As String, ByVal mfrombond_vessel As String, ByVal mexport_path As String, ByVal mperformed_by As String, ByVal mlan_exchange As Decimal, ByVal mthird_schedule As Decimal, ByVal mwarehouse_limit_days As Integer, ByVal mbol_type_code As String, ByVal mbol_nature_code As String, ByVal mbol_freight_code As String, ByVal msocial_fee_code As String, ByVal minclude_landing As String, ByVal madmin_fee_code As String) As DataSet
        ' Position-matched with mselectedvalue below. A mismatch in length or order would pair a
        ' value with the wrong procedure parameter, not raise a compile error.
        Dim mselectedparameter() As String = {"moperation_type", "mcustomer", "mbusinessaddress", "mcity", "mofficetelephone", "mcellular", "memailaddress", "mtransactiontype", "mcountry_code", "mimporter_code", "msupplier_code", "mdefault_currency", "mdeclaration_code", "mloading_code", "mlastport_code", "mdelivery_code", "mbranch_code", "mpayment_code", "mgoods_location_code", "moffice_code", "mdeclarant_code", "mgrouping_mode", "mfile_filter", "mvehicletype_code", "mdestination", "mcustoms_department", "mloss_of_exchange", "mfinancial_id", "mvessel_code", "mdischarge_place", "mcpc_code", "minv_department_code", "minv_package_code", "minv_ec_code", "minv_general_code", "minv_catalogue_code", "minv_net_weight", "minv_gross_weight", "minv_tariff_number", "mregime_code", "mwarehouse_code", "magreement_code", "mshipment_docs", "masycuda_path", "malreno_path", "mline_length", "mfrombond_supplier", "mfrombond_vessel", "mexport_path", "mperformed_by", "lan_exchange", "mthird_schedule", "mwarehouse_limit_days", "mbol_type_code", "mbol_nature_code", "mbol_freight_code", "msocial_fee_code", "minclude_landing", "madmin_fee_code"}
        ' Decimal and Integer arguments such as mloss, mline_length and mwarehouse_limit_days are
        ' implicitly converted to strings here, using the current culture's number formatting.
        Dim mselectedvalue() As String = {moperation, mcustomer_name, mbusiness_address, mcity, mtelephone, mcellular, memail_address, mentry_type, mcountry_code, mimporter_code, msupplier_code, mcurrency_code, mregimes, mloading_port, mprevious_port, mdelivery_terms, mbank_code, mpayment_terms, mgoods_location, moffice_code, mdeclarants, mgrouping_mode, mfilter_text, mvehicle_type, mdestination_code, mcustoms_name, mloss, mtransaction_id, mvessels, mdischarge_place, mcpc_code, mdepartments, mpackage_type, mec_code, mgeneralprocedure, mcatalogue, mnetweight, mgrossweight, mtariffnumber, mregimes_code, mwarehouse_code, magreement_code, mshipment_document, masycuda_path, malreno_path, mline_length, mfrombond_supplier, mfrombond_vessel, mexport_path, mperformed_by, mlan_exchange, mthird_schedule, mwarehouse_limit_days, mbol_type_code, mbol_nature_code, mbol_freight_code, msocial_fee_code, minclude_landing, madmin_fee_code}

        Dim mydataset As DataSet
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_cat_default_values", mselectedparameter, mselectedvalue)
        ' Clears the local array references after the call. The DataSet already returned by
        ' generic_dataset does not depend on them.
        mselectedparameter = Nothing
        mselectedvalue = Nothing
        Return mydataset
    End Function

    ''' <summary>
    ''' Declared without an As clause, so it returns Object holding the DataSet. Callers that need
    ''' DataSet members must cast it or rely on late binding.
    ''' </summary>
    Public Function sp_reset_entry_invoices(ByVal moperation As String, ByVal minvoice_number As String, ByVal mpurchase_order As String, ByVal minvoice_date As Date, ByVal minvoice_page As Integer, ByVal mstarting_line As Integer, ByVal mending_line As Integer, ByVal mentry_no As Integer, ByVal msequence As Integer)
        Dim mselectedparameter() As String = {"moperation", "minvoice_number", "mpurchase_order", "minvoice_date", "minvoice_page", "mstarting_line", "mending_line", "mentry_no", "msequence"}
        ' The invoice date goes through utilities.convert_date_to_string rather than implicit
        ' conversion, so the procedure gets whatever text format that helper produces. The integer
        ' page, line range, entry and sequence values are converted implicitly.
        Dim mselectedvalue() As String = {moperation, minvoice_number, mpurchase_order, utilities.convert_date_to_string(minvoice_date), minvoice_page, mstarting_line, mending_line, mentry_no, msequence}
        Dim mydataset As DataSet
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_reset_entry_invoices", mselectedparameter, mselectedvalue)
        mselectedparameter = Nothing
        mselectedvalue = Nothing
        Return mydataset
    End Function
    ''' <summary>
    ''' Returns Object, like sp_reset_entry_invoices. The procedure receives a single parameter,
    ''' "moperation", so its behaviour is selected by that value alone.
    ''' </summary>
    Public Function sp_reset_entry_tariff(ByVal moperation As String, ByVal mentry_no As Integer, ByVal mstarting_line As Integer, ByVal mending_line As Integer, ByVal mtariff_number As String)
        Dim mselectedparameter() As String = {"moperation"}
        Dim mselectedvalue() As String = {moperation}
        Dim mydataset As DataSet
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_reset_entry_tariff", mselectedparameter, mselectedvalue)
        mselectedparameter = Nothing
        mselectedvalue = Nothing
        Return mydataset
    End Function
    ''' <summary>
    ''' Inserts, updates or otherwise handles one purchase order line through
    ''' sp_data_purchase_order_items, chosen by mcurrent_operation. mrowid identifies the existing
    ''' row. The procedure name differs from the function name, so search for the procedure text
    ''' when tracing calls.
    ''' </summary>
    Public Function update_order_item(ByVal mcurrent_operation As String, ByVal m_order As Integer, ByVal mstock_no As String, ByVal mquantity As Integer, ByVal mprice As Decimal, ByVal musername As String, ByVal mimport_duty As Decimal, ByVal mgst As Decimal, ByVal mrrd As Decimal, ByVal met As Decimal, ByVal mreceived As Integer, ByVal mtariff_no As String, ByVal mrowid As Long, ByVal mbonded As String, ByVal mexcise_duty As Integer, ByVal mpackage_code As String, ByVal magreement_code As String, ByVal mgross_weight As Decimal, ByVal mnet_weight As Decimal, ByVal mline_no As Integer) As DataSet
        Dim mydataset As DataSet
        ' mexcise_duty is bound under the name "mexcise" and m_order under "morder_number". Keep
        ' these spellings if the procedure's parameters are unchanged.
        Dim mselectedparameter() As String = {"moperation", "morder_number", "mstock_no", "mquantity", "mprice", "musername", "mimport_duty", "mgst", "mrrd", "met", "mreceived", "mtariff_no", "mrowid", "mbonded", "mexcise", "mpackage_code", "magreement_code", "mgross_weight", "mnet_weight", "mline_no"}
        Dim mselectedvalue() As String = {mcurrent_operation, m_order, mstock_no, mquantity, mprice, musername, mimport_duty, mgst, mrrd, met, mreceived, mtariff_no, mrowid, mbonded, mexcise_duty, mpackage_code, magreement_code, mgross_weight, mnet_weight, mline_no}
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_data_purchase_order_items", mselectedparameter, mselectedvalue)
        mselectedparameter = Nothing
        mselectedvalue = Nothing
        Return mydataset
    End Function
    ''' <summary>
    ''' Writes extra header charges for an entry: insurance, freight, drayage, other charges and
    ''' landing charge, each with its own exchange rate and currency. It also writes the grouping
    ''' mode and mbz_ratio. It returns Object because no return type is declared.
    ''' </summary>
    Public Function sp_write_header_additional(ByVal mentry_number As Integer, ByVal minsurance As Decimal, ByVal mfreight As Decimal, ByVal mdrayage As Decimal, ByVal mother_charges As Decimal, ByVal mlanding_charge As Decimal, ByVal mdrayage_xch_rate As Decimal, ByVal moth_xch_rate As Decimal, ByVal mlan_xch_rate As Decimal, ByVal mdra_xch_currency As String, ByVal moth_xch_currency As String, ByVal mlan_xch_currency As String, ByVal mgrouping_mode As String, ByVal mbz_ratio As Decimal)
        Dim mselectedparameter() As String = {"mentry_number", "minsurance", "mfreight", "mdrayage", "mother_charges", "mlanding_charge", "mdrayage_xch_rate", "moth_xch_rate", "mlan_xch_rate", "mdra_xch_currency", "moth_xch_currency", "mlan_xch_currency", "mgrouping_mode", "mbz_ratio"}
        ' Each charge and its rate stay in the same relative position as the names above. For
        ' example, index 6 pairs mdrayage_xch_rate with "mdrayage_xch_rate" and index 9 pairs
        ' mdra_xch_currency with "mdra_xch_currency".
        Dim mselectedvalue() As String = {mentry_number, minsurance, mfreight, mdrayage, mother_charges, mlanding_charge, mdrayage_xch_rate, moth_xch_rate, mlan_xch_rate, mdra_xch_currency, moth_xch_currency, mlan_xch_currency, mgrouping_mode, mbz_ratio}
        Dim mydataset As DataSet
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_write_header_additional", mselectedparameter, mselectedvalue)
        mselectedparameter = Nothing
        mselectedvalue = Nothing
        Return mydataset
    End Function
    ''' <summary>
    ''' Maintains certificate rows for an entry via sp_data_entry_certificates. mentry_number is
    ''' sent as "mentry_no" and mcertificate_rowid as "mrowid". The Long arguments are converted to
    ''' text in the value array.
    ''' </summary>
    Public Function update_entry_certificate(ByVal moperation As String, ByVal mentry_number As Long, ByVal mentry_code As Long, ByVal mcertificate_code As String, ByVal mcertificate As String, ByVal musername As String, ByVal mcertificate_rowid As Long) As DataSet
        Dim mydataset As DataSet
        Dim mselectedparameter() As String = {"moperation", "mentry_no", "mentry_code", "mcertificate_code", "mcertificate", "musername", "mrowid"}
        Dim mselectedvalue() As String = {moperation, mentry_number, mentry_code, mcertificate_code, mcertificate, musername, mcertificate_rowid}
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_data_entry_certificates", mselectedparameter, mselectedvalue)
        Return mydataset
    End Function
    ''' <summary>
    ''' Maintains the vessel catalogue. musername is bound to the procedure parameter "mcreated_by",
    ''' while mperformed_by is sent separately under its own name.
    ''' </summary>
    Public Function sp_cat_vessels(ByVal moperation As String, ByVal mvessel_name As String, ByVal mcountry_code As String, ByVal mtransport_code As String, ByVal mvessel_code As String, ByVal musername As String, ByVal mperformed_by As String) As DataSet
        Dim mydataset As DataSet
        Dim mselectedparameter() As String = {"moperation", "mvessel_name", "mcountry_code", "mtransport_code", "mvessel_code", "mcreated_by", "mperformed_by"}
        Dim mselectedvalue() As String = {moperation, mvessel_name, mcountry_code, mtransport_code, mvessel_code, musername, mperformed_by}
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_cat_vessels", mselectedparameter, mselectedvalue)
        Return mydataset
    End Function
    ''' <summary>
    ''' Passes entry header updates such as manifest, vessel, supplier, container and document to
    ''' sp_data_entry_updater. msource_entry is sent alongside mentry_number, so the procedure
    ''' receives both entry numbers.
    ''' </summary>
    Public Function sp_data_entry_updater(ByVal moperation As String, ByVal mentry_number As Integer, ByVal mmanifest_number As String, ByVal mvessel_code As String, ByVal msupplier_code As String, ByVal mcreated_by As String, ByVal msource_entry As Integer, ByVal mcontainer As String, ByVal mdocument As String) As DataSet
        Dim mselectedparameter() As String = {"moperation", "mentry_number", "mmanifest_number", "mvessel_code", "msupplier_code", "mcreated_by", "msource_entry", "mcontainer", "mdocument"}
        Dim mselectedvalue() As String = {moperation, mentry_number, mmanifest_number, mvessel_code, msupplier_code, mcreated_by, msource_entry, mcontainer, mdocument}
        Dim mydataset As DataSet
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_data_entry_updater", mselectedparameter, mselectedvalue)
        Return mydataset
    End Function
    ''' <summary>
    ''' Looks up warehouse records for one stock number. moperation selects the query variant inside
    ''' sp_select_warehouse_records.
    ''' </summary>
    Public Function select_warehouse_records(ByVal moperation As String, ByVal mstock_no As String) As DataSet
        Dim mselectedparameter() As String = {"moperation", "mstock_no"}
        Dim mselectedvalue() As String = {moperation, mstock_no}
        Dim mydataset As DataSet
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_select_warehouse_records", mselectedparameter, mselectedvalue)
        mselectedparameter = Nothing
        mselectedvalue = Nothing
        Return mydataset
    End Function
    ''' <summary>
    ''' Builds a reference string from office, entry year, entry number and group, without database
    ''' access. Only the Year of mentry_date is used, so month, day and time are ignored.
    ''' </summary>
    Public Function construct_preceeding(ByVal moffice_code As String, ByVal mentry_date As DateTime, ByVal mentry_number As String, ByVal malt_group As Integer) As String
        Dim myresult As String
        Dim myyear As Integer = mentry_date.Year
        ' For example, office "X1", a date in year yyyy, entry "123" and group 2 give "X1 yyyy 123
        ' art.2". A Nothing office or entry number concatenates as an empty string, leaving only
        ' the separating spaces.
        myresult = moffice_code & " " & myyear.ToString & " " & mentry_number & " art." & malt_group.ToString
        Return myresult
    End Function
    ''' <summary>
    ''' Maintains case conversion records, each with a description, multiplier and divisor, keyed by
    ''' mrecord_number. It returns Object because no return type is declared.
    ''' </summary>
    Public Function sp_cat_case_conversions(ByVal moperation As String, ByVal mdescription As String, ByVal mmultiplier As Decimal, ByVal mrecord_number As Integer, ByVal mdivisor As Decimal)
        Dim mselectedparameter() As String = {"moperation", "mdescription", "mmultiplier", "mrecord_number", "mdivisor"}
        Dim mselectedvalue() As String = {moperation, mdescription, mmultiplier, mrecord_number, mdivisor}
        Dim mydataset As DataSet
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_cat_case_conversions", mselectedparameter, mselectedvalue)
        mselectedparameter = Nothing
        mselectedvalue = Nothing
        Return mydataset
    End Function
    ''' <summary>
    ''' Asks sp_calculate_item_count to recompute the item count for one entry, identified by both
    ''' entry number and entry code. The two Long values are converted to text.
    ''' </summary>
    Public Function update_item_count(ByVal mentry_number As Long, ByVal mentry_code As Long) As DataSet
        Dim mydataset As DataSet
        Dim mselectedparameter() As String = {"mentry_number", "mentry_code"}
        Dim mselectedvalue() As String = {mentry_number, mentry_code}
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_calculate_item_count", mselectedparameter, mselectedvalue)
        Return mydataset
    End Function
    ''' <summary>
    ''' Queries or maintains RRD rate data for a tariff number, with mrrd_rate_id and mrate_type
    ''' narrowing the request. It returns Object because no return type is declared.
    ''' </summary>
    Public Function sp_cat_rrd_utility(ByVal moperation As String, ByVal mtariff_number As String, ByVal mrrd_rate_id As Integer, ByVal mrate_type As String)
        Dim mselectedparameter() As String = {"moperation", "mtariff_number", "mrrd_rate_id", "mrate_type"}
        Dim mselectedvalue() As String = {moperation, mtariff_number, mrrd_rate_id, mrate_type}
        Dim mydataset As DataSet
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_cat_rrd_utility", mselectedparameter, mselectedvalue)
        mselectedparameter = Nothing
        mselectedvalue = Nothing
        Return mydataset
    End Function
    ''' <summary>
    ''' Sends one entry line's duty, ET and GST rates, its RRD and excise rate ids, tariff, RRD
    ''' mode, currency and exchange rate to sp_entry_verify_rates. mrecord_number picks the line
    ''' within entry mentry_no.
    ''' </summary>
    Public Function sp_entry_verify_rates(ByVal moperation As String, ByVal mentry_no As Integer, ByVal mrecord_number As Integer, ByVal mid_rate As Decimal, ByVal met_rate As Decimal, ByVal mgst_rate As Decimal, ByVal mrrdrate_id As Integer, ByVal mexciserate_id As Integer, ByVal mtariff_no As String, ByVal mrrd_mode As String, ByVal mcurrency_code As String, ByVal mexchange_rate As Decimal)
        Dim mselectedparameter() As String = {"moperation", "mentry_no", "mrecord_number", "mid_rate", "met_rate", "mgst_rate", "mrrdrate_id", "mexciserate_id", "mtariff_no", "mrrd_mode", "mcurrency_code", "mexchange_rate"}
        Dim mselectedvalue() As String = {moperation, mentry_no, mrecord_number, mid_rate, met_rate, mgst_rate, mrrdrate_id, mexciserate_id, mtariff_no, mrrd_mode, mcurrency_code, mexchange_rate}
        Dim mydataset As DataSet
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_entry_verify_rates", mselectedparameter, mselectedvalue)
        mselectedparameter = Nothing
        mselectedvalue = Nothing
        Return mydataset
    End Function
    ''' <summary>
    ''' Saves vehicle details for one record via sp_update_vehicle_information. Most fields arrive
    ''' as strings. mvehicle_gvw and mvehicle_price are Decimals and mvehicle_passengers is an
    ''' Integer, all converted to text in the value array below.
    ''' </summary>
    Public Function sp_update_vehicle_information(ByVal moperation As String, ByVal mvin_number As String, ByVal mvehicle_year As String, ByVal mvehicle_make As String, ByVal mvehicle_color As String, ByVal mvehicle_mileage As String, ByVal mvehicle_gvw As Decimal, ByVal mvehicle_enginecapacity As String, ByVal mvehicle_class As String, ByVal mvehicle_passengers As Integer, ByVal mvehicle_license As String, ByVal mbill_of_sale As String, ByVal mvehicle_price As Decimal, ByVal mvehicle_type As String, ByVal mengine_size As String, ByVal mrecord_number As Integer)
        Dim mselectedparameter() As String = {"moperation", "mvin_number", "mvehicle_year", "mvehicle_make", "mvehicle_color", "mvehicle_mileage", "mvehicle_gvw", "mvehicle_enginecapacity", "mvehicle_class", "mvehicle_passengers", "mvehicle_license", "mbill_of_sale", "mvehicle_price", "mvehicle_type", "mengine_size", "mrecord_number"}
        Dim mselectedvalue() As String = {moperation, mvin_number, mvehicle_year, mvehicle_make, mvehicle_color, mvehicle_mileage, mvehicle_gvw, mvehicle_enginecapacity, mvehicle_class, mvehicle_passengers, mvehicle_license, mbill_of_sale, mvehicle_price, mvehicle_type, mengine_size, mrecord_number}
        Dim mydataset As DataSet
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_update_vehicle_information", mselectedparameter, mselectedvalue)
        mselectedparameter = Nothing
        mselectedvalue = Nothing
        Return mydataset

    End Function
    ''' <summary>
    ''' Maintains consolidator importer name and address for an entry, identified by entry number,
    ''' entry code and mconsolidator_id, through sp_data_entry_consolidator.
    ''' </summary>
    Public Function sp_data_entry_consolidator(ByVal moperation As String, ByVal mentry_no As Integer, ByVal mentry_code As Integer, ByVal mimporter_name As String, ByVal mimporter_address As String, ByVal mconsolidator_id As Integer) As DataSet
        Dim mselectedparameter() As String = {"moperation", "mentry_no", "mentry_code", "mimporter_name", "mimporter_address", "mconsolidator_id"}
        Dim mselectedvalue() As String = {moperation, mentry_no, mentry_code, mimporter_name, mimporter_address, mconsolidator_id}
        Dim mydataset As DataSet
        mydataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_data_entry_consolidator", mselectedparameter, mselectedvalue)
        mselectedparameter = Nothing
        mselectedvalue = Nothing
        Return mydataset


    End Function
    ''' <summary>
    ''' Fills the tariff and rate fields of FrmMain from a tariff lookup result. It reads only the
    ''' first row of table 0 and binds table 1 to gridTariff. The DataSet must contain at least two
    ''' tables, and table 0 must have a row. Otherwise the indexing throws before any later field is
    ''' set.
    ''' </summary>
    Public Sub load_main_rates(ByVal mcalling_form As FrmMain, ByVal mydataset As DataSet)
        With mcalling_form
            ' ToString turns a DBNull column into an empty string, so a missing value clears the
            ' field rather than failing.
            .texttariffnumber.Text = mydataset.Tables(0).Rows(0)("tariff_no").ToString
            .texttariffdescription.Text = mydataset.Tables(0).Rows(0)("description").ToString
            .textrptunits.Text = mydataset.Tables(0).Rows(0)("rpt_unit").ToString
            .textidrate.Text = mydataset.Tables(0).Rows(0)("id_rate").ToString
            .textcalculationMode.Text = mydataset.Tables(0).Rows(0)("calculation_mode").ToString
            .textgstrate.Text = mydataset.Tables(0).Rows(0)("gst_rate").ToString
            .textetrate.Text = mydataset.Tables(0).Rows(0)("et_rate").ToString
            ' The lookup and rate editors get string EditValues here, not the column's native
            ' type.
            .lookupexcisetax.EditValue = mydataset.Tables(0).Rows(0)("excise_rate").ToString
            .textexrate.EditValue = mydataset.Tables(0).Rows(0)("ex_rate").ToString
            .textexcise_divisor.EditValue = mydataset.Tables(0).Rows(0)("ex_divisor").ToString
            .textex_symbol.EditValue = mydataset.Tables(0).Rows(0)("ex_symbol").ToString

            .lookuprrdtax.EditValue = mydataset.Tables(0).Rows(0)("rrdrate_id").ToString
            .textrrdcalculationMode.Text = mydataset.Tables(0).Rows(0)("rrd_base_mode").ToString
            .textunit.EditValue = mydataset.Tables(0).Rows(0)("rrd_units").ToString
            .textrrdrate.EditValue = mydataset.Tables(0).Rows(0)("rrd_rate_applicable").ToString
            .textsuppl_weight_unit.Text = mydataset.Tables(0).Rows(0)("supplementary1").ToString
            .textsupplDescription.Text = mydataset.Tables(0).Rows(0)("supplementary2").ToString
            ' Binding table 1 directly means later edits to that DataTable show in the grid, since
            ' the grid holds the table itself.
            .gridTariff.DataSource = mydataset.Tables(1)

        End With
    End Sub
    ''' <summary>
    ''' Copies item values supplied by the caller onto FrmMain's item entry fields. Numeric
    ''' arguments assigned to Text properties are converted implicitly using the current culture's
    ''' formatting.
    ''' </summary>
    Public Sub load_main_other(ByVal mcalling_form As FrmMain, ByVal mcurrency As String, ByVal mcurrent_rate As Decimal, ByVal mitem_name As String, ByVal mrepacking As Integer, ByVal mstockqty As Double, ByVal mpackagetype As String, ByVal mregime As String, ByVal mcpc As String, ByVal mprocedure As String, ByVal mcountry As String, ByVal mstock_number As String, ByVal mgross_weight As Decimal, ByVal mnet_weight As Decimal, ByVal msupplementaryqty As Decimal, ByVal minvoicequantity As Decimal, ByVal mfob_value As Decimal, ByVal mitem_invoice As String, ByVal mmultiple As String)
        With mcalling_form
            .cbocurrency.EditValue = mcurrency
            .textExchangeRate.EditValue = mcurrent_rate
            .textitemname.Text = mitem_name
            ' The repacking field is filled from mstockqty.
            .textrepacking.Text = mstockqty
            ' The package count always starts at zero, whatever the caller passes.
            .textpackages.Text = 0
            .cbopackages.EditValue = mpackagetype
            .textregime.Text = mregime
            .textcpc.Text = mcpc
            .textprocedure.Text = mprocedure
            .cbocountryofOrigin.EditValue = mcountry
            .textstocknumber.Text = mstock_number
            .textgrossweight.Text = mgross_weight
            .textnetweight.Text = mnet_weight
            .textsupplementaryqty.EditValue = msupplementaryqty
            .textinvoicequantity.EditValue = minvoicequantity
            ' Item cost and FOB value are both set from mfob_value, so the two fields start equal.
            .textitemcost.EditValue = mfob_value
            .textfobvalue.EditValue = mfob_value
            .textItemInvoice.Text = mitem_invoice
            .textmultiple.EditValue = mmultiple
            ' The vehicle type is always reset to "NON" when these item values are loaded.
            .cbo_cat_vehicletype.EditValue = "NON"

        End With
    End Sub

End Module
