Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_cost_sheet_itemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_cost_sheet_itemsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnentry_no = New Global.System.Data.DataColumn("entry_no", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_no)
            Me.columnquantity = New Global.System.Data.DataColumn("quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquantity)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnstock_quantity = New Global.System.Data.DataColumn("stock_quantity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_quantity)
            Me.columnstock_no = New Global.System.Data.DataColumn("stock_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_no)
            Me.columnfob_value = New Global.System.Data.DataColumn("fob_value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfob_value)
            Me.columnexchange_rate = New Global.System.Data.DataColumn("exchange_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexchange_rate)
            Me.columnfreight = New Global.System.Data.DataColumn("freight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfreight)
            Me.columninsurance = New Global.System.Data.DataColumn("insurance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsurance)
            Me.columndrayage = New Global.System.Data.DataColumn("drayage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrayage)
            Me.columncif_value = New Global.System.Data.DataColumn("cif_value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncif_value)
            Me.columnid_taxes = New Global.System.Data.DataColumn("id_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_taxes)
            Me.columngst_taxes = New Global.System.Data.DataColumn("gst_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngst_taxes)
            Me.columnet_taxes = New Global.System.Data.DataColumn("et_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnet_taxes)
            Me.columnrrd_taxes = New Global.System.Data.DataColumn("rrd_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrd_taxes)
            Me.columnlocal_cost_global = New Global.System.Data.DataColumn("local_cost_global", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocal_cost_global)
            Me.columnlocal_cost_item = New Global.System.Data.DataColumn("local_cost_item", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocal_cost_item)
            Me.columnid_rate = New Global.System.Data.DataColumn("id_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_rate)
            Me.columnrrd_rate = New Global.System.Data.DataColumn("rrd_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrd_rate)
            Me.columnshipment_cost = New Global.System.Data.DataColumn("shipment_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshipment_cost)
            Me.columnunit_cost = New Global.System.Data.DataColumn("unit_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_cost)
            Me.columngst_exempt = New Global.System.Data.DataColumn("gst_exempt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngst_exempt)
            Me.columnsuppl_qty = New Global.System.Data.DataColumn("suppl_qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppl_qty)
            Me.columnsuppl_weight_unit = New Global.System.Data.DataColumn("suppl_weight_unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppl_weight_unit)
            Me.columnentry_group = New Global.System.Data.DataColumn("entry_group", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_group)
            Me.columnentry_code = New Global.System.Data.DataColumn("entry_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_code)
            Me.columntariff_no = New Global.System.Data.DataColumn("tariff_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntariff_no)
            Me.columngross_weight = New Global.System.Data.DataColumn("gross_weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngross_weight)
            Me.columnnet_weight = New Global.System.Data.DataColumn("net_weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnet_weight)
            Me.columnadditional_charge = New Global.System.Data.DataColumn("additional_charge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadditional_charge)
            Me.columndiscount = New Global.System.Data.DataColumn("discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount)
            Me.columninvoice_amount = New Global.System.Data.DataColumn("invoice_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_amount)
            Me.columnet_rate = New Global.System.Data.DataColumn("et_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnet_rate)
            Me.columngst_rate = New Global.System.Data.DataColumn("gst_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngst_rate)
            Me.columnexcise_taxes = New Global.System.Data.DataColumn("excise_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_taxes)
            Me.columnexcise_description = New Global.System.Data.DataColumn("excise_description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_description)
            Me.columnline_number = New Global.System.Data.DataColumn("line_number", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnline_number)
            Me.columninvoice_number = New Global.System.Data.DataColumn("invoice_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_number)
            Me.columnbond = New Global.System.Data.DataColumn("bond", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbond)
            Me.columnpackages = New Global.System.Data.DataColumn("packages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpackages)
            Me.columnvin_number = New Global.System.Data.DataColumn("vin_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvin_number)
            Me.columnpackage_code = New Global.System.Data.DataColumn("package_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpackage_code)
            Me.columnunit_less_gst = New Global.System.Data.DataColumn("unit_less_gst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_less_gst)
            Me.columneach_less_gst = New Global.System.Data.DataColumn("each_less_gst", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneach_less_gst)
            Me.columnrrd_description = New Global.System.Data.DataColumn("rrd_description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrd_description)
            Me.columnselected = New Global.System.Data.DataColumn("selected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnselected)
            Me.columnexcise_rate = New Global.System.Data.DataColumn("excise_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_rate)
            Me.columncalculation_mode = New Global.System.Data.DataColumn("calculation_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncalculation_mode)
            Me.columnrrd_mode = New Global.System.Data.DataColumn("rrd_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrd_mode)
            Me.columnexcise_mode = New Global.System.Data.DataColumn("excise_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_mode)
            Me.columnsuppl_desc = New Global.System.Data.DataColumn("suppl_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppl_desc)
            Me.columnentry_no1 = New Global.System.Data.DataColumn("entry_no1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_no1)
            Me.columnlocal_cost = New Global.System.Data.DataColumn("local_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocal_cost)
            Me.columnforeign_cost = New Global.System.Data.DataColumn("foreign_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforeign_cost)
            Me.columnpct_incr = New Global.System.Data.DataColumn("pct_incr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpct_incr)
            Me.columnprice_increase = New Global.System.Data.DataColumn("price_increase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprice_increase)
            Me.columnnet_us_each = New Global.System.Data.DataColumn("net_us_each", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnet_us_each)
            Me.columnbase_weight = New Global.System.Data.DataColumn("base_weight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbase_weight)
            Me.columnus_cif_value = New Global.System.Data.DataColumn("us_cif_value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnus_cif_value)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnstock_no}, true))
            Me.columnentry_no.AllowDBNull = false
            Me.columnquantity.AllowDBNull = false
            Me.columndescription.AllowDBNull = false
            Me.columndescription.MaxLength = 75
            Me.columnstock_quantity.AllowDBNull = false
            Me.columnstock_no.AllowDBNull = false
            Me.columnstock_no.Unique = true
            Me.columnstock_no.MaxLength = 14
            Me.columnfob_value.AllowDBNull = false
            Me.columnexchange_rate.AllowDBNull = false
            Me.columnfreight.AllowDBNull = false
            Me.columninsurance.AllowDBNull = false
            Me.columndrayage.AllowDBNull = false
            Me.columncif_value.AllowDBNull = false
            Me.columnid_taxes.AllowDBNull = false
            Me.columngst_taxes.AllowDBNull = false
            Me.columnet_taxes.AllowDBNull = false
            Me.columnrrd_taxes.AllowDBNull = false
            Me.columnlocal_cost_global.AllowDBNull = false
            Me.columnlocal_cost_item.AllowDBNull = false
            Me.columnshipment_cost.AllowDBNull = false
            Me.columnsuppl_qty.AllowDBNull = false
            Me.columnsuppl_weight_unit.MaxLength = 10
            Me.columnentry_group.AllowDBNull = false
            Me.columnentry_code.MaxLength = 5
            Me.columntariff_no.AllowDBNull = false
            Me.columntariff_no.MaxLength = 15
            Me.columngross_weight.AllowDBNull = false
            Me.columnnet_weight.AllowDBNull = false
            Me.columnadditional_charge.AllowDBNull = false
            Me.columndiscount.AllowDBNull = false
            Me.columninvoice_amount.AllowDBNull = false
            Me.columnexcise_taxes.AllowDBNull = false
            Me.columnexcise_description.AllowDBNull = false
            Me.columnexcise_description.MaxLength = 45
            Me.columnline_number.AllowDBNull = false
            Me.columninvoice_number.AllowDBNull = false
            Me.columninvoice_number.MaxLength = 15
            Me.columnbond.AllowDBNull = false
            Me.columnbond.MaxLength = 1
            Me.columnpackages.AllowDBNull = false
            Me.columnvin_number.AllowDBNull = false
            Me.columnvin_number.MaxLength = 25
            Me.columnpackage_code.AllowDBNull = false
            Me.columnpackage_code.MaxLength = 10
            Me.columnrrd_description.AllowDBNull = false
            Me.columnrrd_description.MaxLength = 100
            Me.columnselected.AllowDBNull = false
            Me.columnselected.MaxLength = 1
            Me.columncalculation_mode.AllowDBNull = false
            Me.columncalculation_mode.MaxLength = 1
            Me.columnrrd_mode.AllowDBNull = false
            Me.columnrrd_mode.MaxLength = 1
            Me.columnexcise_mode.MaxLength = 1
            Me.columnsuppl_desc.AllowDBNull = false
            Me.columnsuppl_desc.MaxLength = 15
            Me.columnentry_no1.AllowDBNull = false
            Me.columnentry_no1.Caption = "entry_no"
            Me.columnlocal_cost.AllowDBNull = false
            Me.columnforeign_cost.AllowDBNull = false
            Me.columnpct_incr.AllowDBNull = false
            Me.columnprice_increase.AllowDBNull = false
            Me.columnprice_increase.MaxLength = 1
            Me.columnbase_weight.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newview_cost_sheet_itemsRow() As view_cost_sheet_itemsRow
            Return CType(Me.NewRow,view_cost_sheet_itemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New view_cost_sheet_itemsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_cost_sheet_itemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_cost_sheet_itemsRowChanged(Me, New view_cost_sheet_itemsRowChangeEvent(CType(e.Row,view_cost_sheet_itemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_cost_sheet_itemsRowChanging(Me, New view_cost_sheet_itemsRowChangeEvent(CType(e.Row,view_cost_sheet_itemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_cost_sheet_itemsRowDeleted(Me, New view_cost_sheet_itemsRowChangeEvent(CType(e.Row,view_cost_sheet_itemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_cost_sheet_itemsRowDeleting(Me, New view_cost_sheet_itemsRowChangeEvent(CType(e.Row,view_cost_sheet_itemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeview_cost_sheet_itemsRow(ByVal row As view_cost_sheet_itemsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As reports_dataset = New reports_dataset
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "view_cost_sheet_itemsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class view_data_entry_additionalDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_data_entry_additionalRow)
        
        Private columnbatch_number As Global.System.Data.DataColumn
        
        Private columnfee_scope As Global.System.Data.DataColumn
        
        Private columnfee_type As Global.System.Data.DataColumn
        
        Private columninvoice_no As Global.System.Data.DataColumn
        
        Private columnentry_line_number As Global.System.Data.DataColumn
        
        Private columnfee_amount As Global.System.Data.DataColumn
        
        Private columnentry_no As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "view_data_entry_additional"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property batch_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbatch_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fee_scopeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfee_scope
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fee_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfee_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_line_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_line_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fee_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfee_amount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_no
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_data_entry_additionalRow
            Get
                Return CType(Me.Rows(index),view_data_entry_additionalRow)
            End Get
        End Property
        
        Public Event view_data_entry_additionalRowChanging As view_data_entry_additionalRowChangeEventHandler
        
        Public Event view_data_entry_additionalRowChanged As view_data_entry_additionalRowChangeEventHandler
        
        Public Event view_data_entry_additionalRowDeleting As view_data_entry_additionalRowChangeEventHandler
        
        Public Event view_data_entry_additionalRowDeleted As view_data_entry_additionalRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addview_data_entry_additionalRow(ByVal row As view_data_entry_additionalRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addview_data_entry_additionalRow(ByVal batch_number As UInteger, ByVal fee_scope As String, ByVal fee_type As String, ByVal invoice_no As String, ByVal entry_line_number As UInteger, ByVal fee_amount As Decimal, ByVal entry_no As UInteger) As view_data_entry_additionalRow
            Dim rowview_data_entry_additionalRow As view_data_entry_additionalRow = CType(Me.NewRow,view_data_entry_additionalRow)
            Dim columnValuesArray() As Object = New Object() {batch_number, fee_scope, fee_type, invoice_no, entry_line_number, fee_amount, entry_no}
            rowview_data_entry_additionalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowview_data_entry_additionalRow)
            Return rowview_data_entry_additionalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As view_data_entry_additionalDataTable = CType(MyBase.Clone,view_data_entry_additionalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New view_data_entry_additionalDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnbatch_number = MyBase.Columns("batch_number")
            Me.columnfee_scope = MyBase.Columns("fee_scope")
            Me.columnfee_type = MyBase.Columns("fee_type")
            Me.columninvoice_no = MyBase.Columns("invoice_no")
            Me.columnentry_line_number = MyBase.Columns("entry_line_number")
            Me.columnfee_amount = MyBase.Columns("fee_amount")
            Me.columnentry_no = MyBase.Columns("entry_no")
        End Sub
        
    End Class
    
End Class
