Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_cost_sheet_itemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_cost_sheet_itemsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stock_quantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_quantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stock_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fob_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfob_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exchange_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexchange_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property freightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfreight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property insuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsurance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drayageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndrayage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cif_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncif_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_taxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gst_taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngst_taxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property et_taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnet_taxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rrd_taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrrd_taxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property local_cost_globalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocal_cost_global
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property local_cost_itemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocal_cost_item
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rrd_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrrd_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property shipment_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshipment_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unit_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunit_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gst_exemptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngst_exempt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property suppl_qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppl_qty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property suppl_weight_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppl_weight_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_groupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_group
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tariff_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntariff_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gross_weightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngross_weight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property net_weightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnet_weight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property additional_chargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadditional_charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property et_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnet_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gst_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngst_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_taxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property line_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnline_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bondColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbond
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property packagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpackages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vin_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvin_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property package_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpackage_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unit_less_gstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunit_less_gst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property each_less_gstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneach_less_gst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rrd_descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrrd_description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property selectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnselected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property calculation_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncalculation_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rrd_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrrd_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property suppl_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppl_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_no1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_no1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property local_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocal_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property foreign_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforeign_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pct_incrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpct_incr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property price_increaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprice_increase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property net_us_eachColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnet_us_each
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property base_weightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbase_weight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property us_cif_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnus_cif_value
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_cost_sheet_itemsRow
            Get
                Return CType(Me.Rows(index),view_cost_sheet_itemsRow)
            End Get
        End Property
        
        Public Event view_cost_sheet_itemsRowChanging As view_cost_sheet_itemsRowChangeEventHandler
        
        Public Event view_cost_sheet_itemsRowChanged As view_cost_sheet_itemsRowChangeEventHandler
        
        Public Event view_cost_sheet_itemsRowDeleting As view_cost_sheet_itemsRowChangeEventHandler
        
        Public Event view_cost_sheet_itemsRowDeleted As view_cost_sheet_itemsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addview_cost_sheet_itemsRow(ByVal row As view_cost_sheet_itemsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addview_cost_sheet_itemsRow( _
                    ByVal entry_no As System.UInt32,  _
                    ByVal quantity As Decimal,  _
                    ByVal description As String,  _
                    ByVal stock_quantity As Double,  _
                    ByVal stock_no As String,  _
                    ByVal fob_value As Decimal,  _
                    ByVal exchange_rate As Decimal,  _
                    ByVal freight As Decimal,  _
                    ByVal insurance As Decimal,  _
                    ByVal drayage As Decimal,  _
                    ByVal cif_value As Decimal,  _
                    ByVal id_taxes As Decimal,  _
                    ByVal gst_taxes As Decimal,  _
                    ByVal et_taxes As Decimal,  _
                    ByVal rrd_taxes As Decimal,  _
                    ByVal local_cost_global As Decimal,  _
                    ByVal local_cost_item As Decimal,  _
                    ByVal id_rate As Decimal,  _
                    ByVal rrd_rate As Decimal,  _
                    ByVal shipment_cost As Decimal,  _
                    ByVal unit_cost As Decimal,  _
                    ByVal gst_exempt As Decimal,  _
                    ByVal suppl_qty As Decimal,  _
                    ByVal suppl_weight_unit As String,  _
                    ByVal entry_group As System.UInt32,  _
                    ByVal entry_code As String,  _
                    ByVal tariff_no As String,  _
                    ByVal gross_weight As Decimal,  _
                    ByVal net_weight As Decimal,  _
                    ByVal additional_charge As Decimal,  _
                    ByVal discount As Decimal,  _
                    ByVal invoice_amount As Decimal,  _
                    ByVal et_rate As Decimal,  _
                    ByVal gst_rate As Decimal,  _
                    ByVal excise_taxes As Decimal,  _
                    ByVal excise_description As String,  _
                    ByVal line_number As System.UInt32,  _
                    ByVal invoice_number As String,  _
                    ByVal bond As String,  _
                    ByVal packages As Decimal,  _
                    ByVal vin_number As String,  _
                    ByVal package_code As String,  _
                    ByVal unit_less_gst As Decimal,  _
                    ByVal each_less_gst As Double,  _
                    ByVal rrd_description As String,  _
                    ByVal selected As String,  _
                    ByVal excise_rate As Decimal,  _
                    ByVal calculation_mode As String,  _
                    ByVal rrd_mode As String,  _
                    ByVal excise_mode As String,  _
                    ByVal suppl_desc As String,  _
                    ByVal entry_no1 As Integer,  _
                    ByVal local_cost As Decimal,  _
                    ByVal foreign_cost As Decimal,  _
                    ByVal pct_incr As Decimal,  _
                    ByVal price_increase As String,  _
                    ByVal net_us_each As Double,  _
                    ByVal base_weight As Double,  _
                    ByVal us_cif_value As Decimal) As view_cost_sheet_itemsRow
            Dim view_cost_sheet_itemsRowResult As view_cost_sheet_itemsRow = CType(Me.NewRow,view_cost_sheet_itemsRow)
            Dim columnValuesArray() As Object = New Object() {entry_no, quantity, description, stock_quantity, stock_no, fob_value, exchange_rate, freight, insurance, drayage, cif_value, id_taxes, gst_taxes, et_taxes, rrd_taxes, local_cost_global, local_cost_item, id_rate, rrd_rate, shipment_cost, unit_cost, gst_exempt, suppl_qty, suppl_weight_unit, entry_group, entry_code, tariff_no, gross_weight, net_weight, additional_charge, discount, invoice_amount, et_rate, gst_rate, excise_taxes, excise_description, line_number, invoice_number, bond, packages, vin_number, package_code, unit_less_gst, each_less_gst, rrd_description, selected, excise_rate, calculation_mode, rrd_mode, excise_mode, suppl_desc, entry_no1, local_cost, foreign_cost, pct_incr, price_increase, net_us_each, base_weight, us_cif_value}
            view_cost_sheet_itemsRowResult.ItemArray = columnValuesArray
            Me.Rows.Add(view_cost_sheet_itemsRowResult)
            Return view_cost_sheet_itemsRowResult
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBystock_no(ByVal stock_no As String) As view_cost_sheet_itemsRow
            Return CType(Me.Rows.Find(New Object() {stock_no}),view_cost_sheet_itemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As view_cost_sheet_itemsDataTable = CType(MyBase.Clone,view_cost_sheet_itemsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New view_cost_sheet_itemsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnentry_no = MyBase.Columns("entry_no")
            Me.columnquantity = MyBase.Columns("quantity")
            Me.columndescription = MyBase.Columns("description")
            Me.columnstock_quantity = MyBase.Columns("stock_quantity")
            Me.columnstock_no = MyBase.Columns("stock_no")
            Me.columnfob_value = MyBase.Columns("fob_value")
            Me.columnexchange_rate = MyBase.Columns("exchange_rate")
            Me.columnfreight = MyBase.Columns("freight")
            Me.columninsurance = MyBase.Columns("insurance")
            Me.columndrayage = MyBase.Columns("drayage")
            Me.columncif_value = MyBase.Columns("cif_value")
            Me.columnid_taxes = MyBase.Columns("id_taxes")
            Me.columngst_taxes = MyBase.Columns("gst_taxes")
            Me.columnet_taxes = MyBase.Columns("et_taxes")
            Me.columnrrd_taxes = MyBase.Columns("rrd_taxes")
            Me.columnlocal_cost_global = MyBase.Columns("local_cost_global")
            Me.columnlocal_cost_item = MyBase.Columns("local_cost_item")
            Me.columnid_rate = MyBase.Columns("id_rate")
            Me.columnrrd_rate = MyBase.Columns("rrd_rate")
            Me.columnshipment_cost = MyBase.Columns("shipment_cost")
            Me.columnunit_cost = MyBase.Columns("unit_cost")
            Me.columngst_exempt = MyBase.Columns("gst_exempt")
            Me.columnsuppl_qty = MyBase.Columns("suppl_qty")
            Me.columnsuppl_weight_unit = MyBase.Columns("suppl_weight_unit")
            Me.columnentry_group = MyBase.Columns("entry_group")
            Me.columnentry_code = MyBase.Columns("entry_code")
            Me.columntariff_no = MyBase.Columns("tariff_no")
            Me.columngross_weight = MyBase.Columns("gross_weight")
            Me.columnnet_weight = MyBase.Columns("net_weight")
            Me.columnadditional_charge = MyBase.Columns("additional_charge")
            Me.columndiscount = MyBase.Columns("discount")
            Me.columninvoice_amount = MyBase.Columns("invoice_amount")
            Me.columnet_rate = MyBase.Columns("et_rate")
            Me.columngst_rate = MyBase.Columns("gst_rate")
            Me.columnexcise_taxes = MyBase.Columns("excise_taxes")
            Me.columnexcise_description = MyBase.Columns("excise_description")
            Me.columnline_number = MyBase.Columns("line_number")
            Me.columninvoice_number = MyBase.Columns("invoice_number")
            Me.columnbond = MyBase.Columns("bond")
            Me.columnpackages = MyBase.Columns("packages")
            Me.columnvin_number = MyBase.Columns("vin_number")
            Me.columnpackage_code = MyBase.Columns("package_code")
            Me.columnunit_less_gst = MyBase.Columns("unit_less_gst")
            Me.columneach_less_gst = MyBase.Columns("each_less_gst")
            Me.columnrrd_description = MyBase.Columns("rrd_description")
            Me.columnselected = MyBase.Columns("selected")
            Me.columnexcise_rate = MyBase.Columns("excise_rate")
            Me.columncalculation_mode = MyBase.Columns("calculation_mode")
            Me.columnrrd_mode = MyBase.Columns("rrd_mode")
            Me.columnexcise_mode = MyBase.Columns("excise_mode")
            Me.columnsuppl_desc = MyBase.Columns("suppl_desc")
            Me.columnentry_no1 = MyBase.Columns("entry_no1")
            Me.columnlocal_cost = MyBase.Columns("local_cost")
            Me.columnforeign_cost = MyBase.Columns("foreign_cost")
            Me.columnpct_incr = MyBase.Columns("pct_incr")
            Me.columnprice_increase = MyBase.Columns("price_increase")
            Me.columnnet_us_each = MyBase.Columns("net_us_each")
            Me.columnbase_weight = MyBase.Columns("base_weight")
            Me.columnus_cif_value = MyBase.Columns("us_cif_value")
        End Sub
        
    End Class
    
End Class
