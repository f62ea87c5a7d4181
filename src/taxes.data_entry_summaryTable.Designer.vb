Option Strict Off
Option Explicit On

Partial Public Class taxes
    Inherits Global.System.Data.DataSet
    
    Partial Public Class data_entry_summaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of data_entry_summaryRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_rate_exemptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_rate_exemption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_divisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_divisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rrd_rate_exemptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrrd_rate_exemption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rrd_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrrd_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property calculation_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncalculation_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property consolidator_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconsolidator_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property et_rate_exemptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnet_rate_exemption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gst_rate_exemptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngst_rate_exemption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As data_entry_summaryRow
            Get
                Return CType(Me.Rows(index),data_entry_summaryRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddata_entry_summaryRow(ByVal row As data_entry_summaryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddata_entry_summaryRow( _
                    ByVal entry_no As Integer,  _
                    ByVal entry_code As String,  _
                    ByVal invoice_group As UInteger,  _
                    ByVal alternate_group As UInteger,  _
                    ByVal description As String,  _
                    ByVal license_number As String,  _
                    ByVal id_rate As Decimal,  _
                    ByVal gst_rate As Decimal,  _
                    ByVal et_rate As Decimal,  _
                    ByVal rrd_rate As Decimal,  _
                    ByVal rrd_mode As String,  _
                    ByVal preceeding_code As String,  _
                    ByVal record_number As UInteger,  _
                    ByVal tariff_no As String,  _
                    ByVal currency_code As String,  _
                    ByVal exchange_rate As Decimal,  _
                    ByVal regime_code As String,  _
                    ByVal suppl_desc As String,  _
                    ByVal quantity As Decimal,  _
                    ByVal packages As UInteger,  _
                    ByVal gross_weight As Decimal,  _
                    ByVal net_weight As Decimal,  _
                    ByVal invoice_amount As Decimal,  _
                    ByVal additional_charge As Decimal,  _
                    ByVal discount As Decimal,  _
                    ByVal suppl_weight As Decimal,  _
                    ByVal suppl_qty As Decimal,  _
                    ByVal packing_list As UInteger,  _
                    ByVal id_taxes As Decimal,  _
                    ByVal gst_taxes As Decimal,  _
                    ByVal et_taxes As Decimal,  _
                    ByVal rrd_taxes As Decimal,  _
                    ByVal cif_value As Decimal,  _
                    ByVal freight As Decimal,  _
                    ByVal cpc_code As String,  _
                    ByVal procedure_code As String,  _
                    ByVal ec_code As String,  _
                    ByVal package_code As String,  _
                    ByVal rpt_unit As String,  _
                    ByVal social_fee As Decimal,  _
                    ByVal admin_fee As Decimal,  _
                    ByVal agreement_code As String,  _
                    ByVal country_code As String,  _
                    ByVal preceeding_whouse As String,  _
                    ByVal excise_taxes As Decimal,  _
                    ByVal suppl_weight_unit As String,  _
                    ByVal rrdrate_id As UInteger,  _
                    ByVal exciserate_id As UInteger,  _
                    ByVal vin_number As String,  _
                    ByVal vehicle_year As String,  _
                    ByVal vehicle_make As String,  _
                    ByVal vehicle_color As String,  _
                    ByVal vehicle_mileage As String,  _
                    ByVal vehicle_gvw As Decimal,  _
                    ByVal vehicle_enginecapacity As String,  _
                    ByVal vehicle_class As String,  _
                    ByVal vehicle_passengers As Integer,  _
                    ByVal vehicle_license As String,  _
                    ByVal bill_of_sale As String,  _
                    ByVal vehicle_price As Decimal,  _
                    ByVal vehicle_type As String,  _
                    ByVal engine_size As String,  _
                    ByVal insurance As Decimal,  _
                    ByVal id_rate_exemption As Decimal,  _
                    ByVal excise_mode As String,  _
                    ByVal excise_rate_exemption As Decimal,  _
                    ByVal excise_divisor As UInteger,  _
                    ByVal rrd_rate_exemption As Decimal,  _
                    ByVal excise_rate As Decimal,  _
                    ByVal rrd_unit As Decimal,  _
                    ByVal calculation_mode As String,  _
                    ByVal consolidator_id As UInteger,  _
                    ByVal et_rate_exemption As Decimal,  _
                    ByVal gst_rate_exemption As Decimal) As data_entry_summaryRow
            Dim rowdata_entry_summaryRow As data_entry_summaryRow = CType(Me.NewRow,data_entry_summaryRow)
            Dim columnValuesArray() As Object = New Object() {entry_no, entry_code, invoice_group, alternate_group, description, license_number, id_rate, gst_rate, et_rate, rrd_rate, rrd_mode, preceeding_code, record_number, tariff_no, currency_code, exchange_rate, regime_code, suppl_desc, quantity, packages, gross_weight, net_weight, invoice_amount, additional_charge, discount, suppl_weight, suppl_qty, packing_list, id_taxes, gst_taxes, et_taxes, rrd_taxes, cif_value, freight, cpc_code, procedure_code, ec_code, package_code, rpt_unit, social_fee, admin_fee, agreement_code, country_code, preceeding_whouse, excise_taxes, suppl_weight_unit, rrdrate_id, exciserate_id, vin_number, vehicle_year, vehicle_make, vehicle_color, vehicle_mileage, vehicle_gvw, vehicle_enginecapacity, vehicle_class, vehicle_passengers, vehicle_license, bill_of_sale, vehicle_price, vehicle_type, engine_size, insurance, id_rate_exemption, excise_mode, excise_rate_exemption, excise_divisor, rrd_rate_exemption, excise_rate, rrd_unit, calculation_mode, consolidator_id, et_rate_exemption, gst_rate_exemption}
            rowdata_entry_summaryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdata_entry_summaryRow)
            Return rowdata_entry_summaryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByrecord_number( _
                    ByVal record_number As UInteger) As data_entry_summaryRow
            Return CType(Me.Rows.Find(New Object() {record_number}),data_entry_summaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As data_entry_summaryDataTable = CType(MyBase.Clone,data_entry_summaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New data_entry_summaryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnentry_no = MyBase.Columns("entry_no")
            Me.columnentry_code = MyBase.Columns("entry_code")
            Me.columninvoice_group = MyBase.Columns("invoice_group")
            Me.columnalternate_group = MyBase.Columns("alternate_group")
            Me.columndescription = MyBase.Columns("description")
            Me.columnlicense_number = MyBase.Columns("license_number")
            Me.columnid_rate = MyBase.Columns("id_rate")
            Me.columngst_rate = MyBase.Columns("gst_rate")
            Me.columnet_rate = MyBase.Columns("et_rate")
            Me.columnrrd_rate = MyBase.Columns("rrd_rate")
            Me.columnrrd_mode = MyBase.Columns("rrd_mode")
            Me.columnpreceeding_code = MyBase.Columns("preceeding_code")
            Me.columnrecord_number = MyBase.Columns("record_number")
            Me.columntariff_no = MyBase.Columns("tariff_no")
            Me.columncurrency_code = MyBase.Columns("currency_code")
            Me.columnexchange_rate = MyBase.Columns("exchange_rate")
            Me.columnregime_code = MyBase.Columns("regime_code")
            Me.columnsuppl_desc = MyBase.Columns("suppl_desc")
            Me.columnquantity = MyBase.Columns("quantity")
            Me.columnpackages = MyBase.Columns("packages")
            Me.columngross_weight = MyBase.Columns("gross_weight")
            Me.columnnet_weight = MyBase.Columns("net_weight")
            Me.columninvoice_amount = MyBase.Columns("invoice_amount")
            Me.columnadditional_charge = MyBase.Columns("additional_charge")
            Me.columndiscount = MyBase.Columns("discount")
            Me.columnsuppl_weight = MyBase.Columns("suppl_weight")
            Me.columnsuppl_qty = MyBase.Columns("suppl_qty")
            Me.columnpacking_list = MyBase.Columns("packing_list")
            Me.columnid_taxes = MyBase.Columns("id_taxes")
            Me.columngst_taxes = MyBase.Columns("gst_taxes")
            Me.columnet_taxes = MyBase.Columns("et_taxes")
            Me.columnrrd_taxes = MyBase.Columns("rrd_taxes")
            Me.columncif_value = MyBase.Columns("cif_value")
            Me.columnfreight = MyBase.Columns("freight")
            Me.columncpc_code = MyBase.Columns("cpc_code")
            Me.columnprocedure_code = MyBase.Columns("procedure_code")
            Me.columnec_code = MyBase.Columns("ec_code")
            Me.columnpackage_code = MyBase.Columns("package_code")
            Me.columnrpt_unit = MyBase.Columns("rpt_unit")
            Me.columnsocial_fee = MyBase.Columns("social_fee")
            Me.columnadmin_fee = MyBase.Columns("admin_fee")
            Me.columnagreement_code = MyBase.Columns("agreement_code")
            Me.columncountry_code = MyBase.Columns("country_code")
            Me.columnpreceeding_whouse = MyBase.Columns("preceeding_whouse")
            Me.columnexcise_taxes = MyBase.Columns("excise_taxes")
            Me.columnsuppl_weight_unit = MyBase.Columns("suppl_weight_unit")
            Me.columnrrdrate_id = MyBase.Columns("rrdrate_id")
            Me.columnexciserate_id = MyBase.Columns("exciserate_id")
            Me.columnvin_number = MyBase.Columns("vin_number")
            Me.columnvehicle_year = MyBase.Columns("vehicle_year")
            Me.columnvehicle_make = MyBase.Columns("vehicle_make")
            Me.columnvehicle_color = MyBase.Columns("vehicle_color")
            Me.columnvehicle_mileage = MyBase.Columns("vehicle_mileage")
            Me.columnvehicle_gvw = MyBase.Columns("vehicle_gvw")
            Me.columnvehicle_enginecapacity = MyBase.Columns("vehicle_enginecapacity")
            Me.columnvehicle_class = MyBase.Columns("vehicle_class")
            Me.columnvehicle_passengers = MyBase.Columns("vehicle_passengers")
            Me.columnvehicle_license = MyBase.Columns("vehicle_license")
            Me.columnbill_of_sale = MyBase.Columns("bill_of_sale")
            Me.columnvehicle_price = MyBase.Columns("vehicle_price")
            Me.columnvehicle_type = MyBase.Columns("vehicle_type")
            Me.columnengine_size = MyBase.Columns("engine_size")
            Me.columninsurance = MyBase.Columns("insurance")
            Me.columnid_rate_exemption = MyBase.Columns("id_rate_exemption")
            Me.columnexcise_mode = MyBase.Columns("excise_mode")
            Me.columnexcise_rate_exemption = MyBase.Columns("excise_rate_exemption")
            Me.columnexcise_divisor = MyBase.Columns("excise_divisor")
            Me.columnrrd_rate_exemption = MyBase.Columns("rrd_rate_exemption")
            Me.columnexcise_rate = MyBase.Columns("excise_rate")
            Me.columnrrd_unit = MyBase.Columns("rrd_unit")
            Me.columncalculation_mode = MyBase.Columns("calculation_mode")
            Me.columnconsolidator_id = MyBase.Columns("consolidator_id")
            Me.columnet_rate_exemption = MyBase.Columns("et_rate_exemption")
            Me.columngst_rate_exemption = MyBase.Columns("gst_rate_exemption")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnentry_no = New Global.System.Data.DataColumn("entry_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_no)
            Me.columnentry_code = New Global.System.Data.DataColumn("entry_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_code)
            Me.columninvoice_group = New Global.System.Data.DataColumn("invoice_group", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_group)
            Me.columnalternate_group = New Global.System.Data.DataColumn("alternate_group", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalternate_group)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnlicense_number = New Global.System.Data.DataColumn("license_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlicense_number)
            Me.columnid_rate = New Global.System.Data.DataColumn("id_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_rate)
            Me.columngst_rate = New Global.System.Data.DataColumn("gst_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngst_rate)
            Me.columnet_rate = New Global.System.Data.DataColumn("et_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnet_rate)
            Me.columnrrd_rate = New Global.System.Data.DataColumn("rrd_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrd_rate)
            Me.columnrrd_mode = New Global.System.Data.DataColumn("rrd_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrd_mode)
            Me.columnpreceeding_code = New Global.System.Data.DataColumn("preceeding_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreceeding_code)
            Me.columnrecord_number = New Global.System.Data.DataColumn("record_number", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecord_number)
            Me.columntariff_no = New Global.System.Data.DataColumn("tariff_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntariff_no)
            Me.columncurrency_code = New Global.System.Data.DataColumn("currency_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency_code)
            Me.columnexchange_rate = New Global.System.Data.DataColumn("exchange_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexchange_rate)
            Me.columnregime_code = New Global.System.Data.DataColumn("regime_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregime_code)
            Me.columnsuppl_desc = New Global.System.Data.DataColumn("suppl_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppl_desc)
            Me.columnquantity = New Global.System.Data.DataColumn("quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquantity)
            Me.columnpackages = New Global.System.Data.DataColumn("packages", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpackages)
            Me.columngross_weight = New Global.System.Data.DataColumn("gross_weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngross_weight)
            Me.columnnet_weight = New Global.System.Data.DataColumn("net_weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnet_weight)
            Me.columninvoice_amount = New Global.System.Data.DataColumn("invoice_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_amount)
            Me.columnadditional_charge = New Global.System.Data.DataColumn("additional_charge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadditional_charge)
            Me.columndiscount = New Global.System.Data.DataColumn("discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount)
            Me.columnsuppl_weight = New Global.System.Data.DataColumn("suppl_weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppl_weight)
            Me.columnsuppl_qty = New Global.System.Data.DataColumn("suppl_qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppl_qty)
            Me.columnpacking_list = New Global.System.Data.DataColumn("packing_list", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpacking_list)
            Me.columnid_taxes = New Global.System.Data.DataColumn("id_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_taxes)
            Me.columngst_taxes = New Global.System.Data.DataColumn("gst_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngst_taxes)
            Me.columnet_taxes = New Global.System.Data.DataColumn("et_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnet_taxes)
            Me.columnrrd_taxes = New Global.System.Data.DataColumn("rrd_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrd_taxes)
            Me.columncif_value = New Global.System.Data.DataColumn("cif_value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncif_value)
            Me.columnfreight = New Global.System.Data.DataColumn("freight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfreight)
            Me.columncpc_code = New Global.System.Data.DataColumn("cpc_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpc_code)
            Me.columnprocedure_code = New Global.System.Data.DataColumn("procedure_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocedure_code)
            Me.columnec_code = New Global.System.Data.DataColumn("ec_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnec_code)
            Me.columnpackage_code = New Global.System.Data.DataColumn("package_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpackage_code)
            Me.columnrpt_unit = New Global.System.Data.DataColumn("rpt_unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrpt_unit)
            Me.columnsocial_fee = New Global.System.Data.DataColumn("social_fee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsocial_fee)
            Me.columnadmin_fee = New Global.System.Data.DataColumn("admin_fee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_fee)
            Me.columnagreement_code = New Global.System.Data.DataColumn("agreement_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagreement_code)
            Me.columncountry_code = New Global.System.Data.DataColumn("country_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_code)
            Me.columnpreceeding_whouse = New Global.System.Data.DataColumn("preceeding_whouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpreceeding_whouse)
            Me.columnexcise_taxes = New Global.System.Data.DataColumn("excise_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_taxes)
            Me.columnsuppl_weight_unit = New Global.System.Data.DataColumn("suppl_weight_unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppl_weight_unit)
            Me.columnrrdrate_id = New Global.System.Data.DataColumn("rrdrate_id", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrdrate_id)
            Me.columnexciserate_id = New Global.System.Data.DataColumn("exciserate_id", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexciserate_id)
            Me.columnvin_number = New Global.System.Data.DataColumn("vin_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvin_number)
            Me.columnvehicle_year = New Global.System.Data.DataColumn("vehicle_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_year)
            Me.columnvehicle_make = New Global.System.Data.DataColumn("vehicle_make", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_make)
            Me.columnvehicle_color = New Global.System.Data.DataColumn("vehicle_color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_color)
            Me.columnvehicle_mileage = New Global.System.Data.DataColumn("vehicle_mileage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_mileage)
            Me.columnvehicle_gvw = New Global.System.Data.DataColumn("vehicle_gvw", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_gvw)
            Me.columnvehicle_enginecapacity = New Global.System.Data.DataColumn("vehicle_enginecapacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_enginecapacity)
            Me.columnvehicle_class = New Global.System.Data.DataColumn("vehicle_class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_class)
            Me.columnvehicle_passengers = New Global.System.Data.DataColumn("vehicle_passengers", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_passengers)
            Me.columnvehicle_license = New Global.System.Data.DataColumn("vehicle_license", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_license)
            Me.columnbill_of_sale = New Global.System.Data.DataColumn("bill_of_sale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbill_of_sale)
            Me.columnvehicle_price = New Global.System.Data.DataColumn("vehicle_price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_price)
            Me.columnvehicle_type = New Global.System.Data.DataColumn("vehicle_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_type)
            Me.columnengine_size = New Global.System.Data.DataColumn("engine_size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnengine_size)
            Me.columninsurance = New Global.System.Data.DataColumn("insurance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsurance)
            Me.columnid_rate_exemption = New Global.System.Data.DataColumn("id_rate_exemption", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_rate_exemption)
            Me.columnexcise_mode = New Global.System.Data.DataColumn("excise_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_mode)
            Me.columnexcise_rate_exemption = New Global.System.Data.DataColumn("excise_rate_exemption", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_rate_exemption)
            Me.columnexcise_divisor = New Global.System.Data.DataColumn("excise_divisor", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_divisor)
            Me.columnrrd_rate_exemption = New Global.System.Data.DataColumn("rrd_rate_exemption", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrd_rate_exemption)
            Me.columnexcise_rate = New Global.System.Data.DataColumn("excise_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_rate)
            Me.columnrrd_unit = New Global.System.Data.DataColumn("rrd_unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrd_unit)
            Me.columncalculation_mode = New Global.System.Data.DataColumn("calculation_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncalculation_mode)
            Me.columnconsolidator_id = New Global.System.Data.DataColumn("consolidator_id", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconsolidator_id)
            Me.columnet_rate_exemption = New Global.System.Data.DataColumn("et_rate_exemption", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnet_rate_exemption)
            Me.columngst_rate_exemption = New Global.System.Data.DataColumn("gst_rate_exemption", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngst_rate_exemption)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnrecord_number}, true))
            Me.columnentry_code.MaxLength = 5
            Me.columndescription.MaxLength = 400
            Me.columnlicense_number.MaxLength = 25
            Me.columnrrd_mode.MaxLength = 10
            Me.columnpreceeding_code.MaxLength = 45
            Me.columnrecord_number.AllowDBNull = false
            Me.columnrecord_number.Unique = true
            Me.columntariff_no.MaxLength = 15
            Me.columncurrency_code.MaxLength = 10
            Me.columnregime_code.MaxLength = 10
            Me.columnsuppl_desc.MaxLength = 15
            Me.columncpc_code.MaxLength = 10
            Me.columnprocedure_code.MaxLength = 10
            Me.columnec_code.MaxLength = 10
            Me.columnpackage_code.MaxLength = 10
            Me.columnrpt_unit.MaxLength = 10
            Me.columnsocial_fee.AllowDBNull = false
            Me.columnadmin_fee.AllowDBNull = false
            Me.columnagreement_code.AllowDBNull = false
            Me.columnagreement_code.MaxLength = 25
            Me.columncountry_code.AllowDBNull = false
            Me.columncountry_code.MaxLength = 2
            Me.columnpreceeding_whouse.MaxLength = 15
            Me.columnexcise_taxes.AllowDBNull = false
            Me.columnsuppl_weight_unit.AllowDBNull = false
            Me.columnsuppl_weight_unit.MaxLength = 15
            Me.columnrrdrate_id.AllowDBNull = false
            Me.columnexciserate_id.AllowDBNull = false
            Me.columnvin_number.MaxLength = 25
            Me.columnvehicle_year.MaxLength = 4
            Me.columnvehicle_make.MaxLength = 45
            Me.columnvehicle_color.MaxLength = 45
            Me.columnvehicle_mileage.MaxLength = 10
            Me.columnvehicle_enginecapacity.MaxLength = 25
            Me.columnvehicle_class.MaxLength = 25
            Me.columnvehicle_license.MaxLength = 15
            Me.columnbill_of_sale.MaxLength = 25
            Me.columnvehicle_type.MaxLength = 15
            Me.columnengine_size.MaxLength = 15
            Me.columnexcise_mode.MaxLength = 1
            Me.columncalculation_mode.MaxLength = 1
            Me.columnconsolidator_id.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdata_entry_summaryRow() As data_entry_summaryRow
            Return CType(Me.NewRow,data_entry_summaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New data_entry_summaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(data_entry_summaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent data_entry_summaryRowChanged(Me, New data_entry_summaryRowChangeEvent(CType(e.Row,data_entry_summaryRow), e.Action))
        End Sub
        
    End Class
    
End Class
