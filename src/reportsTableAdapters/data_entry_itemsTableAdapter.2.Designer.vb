Namespace reportsTableAdapters
    
    Partial Public Class data_entry_itemsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "data_entry_items"
            tableMapping.ColumnMappings.Add("record_number", "record_number")
            tableMapping.ColumnMappings.Add("invoice_number", "invoice_number")
            tableMapping.ColumnMappings.Add("invoice_page", "invoice_page")
            tableMapping.ColumnMappings.Add("line_number", "line_number")
            tableMapping.ColumnMappings.Add("stock_no", "stock_no")
            tableMapping.ColumnMappings.Add("tariff_no", "tariff_no")
            tableMapping.ColumnMappings.Add("quantity", "quantity")
            tableMapping.ColumnMappings.Add("description", "description")
            tableMapping.ColumnMappings.Add("packages", "packages")
            tableMapping.ColumnMappings.Add("invoice_amount", "invoice_amount")
            tableMapping.ColumnMappings.Add("additional_charge", "additional_charge")
            tableMapping.ColumnMappings.Add("discount", "discount")
            tableMapping.ColumnMappings.Add("currency_code", "currency_code")
            tableMapping.ColumnMappings.Add("exchange_rate", "exchange_rate")
            tableMapping.ColumnMappings.Add("entry_group", "entry_group")
            tableMapping.ColumnMappings.Add("gross_weight", "gross_weight")
            tableMapping.ColumnMappings.Add("net_weight", "net_weight")
            tableMapping.ColumnMappings.Add("package_code", "package_code")
            tableMapping.ColumnMappings.Add("regime_code", "regime_code")
            tableMapping.ColumnMappings.Add("cpc_code", "cpc_code")
            tableMapping.ColumnMappings.Add("procedure_code", "procedure_code")
            tableMapping.ColumnMappings.Add("suppl_weight", "suppl_weight")
            tableMapping.ColumnMappings.Add("suppl_desc", "suppl_desc")
            tableMapping.ColumnMappings.Add("entry_code", "entry_code")
            tableMapping.ColumnMappings.Add("country_code", "country_code")
            tableMapping.ColumnMappings.Add("rpt_unit", "rpt_unit")
            tableMapping.ColumnMappings.Add("Preceeding_code", "Preceeding_code")
            tableMapping.ColumnMappings.Add("purchase_order", "purchase_order")
            tableMapping.ColumnMappings.Add("license_number", "license_number")
            tableMapping.ColumnMappings.Add("bond", "bond")
            tableMapping.ColumnMappings.Add("id_rate", "id_rate")
            tableMapping.ColumnMappings.Add("gst_rate", "gst_rate")
            tableMapping.ColumnMappings.Add("et_rate", "et_rate")
            tableMapping.ColumnMappings.Add("rrd_rate", "rrd_rate")
            tableMapping.ColumnMappings.Add("rrd_mode", "rrd_mode")
            tableMapping.ColumnMappings.Add("rrd_unit", "rrd_unit")
            tableMapping.ColumnMappings.Add("natl_status", "natl_status")
            tableMapping.ColumnMappings.Add("suppl_weight_unit", "suppl_weight_unit")
            tableMapping.ColumnMappings.Add("packing_list", "packing_list")
            tableMapping.ColumnMappings.Add("id_taxes", "id_taxes")
            tableMapping.ColumnMappings.Add("gst_taxes", "gst_taxes")
            tableMapping.ColumnMappings.Add("et_taxes", "et_taxes")
            tableMapping.ColumnMappings.Add("rrd_taxes", "rrd_taxes")
            tableMapping.ColumnMappings.Add("cif_value", "cif_value")
            tableMapping.ColumnMappings.Add("freight", "freight")
            tableMapping.ColumnMappings.Add("id_rate_exemption", "id_rate_exemption")
            tableMapping.ColumnMappings.Add("gst_rate_exemption", "gst_rate_exemption")
            tableMapping.ColumnMappings.Add("et_rate_exemption", "et_rate_exemption")
            tableMapping.ColumnMappings.Add("rrd_rate_exemption", "rrd_rate_exemption")
            tableMapping.ColumnMappings.Add("calculation_mode", "calculation_mode")
            tableMapping.ColumnMappings.Add("selection", "selection")
            tableMapping.ColumnMappings.Add("ec_code", "ec_code")
            tableMapping.ColumnMappings.Add("temp_1", "temp_1")
            tableMapping.ColumnMappings.Add("flagged", "flagged")
            tableMapping.ColumnMappings.Add("suppl_qty", "suppl_qty")
            tableMapping.ColumnMappings.Add("vin_number", "vin_number")
            tableMapping.ColumnMappings.Add("vehicle_year", "vehicle_year")
            tableMapping.ColumnMappings.Add("vehicle_make", "vehicle_make")
            tableMapping.ColumnMappings.Add("vehicle_color", "vehicle_color")
            tableMapping.ColumnMappings.Add("vehicle_gvw", "vehicle_gvw")
            tableMapping.ColumnMappings.Add("vehicle_EngineCapacity", "vehicle_EngineCapacity")
            tableMapping.ColumnMappings.Add("vehicle_class", "vehicle_class")
            tableMapping.ColumnMappings.Add("vehicle_passengers", "vehicle_passengers")
            tableMapping.ColumnMappings.Add("vehicle_license", "vehicle_license")
            tableMapping.ColumnMappings.Add("bill_of_sale", "bill_of_sale")
            tableMapping.ColumnMappings.Add("Vehicle_price", "Vehicle_price")
            tableMapping.ColumnMappings.Add("insurance", "insurance")
            tableMapping.ColumnMappings.Add("preceeding_code", "preceeding_code")
            tableMapping.ColumnMappings.Add("rrdrate_id", "rrdrate_id")
            tableMapping.ColumnMappings.Add("vehicle_mileage", "vehicle_mileage1")
            tableMapping.ColumnMappings.Add("vehicle_enginecapacity", "vehicle_enginecapacity")
            tableMapping.ColumnMappings.Add("vehicle_type", "vehicle_type")
            tableMapping.ColumnMappings.Add("engine_size", "engine_size")
            tableMapping.ColumnMappings.Add("invoice_date", "invoice_date")
            tableMapping.ColumnMappings.Add("social_fee", "social_fee")
            tableMapping.ColumnMappings.Add("admin_fee", "admin_fee")
            tableMapping.ColumnMappings.Add("alternate_group", "alternate_group")
            tableMapping.ColumnMappings.Add("local_cost_global", "local_cost_global")
            tableMapping.ColumnMappings.Add("local_cost_item", "local_cost_item")
            tableMapping.ColumnMappings.Add("drayage", "drayage")
            tableMapping.ColumnMappings.Add("other", "other")
            tableMapping.ColumnMappings.Add("supplier_code", "supplier_code")
            tableMapping.ColumnMappings.Add("bonding_number", "bonding_number")
            tableMapping.ColumnMappings.Add("cleared", "cleared")
            tableMapping.ColumnMappings.Add("exciserate_id", "exciserate_id")
            tableMapping.ColumnMappings.Add("excise_taxes", "excise_taxes")
            tableMapping.ColumnMappings.Add("excise_rate_exemption", "excise_rate_exemption")
            tableMapping.ColumnMappings.Add("excise_mode", "excise_mode")
            tableMapping.ColumnMappings.Add("excise_rate", "excise_rate")
            tableMapping.ColumnMappings.Add("excise_divisor", "excise_divisor")
            tableMapping.ColumnMappings.Add("source_entry", "source_entry")
            tableMapping.ColumnMappings.Add("upc_code", "upc_code")
            tableMapping.ColumnMappings.Add("error_comments", "error_comments")
            tableMapping.ColumnMappings.Add("supplier_fob", "supplier_fob")
            tableMapping.ColumnMappings.Add("entry_no", "entry_no1")
            tableMapping.ColumnMappings.Add("consolidator_id", "consolidator_id1")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `data_entry_items` WHERE ((`entry_no` = @Original_entry_no) AND (`sto"& _ 
                "ck_no` = @Original_stock_no) AND (`tariff_no` = @Original_tariff_no) AND (`quant"& _ 
                "ity` = @Original_quantity) AND (`description` = @Original_description) AND (`pac"& _ 
                "kages` = @Original_packages) AND (`gross_weight` = @Original_gross_weight) AND ("& _ 
                "`net_weight` = @Original_net_weight) AND (`package_code` = @Original_package_code"& _ 
                ") AND (`invoice_amount` = @Original_invoice_amount) AND (`additional_charge` = @"& _ 
                "Original_additional_charge) AND (`discount` = @Original_discount) AND (`currency"& _ 
                "_code` = @Original_currency_code) AND (`exchange_rate` = @Original_exchange_rate"& _ 
                ") AND (`regime_code` = @Original_regime_code) AND (`cpc_code` = @Original_cpc_co"& _ 
                "de) AND (`procedure_code` = @Original_procedure_code) AND (`suppl_weight` = @Ori"& _ 
                "ginal_suppl_weight) AND (`suppl_desc` = @Original_suppl_desc) AND (`entry_code` "& _ 
                "= @Original_entry_code) AND (`entry_group` = @Original_entry_group) AND (`countr"& _ 
                "y_code` = @Original_country_code) AND (`rpt_unit` = @Original_rpt_unit) AND (`pr"& _ 
                "eceeding_code` = @Original_preceeding_code) AND (`invoice_number` = @Original_in"& _ 
                "voice_number) AND (`invoice_page` = @Original_invoice_page) AND (`purchase_order"& _ 
                "` = @Original_purchase_order) AND (`license_number` = @Original_license_number) "& _ 
                "AND (`bond` = @Original_bond) AND (`record_number` = @Original_record_number) AND"& _ 
                " (`line_number` = @Original_line_number) AND (`id_rate` = @Original_id_rate) AND "& _ 
                "(`id_rate_exemption` = @Original_id_rate_exemption) AND (`calculation_mode` = @O"& _ 
                "riginal_calculation_mode) AND (`id_taxes` = @Original_id_taxes) AND (`gst_rate` "& _ 
                "= @Original_gst_rate) AND (`gst_rate_exemption` = @Original_gst_rate_exemption) A"& _ 
                "ND (`gst_taxes` = @Original_gst_taxes) AND (`et_rate` = @Original_et_rate) AND (`"& _ 
                "et_rate_exemption` = @Original_et_rate_exemption) AND (`et_taxes` = @Original_et_"& _ 
                "taxes) AND (`rrdrate_id` = @Original_rrdrate_id) AND (`rrd_rate` = @Original_rrd_"& _ 
                "rate) AND (`rrd_rate_exemption` = @Original_rrd_rate_exemption) AND (`rrd_mode` ="& _ 
                " @Original_rrd_mode) AND (`rrd_unit` = @Original_rrd_unit) AND (`rrd_taxes` = @Or"& _ 
                "iginal_rrd_taxes) AND (`natl_status` = @Original_natl_status) AND ((@IsNull_suppl"& _ 
                "_weight_unit = 1 AND `suppl_weight_unit` IS NULL) OR (`suppl_weight_unit` = @Ori"& _ 
                "ginal_suppl_weight_unit)) AND (`packing_list` = @Original_packing_list) AND (`ci"& _ 
                "f_value` = @Original_cif_value) AND (`freight` = @Original_freight) AND (`select"& _ 
                "ion` = @Original_selection) AND (`ec_code` = @Original_ec_code) AND (`temp_1` = @"& _ 
                "Original_temp_1) AND (`flagged` = @Original_flagged) AND (`suppl_qty` = @Origina"& _ 
                "l_suppl_qty) AND (`vin_number` = @Original_vin_number) AND (`vehicle_year` = @Or"& _ 
                "iginal_vehicle_year) AND (`vehicle_make` = @Original_vehicle_make) AND (`vehicle"& _ 
                "_color` = @Original_vehicle_color) AND (`vehicle_mileage` = @Original_vehicle_mi"& _ 
                "leage) AND (`vehicle_gvw` = @Original_vehicle_gvw) AND ((@IsNull_vehicle_enginec"& _ 
                "apacity = 1 AND `vehicle_enginecapacity` IS NULL) OR (`vehicle_enginecapacity` ="& _ 
                " @Original_vehicle_enginecapacity)) AND (`vehicle_class` = @Original_vehicle_cla"& _ 
                "ss) AND (`vehicle_passengers` = @Original_vehicle_passengers) AND (`vehicle_lice"& _ 
                "nse` = @Original_vehicle_license) AND (`bill_of_sale` = @Original_bill_of_sale) "& _ 
                "AND (`Vehicle_price` = @Original_Vehicle_price) AND (`insurance` = @Original_ins"& _ 
                "urance) AND (`vehicle_type` = @Original_vehicle_type) AND (`engine_size` = @Orig"& _ 
                "inal_engine_size) AND (`invoice_date` = @Original_invoice_date) AND (`social_fee"& _ 
                "` = @Original_social_fee) AND (`admin_fee` = @Original_admin_fee) AND (`alternat"& _ 
                "e_group` = @Original_alternate_group) AND (`local_cost_global` = @Original_local"& _ 
                "_cost_global) AND (`local_cost_item` = @Original_local_cost_item) AND (`drayage`"& _ 
                " = @Original_drayage) AND (`other` = @Original_other) AND (`supplier_code` = @Or"& _ 
                "iginal_supplier_code) AND (`bonding_number` = @Original_bonding_number) AND (`cl"& _ 
                "eared` = @Original_cleared) AND (`exciserate_id` = @Original_exciserate_id) AND "& _ 
                "(`excise_taxes` = @Original_excise_taxes) AND (`excise_rate_exemption` = @Origin"& _ 
                "al_excise_rate_exemption) AND ((@IsNull_excise_mode = 1 AND `excise_mode` IS NUL"& _ 
                "L) OR (`excise_mode` = @Original_excise_mode)) AND ((@IsNull_excise_rate = 1 AND"& _ 
                " `excise_rate` IS NULL) OR (`excise_rate` = @Original_excise_rate)) AND ((@IsNul"& _ 
                "l_excise_divisor = 1 AND `excise_divisor` IS NULL) OR (`excise_divisor` = @Origi"& _ 
                "nal_excise_divisor)) AND (`source_entry` = @Original_source_entry) AND (`upc_cod"& _ 
                "e` = @Original_upc_code) AND ((@IsNull_supplier_fob = 1 AND `supplier_fob` IS NUL"& _ 
                "L) OR (`supplier_fob` = @Original_supplier_fob)) AND (`consolidator_id` = @Origi"& _ 
                "nal_consolidator_id))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As MySql.Data.MySqlClient.MySqlParameter = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_entry_no"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "entry_no"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_stock_no"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "stock_no"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_tariff_no"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "tariff_no"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_quantity"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "quantity"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_description"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "description"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_packages"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "packages"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_gross_weight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gross_weight"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_net_weight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "net_weight"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_package_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "package_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_invoice_amount"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "invoice_amount"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_additional_charge"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "additional_charge"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_discount"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "discount"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_currency_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "currency_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_exchange_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "exchange_rate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_regime_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "regime_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_cpc_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "cpc_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_procedure_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "procedure_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_suppl_weight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "suppl_weight"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_suppl_desc"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "suppl_desc"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_entry_code"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "entry_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_entry_group"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "entry_group"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_country_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "country_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_rpt_unit"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "rpt_unit"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_preceeding_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "preceeding_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_invoice_number"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "invoice_number"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_invoice_page"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "invoice_page"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_purchase_order"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "purchase_order"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_license_number"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "license_number"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_bond"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "bond"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_record_number"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "record_number"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_line_number"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "line_number"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_id_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "id_rate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_id_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "id_rate_exemption"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_calculation_mode"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "calculation_mode"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_id_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "id_taxes"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_gst_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gst_rate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_gst_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gst_rate_exemption"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_gst_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gst_taxes"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_et_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "et_rate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_et_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "et_rate_exemption"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_et_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "et_taxes"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_rrdrate_id"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "rrdrate_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_rrd_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_rate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_rrd_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_rate_exemption"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_rrd_mode"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "rrd_mode"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_rrd_unit"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_unit"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_rrd_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_taxes"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_natl_status"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "natl_status"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_suppl_weight_unit"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "suppl_weight_unit"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_suppl_weight_unit"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "suppl_weight_unit"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_packing_list"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "packing_list"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_cif_value"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "cif_value"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_freight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "freight"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_selection"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "selection"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ec_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "ec_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_temp_1"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "temp_1"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_flagged"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "flagged"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_suppl_qty"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "suppl_qty"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vin_number"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vin_number"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_year"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_year"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_make"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_make"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_color"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_color"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_mileage"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_mileage"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_gvw"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "vehicle_gvw"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_vehicle_enginecapacity"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "vehicle_enginecapacity"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_enginecapacity"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_enginecapacity"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_class"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_class"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_passengers"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "vehicle_passengers"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_license"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_license"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_bill_of_sale"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "bill_of_sale"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Vehicle_price"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "Vehicle_price"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_insurance"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "insurance"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_type"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_type"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_engine_size"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "engine_size"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_invoice_date"
            param.DbType = System.Data.DbType.DateTime
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "invoice_date"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_social_fee"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "social_fee"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_admin_fee"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "admin_fee"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_alternate_group"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "alternate_group"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_local_cost_global"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "local_cost_global"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_local_cost_item"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "local_cost_item"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_drayage"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "drayage"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_other"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "other"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_supplier_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "supplier_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_bonding_number"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "bonding_number"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_cleared"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "cleared"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_exciserate_id"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "exciserate_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_excise_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "excise_taxes"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_excise_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "excise_rate_exemption"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_excise_mode"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "excise_mode"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_excise_mode"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "excise_mode"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_excise_rate"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "excise_rate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_excise_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "excise_rate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_excise_divisor"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "excise_divisor"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_excise_divisor"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "excise_divisor"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_source_entry"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "source_entry"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_upc_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "upc_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_supplier_fob"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "supplier_fob"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_supplier_fob"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "supplier_fob"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_consolidator_id"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "consolidator_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `data_entry_items` (`entry_no`, `stock_no`, `tariff_no`, `quantity`, "& _ 
                "`description`, `packages`, `gross_weight`, `net_weight`, `package_code`, `invoic"& _ 
                "e_amount`, `additional_charge`, `discount`, `currency_code`, `exchange_rate`, `r"& _ 
                "egime_code`, `cpc_code`, `procedure_code`, `suppl_weight`, `suppl_desc`, `entry_"& _ 
                "code`, `entry_group`, `country_code`, `rpt_unit`, `preceeding_code`, `invoice_nu"& _ 
                "mber`, `invoice_page`, `purchase_order`, `license_number`, `bond`, `line_number`"& _ 
                ", `id_rate`, `id_rate_exemption`, `calculation_mode`, `id_taxes`, `gst_rate`, `g"& _ 
                "st_rate_exemption`, `gst_taxes`, `et_rate`, `et_rate_exemption`, `et_taxes`, `rr"& _ 
                "drate_id`, `rrd_rate`, `rrd_rate_exemption`, `rrd_mode`, `rrd_unit`, `rrd_taxes`"& _ 
                ", `natl_status`, `suppl_weight_unit`, `packing_list`, `cif_value`, `freight`, `s"& _ 
                "election`, `ec_code`, `temp_1`, `flagged`, `suppl_qty`, `vin_number`, `vehicle_y"& _ 
                "ear`, `vehicle_make`, `vehicle_color`, `vehicle_mileage`, `vehicle_gvw`, `vehicl"& _ 
                "e_enginecapacity`, `vehicle_class`, `vehicle_passengers`, `vehicle_license`, `bi"& _ 
                "ll_of_sale`, `Vehicle_price`, `insurance`, `vehicle_type`, `engine_size`, `invoi"& _ 
                "ce_date`, `social_fee`, `admin_fee`, `alternate_group`, `local_cost_global`, `lo"& _ 
                "cal_cost_item`, `drayage`, `other`, `supplier_code`, `bonding_number`, `cleared`"& _ 
                ", `exciserate_id`, `excise_taxes`, `excise_rate_exemption`, `excise_mode`, `exci"& _ 
                "se_rate`, `excise_divisor`, `source_entry`, `upc_code`, `error_comments`, `suppl"& _ 
                "ier_fob`, `consolidator_id`) VALUES (@entry_no, @stock_no, @tariff_no, @quantity"& _ 
                ", @description, @packages, @gross_weight, @net_weight, @package_code, @invoice_a"& _ 
                "mount, @additional_charge, @discount, @currency_code, @exchange_rate, @regime_co"& _ 
                "de, @cpc_code, @procedure_code, @suppl_weight, @suppl_desc, @entry_code, @entry_"& _ 
                "group, @country_code, @rpt_unit, @preceeding_code, @invoice_number, @invoice_pag"& _ 
                "e, @purchase_order, @license_number, @bond, @line_number, @id_rate, @id_rate_exe"& _ 
                "mption, @calculation_mode, @id_taxes, @gst_rate, @gst_rate_exemption, @gst_taxes"& _ 
                ", @et_rate, @et_rate_exemption, @et_taxes, @rrdrate_id, @rrd_rate, @rrd_rate_exe"& _ 
                "mption, @rrd_mode, @rrd_unit, @rrd_taxes, @natl_status, @suppl_weight_unit, @pack"& _ 
                "ing_list, @cif_value, @freight, @selection, @ec_code, @temp_1, @flagged, @suppl_"& _ 
                "qty, @vin_number, @vehicle_year, @vehicle_make, @vehicle_color, @vehicle_mileage"& _ 
                ", @vehicle_gvw, @vehicle_enginecapacity, @vehicle_class, @vehicle_passengers, @v"& _ 
                "ehicle_license, @bill_of_sale, @Vehicle_price, @insurance, @vehicle_type, @engin"& _ 
                "e_size, @invoice_date, @social_fee, @admin_fee, @alternate_group, @local_cost_gl"& _ 
                "obal, @local_cost_item, @drayage, @other, @supplier_code, @bonding_number, @clea"& _ 
                "red, @exciserate_id, @excise_taxes, @excise_rate_exemption, @excise_mode, @excis"& _ 
                "e_rate, @excise_divisor, @source_entry, @upc_code, @error_comments, @supplier_fo"& _ 
                "b, @consolidator_id)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@entry_no"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "entry_no"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@stock_no"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "stock_no"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@tariff_no"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "tariff_no"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@quantity"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "quantity"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@description"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "description"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@packages"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "packages"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@gross_weight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gross_weight"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@net_weight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "net_weight"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@package_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "package_code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@invoice_amount"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "invoice_amount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@additional_charge"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "additional_charge"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@discount"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "discount"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@currency_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "currency_code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@exchange_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "exchange_rate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@regime_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "regime_code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@cpc_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "cpc_code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@procedure_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "procedure_code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@suppl_weight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "suppl_weight"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@suppl_desc"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "suppl_desc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@entry_code"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "entry_code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@entry_group"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "entry_group"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@country_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "country_code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@rpt_unit"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "rpt_unit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@preceeding_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "preceeding_code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@invoice_number"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "invoice_number"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@invoice_page"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "invoice_page"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@purchase_order"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "purchase_order"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@license_number"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "license_number"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@bond"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "bond"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@line_number"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "line_number"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@id_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "id_rate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@id_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "id_rate_exemption"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@calculation_mode"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "calculation_mode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@id_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "id_taxes"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@gst_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gst_rate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@gst_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gst_rate_exemption"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@gst_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gst_taxes"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@et_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "et_rate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@et_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "et_rate_exemption"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@et_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "et_taxes"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@rrdrate_id"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "rrdrate_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@rrd_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_rate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@rrd_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_rate_exemption"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@rrd_mode"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "rrd_mode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@rrd_unit"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_unit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@rrd_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_taxes"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@natl_status"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "natl_status"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@suppl_weight_unit"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "suppl_weight_unit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@packing_list"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "packing_list"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@cif_value"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "cif_value"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@freight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "freight"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@selection"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "selection"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ec_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "ec_code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@temp_1"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "temp_1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@flagged"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "flagged"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@suppl_qty"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "suppl_qty"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vin_number"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vin_number"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_year"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_year"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_make"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_make"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_color"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_color"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_mileage"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_mileage"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_gvw"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "vehicle_gvw"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_enginecapacity"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_enginecapacity"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_class"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_class"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_passengers"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "vehicle_passengers"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_license"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_license"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@bill_of_sale"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "bill_of_sale"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Vehicle_price"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "Vehicle_price"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@insurance"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "insurance"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_type"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_type"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@engine_size"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "engine_size"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@invoice_date"
            param.DbType = System.Data.DbType.DateTime
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "invoice_date"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@social_fee"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "social_fee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@admin_fee"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "admin_fee"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@alternate_group"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "alternate_group"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@local_cost_global"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "local_cost_global"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@local_cost_item"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "local_cost_item"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@drayage"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "drayage"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@other"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "other"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@supplier_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "supplier_code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@bonding_number"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "bonding_number"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@cleared"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "cleared"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@exciserate_id"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "exciserate_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@excise_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "excise_taxes"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@excise_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "excise_rate_exemption"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@excise_mode"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "excise_mode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@excise_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "excise_rate"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@excise_divisor"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "excise_divisor"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@source_entry"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "source_entry"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@upc_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "upc_code"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@error_comments"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = True
            param.SourceColumn = "error_comments"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@supplier_fob"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "supplier_fob"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@consolidator_id"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "consolidator_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `data_entry_items` SET `entry_no` = @entry_no, `stock_no` = @stock_no, `ta"& _ 
                "riff_no` = @tariff_no, `quantity` = @quantity, `description` = @description, `pac"& _ 
                "kages` = @packages, `gross_weight` = @gross_weight, `net_weight` = @net_weight, `"& _ 
                "package_code` = @package_code, `invoice_amount` = @invoice_amount, `additional_c"& _ 
                "harge` = @additional_charge, `discount` = @discount, `currency_code` = @currency"& _ 
                "_code, `exchange_rate` = @exchange_rate, `regime_code` = @regime_code, `cpc_code"& _ 
                "` = @cpc_code, `procedure_code` = @procedure_code, `suppl_weight` = @suppl_weigh"& _ 
                "t, `suppl_desc` = @suppl_desc, `entry_code` = @entry_code, `entry_group` = @entry"& _ 
                "_group, `country_code` = @country_code, `rpt_unit` = @rpt_unit, `preceeding_code"& _ 
                "` = @preceeding_code, `invoice_number` = @invoice_number, `invoice_page` = @invo"& _ 
                "ice_page, `purchase_order` = @purchase_order, `license_number` = @license_number"& _ 
                ", `bond` = @bond, `line_number` = @line_number, `id_rate` = @id_rate, `id_rate_e"& _ 
                "xemption` = @id_rate_exemption, `calculation_mode` = @calculation_mode, `id_taxe"& _ 
                "s` = @id_taxes, `gst_rate` = @gst_rate, `gst_rate_exemption` = @gst_rate_exempti"& _ 
                "on, `gst_taxes` = @gst_taxes, `et_rate` = @et_rate, `et_rate_exemption` = @et_ra"& _ 
                "te_exemption, `et_taxes` = @et_taxes, `rrdrate_id` = @rrdrate_id, `rrd_rate` = @r"& _ 
                "rd_rate, `rrd_rate_exemption` = @rrd_rate_exemption, `rrd_mode` = @rrd_mode, `rr"& _ 
                "d_unit` = @rrd_unit, `rrd_taxes` = @rrd_taxes, `natl_status` = @natl_status, `sup"& _ 
                "pl_weight_unit` = @suppl_weight_unit, `packing_list` = @packing_list, `cif_value`"& _ 
                " = @cif_value, `freight` = @freight, `selection` = @selection, `ec_code` = @ec_c"& _ 
                "ode, `temp_1` = @temp_1, `flagged` = @flagged, `suppl_qty` = @suppl_qty, `vin_nu"& _ 
                "mber` = @vin_number, `vehicle_year` = @vehicle_year, `vehicle_make` = @vehicle_m"& _ 
                "ake, `vehicle_color` = @vehicle_color, `vehicle_mileage` = @vehicle_mileage, `ve"& _ 
                "hicle_gvw` = @vehicle_gvw, `vehicle_enginecapacity` = @vehicle_enginecapacity, `v"& _ 
                "ehicle_class` = @vehicle_class, `vehicle_passengers` = @vehicle_passengers, `veh"& _ 
                "icle_license` = @vehicle_license, `bill_of_sale` = @bill_of_sale, `Vehicle_price"& _ 
                "` = @Vehicle_price, `insurance` = @insurance, `vehicle_type` = @vehicle_type, `e"& _ 
                "ngine_size` = @engine_size, `invoice_date` = @invoice_date, `social_fee` = @soci"& _ 
                "al_fee, `admin_fee` = @admin_fee, `alternate_group` = @alternate_group, `local_c"& _ 
                "ost_global` = @local_cost_global, `local_cost_item` = @local_cost_item, `drayage"& _ 
                "` = @drayage, `other` = @other, `supplier_code` = @supplier_code, `bonding_number"& _ 
                "` = @bonding_number, `cleared` = @cleared, `exciserate_id` = @exciserate_id, `ex"& _ 
                "cise_taxes` = @excise_taxes, `excise_rate_exemption` = @excise_rate_exemption, `"& _ 
                "excise_mode` = @excise_mode, `excise_rate` = @excise_rate, `excise_divisor` = @ex"& _ 
                "cise_divisor, `source_entry` = @source_entry, `upc_code` = @upc_code, `error_com"& _ 
                "ments` = @error_comments, `supplier_fob` = @supplier_fob, `consolidator_id` = @co"& _ 
                "nsolidator_id WHERE ((`entry_no` = @Original_entry_no) AND (`stock_no` = @Origin"& _ 
                "al_stock_no) AND (`tariff_no` = @Original_tariff_no) AND (`quantity` = @Original"& _ 
                "_quantity) AND (`description` = @Original_description) AND (`packages` = @Origina"& _ 
                "l_packages) AND (`gross_weight` = @Original_gross_weight) AND (`net_weight` = @O"& _ 
                "riginal_net_weight) AND (`package_code` = @Original_package_code) AND (`invoice_"& _ 
                "amount` = @Original_invoice_amount) AND (`additional_charge` = @Original_addition"& _ 
                "al_charge) AND (`discount` = @Original_discount) AND (`currency_code` = @Origina"& _ 
                "l_currency_code) AND (`exchange_rate` = @Original_exchange_rate) AND (`regime_co"& _ 
                "de` = @Original_regime_code) AND (`cpc_code` = @Original_cpc_code) AND (`procedu"& _ 
                "re_code` = @Original_procedure_code) AND (`suppl_weight` = @Original_suppl_weigh"& _ 
                "t) AND (`suppl_desc` = @Original_suppl_desc) AND (`entry_code` = @Original_entry"& _ 
                "_code) AND (`entry_group` = @Original_entry_group) AND (`country_code` = @Origin"& _ 
                "al_country_code) AND (`rpt_unit` = @Original_rpt_unit) AND (`preceeding_code` = "& _ 
                "@Original_preceeding_code) AND (`invoice_number` = @Original_invoice_number) AND"& _ 
                " (`invoice_page` = @Original_invoice_page) AND (`purchase_order` = @Original_pur"& _ 
                "chase_order) AND (`license_number` = @Original_license_number) AND (`bond` = @Or"& _ 
                "iginal_bond) AND (`record_number` = @Original_record_number) AND (`line_number` ="& _ 
                " @Original_line_number) AND (`id_rate` = @Original_id_rate) AND (`id_rate_exempt"& _ 
                "ion` = @Original_id_rate_exemption) AND (`calculation_mode` = @Original_calculat"& _ 
                "ion_mode) AND (`id_taxes` = @Original_id_taxes) AND (`gst_rate` = @Original_gst_"& _ 
                "rate) AND (`gst_rate_exemption` = @Original_gst_rate_exemption) AND (`gst_taxes`"& _ 
                " = @Original_gst_taxes) AND (`et_rate` = @Original_et_rate) AND (`et_rate_exempt"& _ 
                "ion` = @Original_et_rate_exemption) AND (`et_taxes` = @Original_et_taxes) AND (`"& _ 
                "rrdrate_id` = @Original_rrdrate_id) AND (`rrd_rate` = @Original_rrd_rate) AND (`r"& _ 
                "rd_rate_exemption` = @Original_rrd_rate_exemption) AND (`rrd_mode` = @Original_r"& _ 
                "rd_mode) AND (`rrd_unit` = @Original_rrd_unit) AND (`rrd_taxes` = @Original_rrd_t"& _ 
                "axes) AND (`natl_status` = @Original_natl_status) AND ((@IsNull_suppl_weight_unit"& _ 
                " = 1 AND `suppl_weight_unit` IS NULL) OR (`suppl_weight_unit` = @Original_suppl_"& _ 
                "weight_unit)) AND (`packing_list` = @Original_packing_list) AND (`cif_value` = @"& _ 
                "Original_cif_value) AND (`freight` = @Original_freight) AND (`selection` = @Origi"& _ 
                "nal_selection) AND (`ec_code` = @Original_ec_code) AND (`temp_1` = @Original_tem"& _ 
                "p_1) AND (`flagged` = @Original_flagged) AND (`suppl_qty` = @Original_suppl_qty)"& _ 
                " AND (`vin_number` = @Original_vin_number) AND (`vehicle_year` = @Original_vehicl"& _ 
                "e_year) AND (`vehicle_make` = @Original_vehicle_make) AND (`vehicle_color` = @Or"& _ 
                "iginal_vehicle_color) AND (`vehicle_mileage` = @Original_vehicle_mileage) AND (`"& _ 
                "vehicle_gvw` = @Original_vehicle_gvw) AND ((@IsNull_vehicle_enginecapacity = 1 A"& _ 
                "ND `vehicle_enginecapacity` IS NULL) OR (`vehicle_enginecapacity` = @Original_ve"& _ 
                "hicle_enginecapacity)) AND (`vehicle_class` = @Original_vehicle_class) AND (`veh"& _ 
                "icle_passengers` = @Original_vehicle_passengers) AND (`vehicle_license` = @Origi"& _ 
                "nal_vehicle_license) AND (`bill_of_sale` = @Original_bill_of_sale) AND (`Vehicle"& _ 
                "_price` = @Original_Vehicle_price) AND (`insurance` = @Original_insurance) AND (`"& _ 
                "vehicle_type` = @Original_vehicle_type) AND (`engine_size` = @Original_engine_si"& _ 
                "ze) AND (`invoice_date` = @Original_invoice_date) AND (`social_fee` = @Original_s"& _ 
                "ocial_fee) AND (`admin_fee` = @Original_admin_fee) AND (`alternate_group` = @Orig"& _ 
                "inal_alternate_group) AND (`local_cost_global` = @Original_local_cost_global) AN"& _ 
                "D (`local_cost_item` = @Original_local_cost_item) AND (`drayage` = @Original_dra"& _ 
                "yage) AND (`other` = @Original_other) AND (`supplier_code` = @Original_supplier_"& _ 
                "code) AND (`bonding_number` = @Original_bonding_number) AND (`cleared` = @Origina"& _ 
                "l_cleared) AND (`exciserate_id` = @Original_exciserate_id) AND (`excise_taxes` ="& _ 
                " @Original_excise_taxes) AND (`excise_rate_exemption` = @Original_excise_rate_exe"& _ 
                "mption) AND ((@IsNull_excise_mode = 1 AND `excise_mode` IS NULL) OR (`excise_mod"& _ 
                "e` = @Original_excise_mode)) AND ((@IsNull_excise_rate = 1 AND `excise_rate` IS "& _ 
                "NULL) OR (`excise_rate` = @Original_excise_rate)) AND ((@IsNull_excise_divisor = "& _ 
                "1 AND `excise_divisor` IS NULL) OR (`excise_divisor` = @Original_excise_divisor))"& _ 
                " AND (`source_entry` = @Original_source_entry) AND (`upc_code` = @Original_upc_c"& _ 
                "ode) AND ((@IsNull_supplier_fob = 1 AND `supplier_fob` IS NULL) OR (`supplier_fo"& _ 
                "b` = @Original_supplier_fob)) AND (`consolidator_id` = @Original_consolidator_id"& _ 
                "))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@entry_no"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "entry_no"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@stock_no"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "stock_no"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@tariff_no"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "tariff_no"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@quantity"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "quantity"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@description"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "description"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@packages"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "packages"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@gross_weight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gross_weight"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@net_weight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "net_weight"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@package_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "package_code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@invoice_amount"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "invoice_amount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@additional_charge"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "additional_charge"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@discount"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "discount"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@currency_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "currency_code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@exchange_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "exchange_rate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@regime_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "regime_code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@cpc_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "cpc_code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@procedure_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "procedure_code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@suppl_weight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "suppl_weight"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@suppl_desc"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "suppl_desc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@entry_code"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "entry_code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@entry_group"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "entry_group"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@country_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "country_code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@rpt_unit"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "rpt_unit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@preceeding_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "preceeding_code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@invoice_number"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "invoice_number"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@invoice_page"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "invoice_page"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@purchase_order"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "purchase_order"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@license_number"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "license_number"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@bond"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "bond"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@line_number"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "line_number"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@id_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "id_rate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@id_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "id_rate_exemption"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@calculation_mode"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "calculation_mode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@id_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "id_taxes"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@gst_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gst_rate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@gst_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gst_rate_exemption"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@gst_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gst_taxes"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@et_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "et_rate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@et_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "et_rate_exemption"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@et_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "et_taxes"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@rrdrate_id"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "rrdrate_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@rrd_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_rate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@rrd_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_rate_exemption"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@rrd_mode"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "rrd_mode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@rrd_unit"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_unit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@rrd_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_taxes"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@natl_status"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "natl_status"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@suppl_weight_unit"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "suppl_weight_unit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@packing_list"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "packing_list"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@cif_value"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "cif_value"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@freight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "freight"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@selection"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "selection"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ec_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "ec_code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@temp_1"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "temp_1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@flagged"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "flagged"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@suppl_qty"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "suppl_qty"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vin_number"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vin_number"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_year"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_year"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_make"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_make"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_color"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_color"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_mileage"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_mileage"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_gvw"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "vehicle_gvw"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_enginecapacity"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_enginecapacity"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_class"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_class"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_passengers"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "vehicle_passengers"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_license"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_license"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@bill_of_sale"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "bill_of_sale"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Vehicle_price"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "Vehicle_price"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@insurance"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "insurance"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vehicle_type"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_type"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@engine_size"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "engine_size"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@invoice_date"
            param.DbType = System.Data.DbType.DateTime
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "invoice_date"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@social_fee"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "social_fee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@admin_fee"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "admin_fee"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@alternate_group"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "alternate_group"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@local_cost_global"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "local_cost_global"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@local_cost_item"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "local_cost_item"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@drayage"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "drayage"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@other"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "other"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@supplier_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "supplier_code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@bonding_number"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "bonding_number"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@cleared"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "cleared"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@exciserate_id"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "exciserate_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@excise_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "excise_taxes"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@excise_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "excise_rate_exemption"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@excise_mode"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "excise_mode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@excise_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "excise_rate"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@excise_divisor"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "excise_divisor"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@source_entry"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "source_entry"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@upc_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "upc_code"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@error_comments"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = True
            param.SourceColumn = "error_comments"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@supplier_fob"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "supplier_fob"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@consolidator_id"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "consolidator_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_entry_no"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "entry_no"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_stock_no"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "stock_no"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_tariff_no"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "tariff_no"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_quantity"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "quantity"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_description"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "description"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_packages"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "packages"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_gross_weight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gross_weight"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_net_weight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "net_weight"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_package_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "package_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_invoice_amount"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "invoice_amount"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_additional_charge"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "additional_charge"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_discount"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "discount"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_currency_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "currency_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_exchange_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "exchange_rate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_regime_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "regime_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_cpc_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "cpc_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_procedure_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "procedure_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_suppl_weight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "suppl_weight"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_suppl_desc"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "suppl_desc"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_entry_code"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "entry_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_entry_group"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "entry_group"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_country_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "country_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_rpt_unit"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "rpt_unit"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_preceeding_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "preceeding_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_invoice_number"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "invoice_number"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_invoice_page"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "invoice_page"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_purchase_order"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "purchase_order"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_license_number"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "license_number"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_bond"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "bond"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_record_number"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "record_number"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_line_number"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "line_number"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_id_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "id_rate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_id_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "id_rate_exemption"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_calculation_mode"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "calculation_mode"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_id_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "id_taxes"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_gst_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gst_rate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_gst_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gst_rate_exemption"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_gst_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "gst_taxes"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_et_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "et_rate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_et_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "et_rate_exemption"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_et_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "et_taxes"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_rrdrate_id"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "rrdrate_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_rrd_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_rate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_rrd_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_rate_exemption"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_rrd_mode"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "rrd_mode"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_rrd_unit"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_unit"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_rrd_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "rrd_taxes"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_natl_status"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "natl_status"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_suppl_weight_unit"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "suppl_weight_unit"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_suppl_weight_unit"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "suppl_weight_unit"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_packing_list"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "packing_list"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_cif_value"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "cif_value"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_freight"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "freight"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_selection"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "selection"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ec_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "ec_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_temp_1"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "temp_1"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_flagged"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "flagged"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_suppl_qty"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "suppl_qty"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vin_number"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vin_number"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_year"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_year"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_make"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_make"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_color"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_color"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_mileage"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_mileage"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_gvw"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "vehicle_gvw"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_vehicle_enginecapacity"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "vehicle_enginecapacity"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_enginecapacity"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_enginecapacity"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_class"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_class"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_passengers"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "vehicle_passengers"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_license"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_license"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_bill_of_sale"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "bill_of_sale"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_Vehicle_price"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "Vehicle_price"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_insurance"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "insurance"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vehicle_type"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "vehicle_type"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_engine_size"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "engine_size"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_invoice_date"
            param.DbType = System.Data.DbType.DateTime
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.DateTime
            param.IsNullable = True
            param.SourceColumn = "invoice_date"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_social_fee"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "social_fee"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_admin_fee"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "admin_fee"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_alternate_group"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "alternate_group"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_local_cost_global"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "local_cost_global"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_local_cost_item"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "local_cost_item"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_drayage"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "drayage"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_other"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "other"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_supplier_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "supplier_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_bonding_number"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "bonding_number"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_cleared"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "cleared"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_exciserate_id"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "exciserate_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_excise_taxes"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "excise_taxes"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_excise_rate_exemption"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "excise_rate_exemption"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_excise_mode"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "excise_mode"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_excise_mode"
            param.DbType = System.Data.DbType.[StringFixedLength]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.[String]
            param.IsNullable = True
            param.SourceColumn = "excise_mode"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_excise_rate"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "excise_rate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_excise_rate"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "excise_rate"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_excise_divisor"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "excise_divisor"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_excise_divisor"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "excise_divisor"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_source_entry"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "source_entry"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_upc_code"
            param.DbType = System.Data.DbType.[String]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = True
            param.SourceColumn = "upc_code"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_supplier_fob"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = True
            param.SourceColumn = "supplier_fob"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_supplier_fob"
            param.DbType = System.Data.DbType.[Decimal]
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.NewDecimal
            param.IsNullable = True
            param.SourceColumn = "supplier_fob"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_consolidator_id"
            param.DbType = System.Data.DbType.UInt32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.UInt32
            param.IsNullable = True
            param.SourceColumn = "consolidator_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
    End Class
    
End Namespace
