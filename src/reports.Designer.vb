'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("reports"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class reports
    Inherits Global.System.Data.DataSet
    
    Private tabledata_entry_items As data_entry_itemsDataTable
    
    Private table_view_entry_totals As _view_entry_totalsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("data_entry_items")) Is Nothing) Then
                MyBase.Tables.Add(New data_entry_itemsDataTable(ds.Tables("data_entry_items")))
            End If
            If (Not (ds.Tables(" view_entry_totals")) Is Nothing) Then
                MyBase.Tables.Add(New _view_entry_totalsDataTable(ds.Tables(" view_entry_totals")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property data_entry_items() As data_entry_itemsDataTable
        Get
            Return Me.tabledata_entry_items
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _view_entry_totals() As _view_entry_totalsDataTable
        Get
            Return Me.table_view_entry_totals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As reports = CType(MyBase.Clone,reports)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("data_entry_items")) Is Nothing) Then
                MyBase.Tables.Add(New data_entry_itemsDataTable(ds.Tables("data_entry_items")))
            End If
            If (Not (ds.Tables(" view_entry_totals")) Is Nothing) Then
                MyBase.Tables.Add(New _view_entry_totalsDataTable(ds.Tables(" view_entry_totals")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledata_entry_items = CType(MyBase.Tables("data_entry_items"),data_entry_itemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledata_entry_items) Is Nothing) Then
                Me.tabledata_entry_items.InitVars
            End If
        End If
        Me.table_view_entry_totals = CType(MyBase.Tables(" view_entry_totals"),_view_entry_totalsDataTable)
        If (initTable = true) Then
            If (Not (Me.table_view_entry_totals) Is Nothing) Then
                Me.table_view_entry_totals.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "reports"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/reports.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledata_entry_items = New data_entry_itemsDataTable
        MyBase.Tables.Add(Me.tabledata_entry_items)
        Me.table_view_entry_totals = New _view_entry_totalsDataTable
        MyBase.Tables.Add(Me.table_view_entry_totals)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedata_entry_items() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_view_entry_totals() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As reports = New reports
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Delegate Sub data_entry_itemsRowChangeEventHandler(ByVal sender As Object, ByVal e As data_entry_itemsRowChangeEvent)
    
    Public Delegate Sub _view_entry_totalsRowChangeEventHandler(ByVal sender As Object, ByVal e As _view_entry_totalsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class data_entry_itemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of data_entry_itemsRow)
        
        Private columnrecord_number As Global.System.Data.DataColumn
        
        Private columnentry_no As Global.System.Data.DataColumn
        
        Private columninvoice_number As Global.System.Data.DataColumn
        
        Private columninvoice_page As Global.System.Data.DataColumn
        
        Private columnline_number As Global.System.Data.DataColumn
        
        Private columnstock_no As Global.System.Data.DataColumn
        
        Private columntariff_no As Global.System.Data.DataColumn
        
        Private columnquantity As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnpackages As Global.System.Data.DataColumn
        
        Private columninvoice_amount As Global.System.Data.DataColumn
        
        Private columnadditional_charge As Global.System.Data.DataColumn
        
        Private columndiscount As Global.System.Data.DataColumn
        
        Private columncurrency_code As Global.System.Data.DataColumn
        
        Private columnexchange_rate As Global.System.Data.DataColumn
        
        Private columnentry_group As Global.System.Data.DataColumn
        
        Private columngross_weight As Global.System.Data.DataColumn
        
        Private columnnet_weight As Global.System.Data.DataColumn
        
        Private columnpackage_code As Global.System.Data.DataColumn
        
        Private columnregime_code As Global.System.Data.DataColumn
        
        Private columncpc_code As Global.System.Data.DataColumn
        
        Private columnprocedure_code As Global.System.Data.DataColumn
        
        Private columnsuppl_weight As Global.System.Data.DataColumn
        
        Private columnsuppl_desc As Global.System.Data.DataColumn
        
        Private columnentry_code As Global.System.Data.DataColumn
        
        Private columncountry_code As Global.System.Data.DataColumn
        
        Private columnrpt_unit As Global.System.Data.DataColumn
        
        Private columnPreceeding_code As Global.System.Data.DataColumn
        
        Private columnpurchase_order As Global.System.Data.DataColumn
        
        Private columnlicense_number As Global.System.Data.DataColumn
        
        Private columnbond As Global.System.Data.DataColumn
        
        Private columnid_rate As Global.System.Data.DataColumn
        
        Private columngst_rate As Global.System.Data.DataColumn
        
        Private columnet_rate As Global.System.Data.DataColumn
        
        Private columnrrd_rate As Global.System.Data.DataColumn
        
        Private columnrrd_mode As Global.System.Data.DataColumn
        
        Private columnrrd_unit As Global.System.Data.DataColumn
        
        Private columnnatl_status As Global.System.Data.DataColumn
        
        Private columnsuppl_weight_unit As Global.System.Data.DataColumn
        
        Private columnpacking_list As Global.System.Data.DataColumn
        
        Private columnid_taxes As Global.System.Data.DataColumn
        
        Private columngst_taxes As Global.System.Data.DataColumn
        
        Private columnet_taxes As Global.System.Data.DataColumn
        
        Private columnrrd_taxes As Global.System.Data.DataColumn
        
        Private columncif_value As Global.System.Data.DataColumn
        
        Private columnfreight As Global.System.Data.DataColumn
        
        Private columnid_rate_exemption As Global.System.Data.DataColumn
        
        Private columngst_rate_exemption As Global.System.Data.DataColumn
        
        Private columnet_rate_exemption As Global.System.Data.DataColumn
        
        Private columnrrd_rate_exemption As Global.System.Data.DataColumn
        
        Private columncalculation_mode As Global.System.Data.DataColumn
        
        Private columnselection As Global.System.Data.DataColumn
        
        Private columnec_code As Global.System.Data.DataColumn
        
        Private columntemp_1 As Global.System.Data.DataColumn
        
        Private columnflagged As Global.System.Data.DataColumn
        
        Private columnsuppl_qty As Global.System.Data.DataColumn
        
        Private columnvin_number As Global.System.Data.DataColumn
        
        Private columnvehicle_year As Global.System.Data.DataColumn
        
        Private columnvehicle_make As Global.System.Data.DataColumn
        
        Private columnvehicle_color As Global.System.Data.DataColumn
        
        Private columnvehicle_mileage As Global.System.Data.DataColumn
        
        Private columnvehicle_gvw As Global.System.Data.DataColumn
        
        Private columnvehicle_EngineCapacity As Global.System.Data.DataColumn
        
        Private columnvehicle_class As Global.System.Data.DataColumn
        
        Private columnvehicle_passengers As Global.System.Data.DataColumn
        
        Private columnvehicle_license As Global.System.Data.DataColumn
        
        Private columnbill_of_sale As Global.System.Data.DataColumn
        
        Private columnVehicle_price As Global.System.Data.DataColumn
        
        Private columninsurance As Global.System.Data.DataColumn
        
        Private _columnpreceeding_code As Global.System.Data.DataColumn
        
        Private columnrrdrate_id As Global.System.Data.DataColumn
        
        Private columnvehicle_mileage1 As Global.System.Data.DataColumn
        
        Private _columnvehicle_enginecapacity As Global.System.Data.DataColumn
        
        Private columnvehicle_type As Global.System.Data.DataColumn
        
        Private columnengine_size As Global.System.Data.DataColumn
        
        Private columninvoice_date As Global.System.Data.DataColumn
        
        Private columnsocial_fee As Global.System.Data.DataColumn
        
        Private columnadmin_fee As Global.System.Data.DataColumn
        
        Private columnalternate_group As Global.System.Data.DataColumn
        
        Private columnlocal_cost_global As Global.System.Data.DataColumn
        
        Private columnlocal_cost_item As Global.System.Data.DataColumn
        
        Private columndrayage As Global.System.Data.DataColumn
        
        Private columnother As Global.System.Data.DataColumn
        
        Private columnsupplier_code As Global.System.Data.DataColumn
        
        Private columnbonding_number As Global.System.Data.DataColumn
        
        Private columncleared As Global.System.Data.DataColumn
        
        Private columnexciserate_id As Global.System.Data.DataColumn
        
        Private columnexcise_taxes As Global.System.Data.DataColumn
        
        Private columnexcise_rate_exemption As Global.System.Data.DataColumn
        
        Private columnexcise_mode As Global.System.Data.DataColumn
        
        Private columnexcise_rate As Global.System.Data.DataColumn
        
        Private columnexcise_divisor As Global.System.Data.DataColumn
        
        Private columnsource_entry As Global.System.Data.DataColumn
        
        Private columnupc_code As Global.System.Data.DataColumn
        
        Private columnerror_comments As Global.System.Data.DataColumn
        
        Private columnsupplier_fob As Global.System.Data.DataColumn
        
        Private columnconsolidator_id As Global.System.Data.DataColumn
        
        Private columnentry_no1 As Global.System.Data.DataColumn
        
        Private columnconsolidator_id1 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "data_entry_items"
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
        Public ReadOnly Property record_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecord_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_pageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_page
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property line_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnline_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stock_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tariff_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntariff_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property packagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpackages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_amount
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
        Public ReadOnly Property currency_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrency_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exchange_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexchange_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_groupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_group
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
        Public ReadOnly Property package_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpackage_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regime_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregime_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cpc_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncpc_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property procedure_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocedure_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property suppl_weightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppl_weight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property suppl_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppl_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property country_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rpt_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrpt_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Preceeding_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreceeding_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purchase_orderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurchase_order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property license_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlicense_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bondColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbond
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gst_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngst_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property et_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnet_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rrd_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrrd_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rrd_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrrd_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rrd_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrrd_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property natl_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnatl_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property suppl_weight_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppl_weight_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property packing_listColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpacking_list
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
        Public ReadOnly Property cif_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncif_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property freightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfreight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_rate_exemptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_rate_exemption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gst_rate_exemptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngst_rate_exemption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property et_rate_exemptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnet_rate_exemption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rrd_rate_exemptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrrd_rate_exemption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property calculation_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncalculation_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property selectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnselection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ec_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnec_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property temp_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntemp_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property flaggedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflagged
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property suppl_qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppl_qty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vin_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvin_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vehicle_yearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvehicle_year
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vehicle_makeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvehicle_make
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vehicle_colorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvehicle_color
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vehicle_mileageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvehicle_mileage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vehicle_gvwColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvehicle_gvw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vehicle_EngineCapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvehicle_EngineCapacity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vehicle_classColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvehicle_class
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vehicle_passengersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvehicle_passengers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vehicle_licenseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvehicle_license
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bill_of_saleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbill_of_sale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Vehicle_priceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVehicle_price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property insuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsurance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _preceeding_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnpreceeding_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rrdrate_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrrdrate_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vehicle_mileage1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvehicle_mileage1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _vehicle_enginecapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnvehicle_enginecapacity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vehicle_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvehicle_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property engine_sizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnengine_size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property social_feeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsocial_fee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_feeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_fee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alternate_groupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalternate_group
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
        Public ReadOnly Property drayageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndrayage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property otherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnother
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property supplier_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupplier_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bonding_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbonding_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clearedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncleared
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exciserate_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexciserate_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_taxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_rate_exemptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_rate_exemption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_divisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_divisor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property source_entryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsource_entry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property upc_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnupc_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property error_commentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnerror_comments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property supplier_fobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupplier_fob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property consolidator_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnconsolidator_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_no1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_no1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property consolidator_id1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnconsolidator_id1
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As data_entry_itemsRow
            Get
                Return CType(Me.Rows(index),data_entry_itemsRow)
            End Get
        End Property
        
        Public Event data_entry_itemsRowChanging As data_entry_itemsRowChangeEventHandler
        
        Public Event data_entry_itemsRowChanged As data_entry_itemsRowChangeEventHandler
        
        Public Event data_entry_itemsRowDeleting As data_entry_itemsRowChangeEventHandler
        
        Public Event data_entry_itemsRowDeleted As data_entry_itemsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddata_entry_itemsRow(ByVal row As data_entry_itemsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddata_entry_itemsRow( _
                    ByVal record_number As UInteger,  _
                    ByVal entry_no As UInteger,  _
                    ByVal invoice_number As String,  _
                    ByVal invoice_page As UInteger,  _
                    ByVal line_number As UInteger,  _
                    ByVal stock_no As String,  _
                    ByVal tariff_no As String,  _
                    ByVal quantity As Decimal,  _
                    ByVal description As String,  _
                    ByVal packages As Decimal,  _
                    ByVal invoice_amount As Decimal,  _
                    ByVal additional_charge As Decimal,  _
                    ByVal discount As Decimal,  _
                    ByVal currency_code As String,  _
                    ByVal exchange_rate As Decimal,  _
                    ByVal entry_group As UInteger,  _
                    ByVal gross_weight As Decimal,  _
                    ByVal net_weight As Decimal,  _
                    ByVal package_code As String,  _
                    ByVal regime_code As String,  _
                    ByVal cpc_code As String,  _
                    ByVal procedure_code As String,  _
                    ByVal suppl_weight As Decimal,  _
                    ByVal suppl_desc As String,  _
                    ByVal entry_code As String,  _
                    ByVal country_code As String,  _
                    ByVal rpt_unit As String,  _
                    ByVal Preceeding_code As String,  _
                    ByVal purchase_order As String,  _
                    ByVal license_number As String,  _
                    ByVal bond As String,  _
                    ByVal id_rate As Decimal,  _
                    ByVal gst_rate As Decimal,  _
                    ByVal et_rate As Decimal,  _
                    ByVal rrd_rate As Decimal,  _
                    ByVal rrd_mode As String,  _
                    ByVal rrd_unit As Decimal,  _
                    ByVal natl_status As String,  _
                    ByVal suppl_weight_unit As String,  _
                    ByVal packing_list As Decimal,  _
                    ByVal id_taxes As Decimal,  _
                    ByVal gst_taxes As Decimal,  _
                    ByVal et_taxes As Decimal,  _
                    ByVal rrd_taxes As Decimal,  _
                    ByVal cif_value As Decimal,  _
                    ByVal freight As Decimal,  _
                    ByVal id_rate_exemption As Decimal,  _
                    ByVal gst_rate_exemption As Decimal,  _
                    ByVal et_rate_exemption As Decimal,  _
                    ByVal rrd_rate_exemption As Decimal,  _
                    ByVal calculation_mode As String,  _
                    ByVal selection As String,  _
                    ByVal ec_code As String,  _
                    ByVal temp_1 As String,  _
                    ByVal flagged As String,  _
                    ByVal suppl_qty As Decimal,  _
                    ByVal vin_number As String,  _
                    ByVal vehicle_year As String,  _
                    ByVal vehicle_make As String,  _
                    ByVal vehicle_color As String,  _
                    ByVal vehicle_mileage As Decimal,  _
                    ByVal vehicle_gvw As Decimal,  _
                    ByVal vehicle_EngineCapacity As String,  _
                    ByVal vehicle_class As String,  _
                    ByVal vehicle_passengers As UInteger,  _
                    ByVal vehicle_license As String,  _
                    ByVal bill_of_sale As String,  _
                    ByVal Vehicle_price As Decimal,  _
                    ByVal insurance As Decimal,  _
                    ByVal _preceeding_code As String,  _
                    ByVal rrdrate_id As UInteger,  _
                    ByVal vehicle_mileage1 As String,  _
                    ByVal _vehicle_enginecapacity As String,  _
                    ByVal vehicle_type As String,  _
                    ByVal engine_size As String,  _
                    ByVal invoice_date As Date,  _
                    ByVal social_fee As Decimal,  _
                    ByVal admin_fee As Decimal,  _
                    ByVal alternate_group As UInteger,  _
                    ByVal local_cost_global As Decimal,  _
                    ByVal local_cost_item As Decimal,  _
                    ByVal drayage As Decimal,  _
                    ByVal other As Decimal,  _
                    ByVal supplier_code As String,  _
                    ByVal bonding_number As UInteger,  _
                    ByVal cleared As String,  _
                    ByVal exciserate_id As UInteger,  _
                    ByVal excise_taxes As Decimal,  _
                    ByVal excise_rate_exemption As Decimal,  _
                    ByVal excise_mode As String,  _
                    ByVal excise_rate As Decimal,  _
                    ByVal excise_divisor As Integer,  _
                    ByVal source_entry As UInteger,  _
                    ByVal upc_code As String,  _
                    ByVal error_comments As String,  _
                    ByVal supplier_fob As Decimal,  _
                    ByVal consolidator_id As Integer,  _
                    ByVal entry_no1 As Integer,  _
                    ByVal consolidator_id1 As UInteger) As data_entry_itemsRow
            Dim rowdata_entry_itemsRow As data_entry_itemsRow = CType(Me.NewRow,data_entry_itemsRow)
            Dim columnValuesArray() As Object = New Object() {record_number, entry_no, invoice_number, invoice_page, line_number, stock_no, tariff_no, quantity, description, packages, invoice_amount, additional_charge, discount, currency_code, exchange_rate, entry_group, gross_weight, net_weight, package_code, regime_code, cpc_code, procedure_code, suppl_weight, suppl_desc, entry_code, country_code, rpt_unit, Preceeding_code, purchase_order, license_number, bond, id_rate, gst_rate, et_rate, rrd_rate, rrd_mode, rrd_unit, natl_status, suppl_weight_unit, packing_list, id_taxes, gst_taxes, et_taxes, rrd_taxes, cif_value, freight, id_rate_exemption, gst_rate_exemption, et_rate_exemption, rrd_rate_exemption, calculation_mode, selection, ec_code, temp_1, flagged, suppl_qty, vin_number, vehicle_year, vehicle_make, vehicle_color, vehicle_mileage, vehicle_gvw, vehicle_EngineCapacity, vehicle_class, vehicle_passengers, vehicle_license, bill_of_sale, Vehicle_price, insurance, _preceeding_code, rrdrate_id, vehicle_mileage1, _vehicle_enginecapacity, vehicle_type, engine_size, invoice_date, social_fee, admin_fee, alternate_group, local_cost_global, local_cost_item, drayage, other, supplier_code, bonding_number, cleared, exciserate_id, excise_taxes, excise_rate_exemption, excise_mode, excise_rate, excise_divisor, source_entry, upc_code, error_comments, supplier_fob, consolidator_id, entry_no1, consolidator_id1}
            rowdata_entry_itemsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdata_entry_itemsRow)
            Return rowdata_entry_itemsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByrecord_number(ByVal record_number As UInteger) As data_entry_itemsRow
            Return CType(Me.Rows.Find(New Object() {record_number}),data_entry_itemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As data_entry_itemsDataTable = CType(MyBase.Clone,data_entry_itemsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New data_entry_itemsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnrecord_number = MyBase.Columns("record_number")
            Me.columnentry_no = MyBase.Columns("entry_no")
            Me.columninvoice_number = MyBase.Columns("invoice_number")
            Me.columninvoice_page = MyBase.Columns("invoice_page")
            Me.columnline_number = MyBase.Columns("line_number")
            Me.columnstock_no = MyBase.Columns("stock_no")
            Me.columntariff_no = MyBase.Columns("tariff_no")
            Me.columnquantity = MyBase.Columns("quantity")
            Me.columndescription = MyBase.Columns("description")
            Me.columnpackages = MyBase.Columns("packages")
            Me.columninvoice_amount = MyBase.Columns("invoice_amount")
            Me.columnadditional_charge = MyBase.Columns("additional_charge")
            Me.columndiscount = MyBase.Columns("discount")
            Me.columncurrency_code = MyBase.Columns("currency_code")
            Me.columnexchange_rate = MyBase.Columns("exchange_rate")
            Me.columnentry_group = MyBase.Columns("entry_group")
            Me.columngross_weight = MyBase.Columns("gross_weight")
            Me.columnnet_weight = MyBase.Columns("net_weight")
            Me.columnpackage_code = MyBase.Columns("package_code")
            Me.columnregime_code = MyBase.Columns("regime_code")
            Me.columncpc_code = MyBase.Columns("cpc_code")
            Me.columnprocedure_code = MyBase.Columns("procedure_code")
            Me.columnsuppl_weight = MyBase.Columns("suppl_weight")
            Me.columnsuppl_desc = MyBase.Columns("suppl_desc")
            Me.columnentry_code = MyBase.Columns("entry_code")
            Me.columncountry_code = MyBase.Columns("country_code")
            Me.columnrpt_unit = MyBase.Columns("rpt_unit")
            Me.columnPreceeding_code = MyBase.Columns("Preceeding_code")
            Me.columnpurchase_order = MyBase.Columns("purchase_order")
            Me.columnlicense_number = MyBase.Columns("license_number")
            Me.columnbond = MyBase.Columns("bond")
            Me.columnid_rate = MyBase.Columns("id_rate")
            Me.columngst_rate = MyBase.Columns("gst_rate")
            Me.columnet_rate = MyBase.Columns("et_rate")
            Me.columnrrd_rate = MyBase.Columns("rrd_rate")
            Me.columnrrd_mode = MyBase.Columns("rrd_mode")
            Me.columnrrd_unit = MyBase.Columns("rrd_unit")
            Me.columnnatl_status = MyBase.Columns("natl_status")
            Me.columnsuppl_weight_unit = MyBase.Columns("suppl_weight_unit")
            Me.columnpacking_list = MyBase.Columns("packing_list")
            Me.columnid_taxes = MyBase.Columns("id_taxes")
            Me.columngst_taxes = MyBase.Columns("gst_taxes")
            Me.columnet_taxes = MyBase.Columns("et_taxes")
            Me.columnrrd_taxes = MyBase.Columns("rrd_taxes")
            Me.columncif_value = MyBase.Columns("cif_value")
            Me.columnfreight = MyBase.Columns("freight")
            Me.columnid_rate_exemption = MyBase.Columns("id_rate_exemption")
            Me.columngst_rate_exemption = MyBase.Columns("gst_rate_exemption")
            Me.columnet_rate_exemption = MyBase.Columns("et_rate_exemption")
            Me.columnrrd_rate_exemption = MyBase.Columns("rrd_rate_exemption")
            Me.columncalculation_mode = MyBase.Columns("calculation_mode")
            Me.columnselection = MyBase.Columns("selection")
            Me.columnec_code = MyBase.Columns("ec_code")
            Me.columntemp_1 = MyBase.Columns("temp_1")
            Me.columnflagged = MyBase.Columns("flagged")
            Me.columnsuppl_qty = MyBase.Columns("suppl_qty")
            Me.columnvin_number = MyBase.Columns("vin_number")
            Me.columnvehicle_year = MyBase.Columns("vehicle_year")
            Me.columnvehicle_make = MyBase.Columns("vehicle_make")
            Me.columnvehicle_color = MyBase.Columns("vehicle_color")
            Me.columnvehicle_mileage = MyBase.Columns("vehicle_mileage")
            Me.columnvehicle_gvw = MyBase.Columns("vehicle_gvw")
            Me.columnvehicle_EngineCapacity = MyBase.Columns("vehicle_EngineCapacity")
            Me.columnvehicle_class = MyBase.Columns("vehicle_class")
            Me.columnvehicle_passengers = MyBase.Columns("vehicle_passengers")
            Me.columnvehicle_license = MyBase.Columns("vehicle_license")
            Me.columnbill_of_sale = MyBase.Columns("bill_of_sale")
            Me.columnVehicle_price = MyBase.Columns("Vehicle_price")
            Me.columninsurance = MyBase.Columns("insurance")
            Me._columnpreceeding_code = MyBase.Columns("preceeding_code")
            Me.columnrrdrate_id = MyBase.Columns("rrdrate_id")
            Me.columnvehicle_mileage1 = MyBase.Columns("vehicle_mileage1")
            Me._columnvehicle_enginecapacity = MyBase.Columns("vehicle_enginecapacity")
            Me.columnvehicle_type = MyBase.Columns("vehicle_type")
            Me.columnengine_size = MyBase.Columns("engine_size")
            Me.columninvoice_date = MyBase.Columns("invoice_date")
            Me.columnsocial_fee = MyBase.Columns("social_fee")
            Me.columnadmin_fee = MyBase.Columns("admin_fee")
            Me.columnalternate_group = MyBase.Columns("alternate_group")
            Me.columnlocal_cost_global = MyBase.Columns("local_cost_global")
            Me.columnlocal_cost_item = MyBase.Columns("local_cost_item")
            Me.columndrayage = MyBase.Columns("drayage")
            Me.columnother = MyBase.Columns("other")
            Me.columnsupplier_code = MyBase.Columns("supplier_code")
            Me.columnbonding_number = MyBase.Columns("bonding_number")
            Me.columncleared = MyBase.Columns("cleared")
            Me.columnexciserate_id = MyBase.Columns("exciserate_id")
            Me.columnexcise_taxes = MyBase.Columns("excise_taxes")
            Me.columnexcise_rate_exemption = MyBase.Columns("excise_rate_exemption")
            Me.columnexcise_mode = MyBase.Columns("excise_mode")
            Me.columnexcise_rate = MyBase.Columns("excise_rate")
            Me.columnexcise_divisor = MyBase.Columns("excise_divisor")
            Me.columnsource_entry = MyBase.Columns("source_entry")
            Me.columnupc_code = MyBase.Columns("upc_code")
            Me.columnerror_comments = MyBase.Columns("error_comments")
            Me.columnsupplier_fob = MyBase.Columns("supplier_fob")
            Me.columnconsolidator_id = MyBase.Columns("consolidator_id")
            Me.columnentry_no1 = MyBase.Columns("entry_no1")
            Me.columnconsolidator_id1 = MyBase.Columns("consolidator_id1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnrecord_number = New Global.System.Data.DataColumn("record_number", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecord_number)
            Me.columnentry_no = New Global.System.Data.DataColumn("entry_no", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_no)
            Me.columninvoice_number = New Global.System.Data.DataColumn("invoice_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_number)
            Me.columninvoice_page = New Global.System.Data.DataColumn("invoice_page", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_page)
            Me.columnline_number = New Global.System.Data.DataColumn("line_number", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnline_number)
            Me.columnstock_no = New Global.System.Data.DataColumn("stock_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_no)
            Me.columntariff_no = New Global.System.Data.DataColumn("tariff_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntariff_no)
            Me.columnquantity = New Global.System.Data.DataColumn("quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquantity)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnpackages = New Global.System.Data.DataColumn("packages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpackages)
            Me.columninvoice_amount = New Global.System.Data.DataColumn("invoice_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_amount)
            Me.columnadditional_charge = New Global.System.Data.DataColumn("additional_charge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadditional_charge)
            Me.columndiscount = New Global.System.Data.DataColumn("discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount)
            Me.columncurrency_code = New Global.System.Data.DataColumn("currency_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency_code)
            Me.columnexchange_rate = New Global.System.Data.DataColumn("exchange_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexchange_rate)
            Me.columnentry_group = New Global.System.Data.DataColumn("entry_group", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_group)
            Me.columngross_weight = New Global.System.Data.DataColumn("gross_weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngross_weight)
            Me.columnnet_weight = New Global.System.Data.DataColumn("net_weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnet_weight)
            Me.columnpackage_code = New Global.System.Data.DataColumn("package_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpackage_code)
            Me.columnregime_code = New Global.System.Data.DataColumn("regime_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregime_code)
            Me.columncpc_code = New Global.System.Data.DataColumn("cpc_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncpc_code)
            Me.columnprocedure_code = New Global.System.Data.DataColumn("procedure_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocedure_code)
            Me.columnsuppl_weight = New Global.System.Data.DataColumn("suppl_weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppl_weight)
            Me.columnsuppl_desc = New Global.System.Data.DataColumn("suppl_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppl_desc)
            Me.columnentry_code = New Global.System.Data.DataColumn("entry_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_code)
            Me.columncountry_code = New Global.System.Data.DataColumn("country_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_code)
            Me.columnrpt_unit = New Global.System.Data.DataColumn("rpt_unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrpt_unit)
            Me.columnPreceeding_code = New Global.System.Data.DataColumn("Preceeding_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreceeding_code)
            Me.columnpurchase_order = New Global.System.Data.DataColumn("purchase_order", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurchase_order)
            Me.columnlicense_number = New Global.System.Data.DataColumn("license_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlicense_number)
            Me.columnbond = New Global.System.Data.DataColumn("bond", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbond)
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
            Me.columnrrd_unit = New Global.System.Data.DataColumn("rrd_unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrd_unit)
            Me.columnnatl_status = New Global.System.Data.DataColumn("natl_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnatl_status)
            Me.columnsuppl_weight_unit = New Global.System.Data.DataColumn("suppl_weight_unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppl_weight_unit)
            Me.columnpacking_list = New Global.System.Data.DataColumn("packing_list", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnid_rate_exemption = New Global.System.Data.DataColumn("id_rate_exemption", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_rate_exemption)
            Me.columngst_rate_exemption = New Global.System.Data.DataColumn("gst_rate_exemption", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngst_rate_exemption)
            Me.columnet_rate_exemption = New Global.System.Data.DataColumn("et_rate_exemption", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnet_rate_exemption)
            Me.columnrrd_rate_exemption = New Global.System.Data.DataColumn("rrd_rate_exemption", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrd_rate_exemption)
            Me.columncalculation_mode = New Global.System.Data.DataColumn("calculation_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncalculation_mode)
            Me.columnselection = New Global.System.Data.DataColumn("selection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnselection)
            Me.columnec_code = New Global.System.Data.DataColumn("ec_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnec_code)
            Me.columntemp_1 = New Global.System.Data.DataColumn("temp_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntemp_1)
            Me.columnflagged = New Global.System.Data.DataColumn("flagged", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflagged)
            Me.columnsuppl_qty = New Global.System.Data.DataColumn("suppl_qty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsuppl_qty)
            Me.columnvin_number = New Global.System.Data.DataColumn("vin_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvin_number)
            Me.columnvehicle_year = New Global.System.Data.DataColumn("vehicle_year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_year)
            Me.columnvehicle_make = New Global.System.Data.DataColumn("vehicle_make", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_make)
            Me.columnvehicle_color = New Global.System.Data.DataColumn("vehicle_color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_color)
            Me.columnvehicle_mileage = New Global.System.Data.DataColumn("vehicle_mileage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_mileage)
            Me.columnvehicle_gvw = New Global.System.Data.DataColumn("vehicle_gvw", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_gvw)
            Me.columnvehicle_EngineCapacity = New Global.System.Data.DataColumn("vehicle_EngineCapacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_EngineCapacity)
            Me.columnvehicle_class = New Global.System.Data.DataColumn("vehicle_class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_class)
            Me.columnvehicle_passengers = New Global.System.Data.DataColumn("vehicle_passengers", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_passengers)
            Me.columnvehicle_license = New Global.System.Data.DataColumn("vehicle_license", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_license)
            Me.columnbill_of_sale = New Global.System.Data.DataColumn("bill_of_sale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbill_of_sale)
            Me.columnVehicle_price = New Global.System.Data.DataColumn("Vehicle_price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicle_price)
            Me.columninsurance = New Global.System.Data.DataColumn("insurance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsurance)
            Me._columnpreceeding_code = New Global.System.Data.DataColumn("preceeding_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnpreceeding_code.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_preceeding_code")
            Me._columnpreceeding_code.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_preceeding_codeColumn")
            Me._columnpreceeding_code.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnpreceeding_code")
            Me._columnpreceeding_code.ExtendedProperties.Add("Generator_UserColumnName", "preceeding_code")
            MyBase.Columns.Add(Me._columnpreceeding_code)
            Me.columnrrdrate_id = New Global.System.Data.DataColumn("rrdrate_id", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrdrate_id)
            Me.columnvehicle_mileage1 = New Global.System.Data.DataColumn("vehicle_mileage1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_mileage1)
            Me._columnvehicle_enginecapacity = New Global.System.Data.DataColumn("vehicle_enginecapacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnvehicle_enginecapacity.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_vehicle_enginecapacity")
            Me._columnvehicle_enginecapacity.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_vehicle_enginecapacityColumn")
            Me._columnvehicle_enginecapacity.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnvehicle_enginecapacity")
            Me._columnvehicle_enginecapacity.ExtendedProperties.Add("Generator_UserColumnName", "vehicle_enginecapacity")
            MyBase.Columns.Add(Me._columnvehicle_enginecapacity)
            Me.columnvehicle_type = New Global.System.Data.DataColumn("vehicle_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicle_type)
            Me.columnengine_size = New Global.System.Data.DataColumn("engine_size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnengine_size)
            Me.columninvoice_date = New Global.System.Data.DataColumn("invoice_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_date)
            Me.columnsocial_fee = New Global.System.Data.DataColumn("social_fee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsocial_fee)
            Me.columnadmin_fee = New Global.System.Data.DataColumn("admin_fee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_fee)
            Me.columnalternate_group = New Global.System.Data.DataColumn("alternate_group", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalternate_group)
            Me.columnlocal_cost_global = New Global.System.Data.DataColumn("local_cost_global", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocal_cost_global)
            Me.columnlocal_cost_item = New Global.System.Data.DataColumn("local_cost_item", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocal_cost_item)
            Me.columndrayage = New Global.System.Data.DataColumn("drayage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndrayage)
            Me.columnother = New Global.System.Data.DataColumn("other", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother)
            Me.columnsupplier_code = New Global.System.Data.DataColumn("supplier_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupplier_code)
            Me.columnbonding_number = New Global.System.Data.DataColumn("bonding_number", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbonding_number)
            Me.columncleared = New Global.System.Data.DataColumn("cleared", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncleared)
            Me.columnexciserate_id = New Global.System.Data.DataColumn("exciserate_id", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexciserate_id)
            Me.columnexcise_taxes = New Global.System.Data.DataColumn("excise_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_taxes)
            Me.columnexcise_rate_exemption = New Global.System.Data.DataColumn("excise_rate_exemption", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_rate_exemption)
            Me.columnexcise_mode = New Global.System.Data.DataColumn("excise_mode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_mode)
            Me.columnexcise_rate = New Global.System.Data.DataColumn("excise_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_rate)
            Me.columnexcise_divisor = New Global.System.Data.DataColumn("excise_divisor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_divisor)
            Me.columnsource_entry = New Global.System.Data.DataColumn("source_entry", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsource_entry)
            Me.columnupc_code = New Global.System.Data.DataColumn("upc_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnupc_code)
            Me.columnerror_comments = New Global.System.Data.DataColumn("error_comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnerror_comments)
            Me.columnsupplier_fob = New Global.System.Data.DataColumn("supplier_fob", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupplier_fob)
            Me.columnconsolidator_id = New Global.System.Data.DataColumn("consolidator_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconsolidator_id)
            Me.columnentry_no1 = New Global.System.Data.DataColumn("entry_no1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_no1)
            Me.columnconsolidator_id1 = New Global.System.Data.DataColumn("consolidator_id1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnconsolidator_id1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnrecord_number}, true))
            Me.columnrecord_number.AllowDBNull = false
            Me.columnrecord_number.Unique = true
            Me.columnentry_no.AllowDBNull = false
            Me.columninvoice_number.AllowDBNull = false
            Me.columninvoice_number.MaxLength = 15
            Me.columninvoice_page.AllowDBNull = false
            Me.columnline_number.AllowDBNull = false
            Me.columnstock_no.AllowDBNull = false
            Me.columnstock_no.MaxLength = 20
            Me.columntariff_no.AllowDBNull = false
            Me.columntariff_no.MaxLength = 11
            Me.columnquantity.AllowDBNull = false
            Me.columndescription.AllowDBNull = false
            Me.columndescription.MaxLength = 75
            Me.columnpackages.AllowDBNull = false
            Me.columninvoice_amount.AllowDBNull = false
            Me.columnadditional_charge.AllowDBNull = false
            Me.columndiscount.AllowDBNull = false
            Me.columncurrency_code.AllowDBNull = false
            Me.columncurrency_code.MaxLength = 10
            Me.columnexchange_rate.AllowDBNull = false
            Me.columnentry_group.AllowDBNull = false
            Me.columngross_weight.AllowDBNull = false
            Me.columnnet_weight.AllowDBNull = false
            Me.columnpackage_code.AllowDBNull = false
            Me.columnpackage_code.MaxLength = 10
            Me.columnregime_code.AllowDBNull = false
            Me.columnregime_code.MaxLength = 10
            Me.columncpc_code.AllowDBNull = false
            Me.columncpc_code.MaxLength = 10
            Me.columnprocedure_code.AllowDBNull = false
            Me.columnprocedure_code.MaxLength = 10
            Me.columnsuppl_weight.AllowDBNull = false
            Me.columnsuppl_desc.AllowDBNull = false
            Me.columnsuppl_desc.MaxLength = 15
            Me.columnentry_code.AllowDBNull = false
            Me.columnentry_code.MaxLength = 5
            Me.columncountry_code.AllowDBNull = false
            Me.columncountry_code.MaxLength = 410
            Me.columnrpt_unit.AllowDBNull = false
            Me.columnrpt_unit.MaxLength = 10
            Me.columnPreceeding_code.AllowDBNull = false
            Me.columnPreceeding_code.MaxLength = 25
            Me.columnpurchase_order.AllowDBNull = false
            Me.columnpurchase_order.MaxLength = 15
            Me.columnlicense_number.AllowDBNull = false
            Me.columnlicense_number.MaxLength = 25
            Me.columnbond.AllowDBNull = false
            Me.columnbond.MaxLength = 1
            Me.columnid_rate.AllowDBNull = false
            Me.columngst_rate.AllowDBNull = false
            Me.columnet_rate.AllowDBNull = false
            Me.columnrrd_rate.AllowDBNull = false
            Me.columnrrd_mode.AllowDBNull = false
            Me.columnrrd_mode.MaxLength = 1
            Me.columnrrd_unit.AllowDBNull = false
            Me.columnnatl_status.AllowDBNull = false
            Me.columnnatl_status.MaxLength = 5
            Me.columnsuppl_weight_unit.MaxLength = 10
            Me.columnpacking_list.AllowDBNull = false
            Me.columnid_taxes.AllowDBNull = false
            Me.columngst_taxes.AllowDBNull = false
            Me.columnet_taxes.AllowDBNull = false
            Me.columnrrd_taxes.AllowDBNull = false
            Me.columncif_value.AllowDBNull = false
            Me.columnfreight.AllowDBNull = false
            Me.columnid_rate_exemption.AllowDBNull = false
            Me.columngst_rate_exemption.AllowDBNull = false
            Me.columnet_rate_exemption.AllowDBNull = false
            Me.columnrrd_rate_exemption.AllowDBNull = false
            Me.columncalculation_mode.AllowDBNull = false
            Me.columncalculation_mode.MaxLength = 1
            Me.columnselection.AllowDBNull = false
            Me.columnselection.MaxLength = 1
            Me.columnec_code.AllowDBNull = false
            Me.columnec_code.MaxLength = 10
            Me.columntemp_1.AllowDBNull = false
            Me.columntemp_1.MaxLength = 1
            Me.columnflagged.AllowDBNull = false
            Me.columnflagged.MaxLength = 1
            Me.columnsuppl_qty.AllowDBNull = false
            Me.columnvin_number.AllowDBNull = false
            Me.columnvin_number.MaxLength = 25
            Me.columnvehicle_year.AllowDBNull = false
            Me.columnvehicle_year.MaxLength = 4
            Me.columnvehicle_make.AllowDBNull = false
            Me.columnvehicle_make.MaxLength = 45
            Me.columnvehicle_color.AllowDBNull = false
            Me.columnvehicle_color.MaxLength = 45
            Me.columnvehicle_mileage.AllowDBNull = false
            Me.columnvehicle_gvw.AllowDBNull = false
            Me.columnvehicle_EngineCapacity.AllowDBNull = false
            Me.columnvehicle_EngineCapacity.MaxLength = 25
            Me.columnvehicle_class.AllowDBNull = false
            Me.columnvehicle_class.MaxLength = 25
            Me.columnvehicle_passengers.AllowDBNull = false
            Me.columnvehicle_license.AllowDBNull = false
            Me.columnvehicle_license.MaxLength = 15
            Me.columnbill_of_sale.AllowDBNull = false
            Me.columnbill_of_sale.MaxLength = 25
            Me.columnVehicle_price.AllowDBNull = false
            Me.columninsurance.AllowDBNull = false
            Me._columnpreceeding_code.AllowDBNull = false
            Me._columnpreceeding_code.MaxLength = 25
            Me.columnrrdrate_id.AllowDBNull = false
            Me.columnvehicle_mileage1.AllowDBNull = false
            Me.columnvehicle_mileage1.Caption = "vehicle_mileage"
            Me.columnvehicle_mileage1.MaxLength = 10
            Me._columnvehicle_enginecapacity.MaxLength = 25
            Me.columnvehicle_type.AllowDBNull = false
            Me.columnvehicle_type.MaxLength = 15
            Me.columnengine_size.AllowDBNull = false
            Me.columnengine_size.MaxLength = 15
            Me.columninvoice_date.AllowDBNull = false
            Me.columnsocial_fee.AllowDBNull = false
            Me.columnadmin_fee.AllowDBNull = false
            Me.columnalternate_group.AllowDBNull = false
            Me.columnlocal_cost_global.AllowDBNull = false
            Me.columnlocal_cost_item.AllowDBNull = false
            Me.columndrayage.AllowDBNull = false
            Me.columnother.AllowDBNull = false
            Me.columnsupplier_code.AllowDBNull = false
            Me.columnsupplier_code.MaxLength = 10
            Me.columnbonding_number.AllowDBNull = false
            Me.columncleared.AllowDBNull = false
            Me.columncleared.MaxLength = 1
            Me.columnexciserate_id.AllowDBNull = false
            Me.columnexcise_taxes.AllowDBNull = false
            Me.columnexcise_rate_exemption.AllowDBNull = false
            Me.columnexcise_mode.MaxLength = 1
            Me.columnsource_entry.AllowDBNull = false
            Me.columnupc_code.AllowDBNull = false
            Me.columnupc_code.MaxLength = 20
            Me.columnerror_comments.MaxLength = 65535
            Me.columnentry_no1.AllowDBNull = false
            Me.columnentry_no1.Caption = "entry_no"
            Me.columnconsolidator_id1.AllowDBNull = false
            Me.columnconsolidator_id1.Caption = "consolidator_id"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdata_entry_itemsRow() As data_entry_itemsRow
            Return CType(Me.NewRow,data_entry_itemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New data_entry_itemsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(data_entry_itemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent data_entry_itemsRowChanged(Me, New data_entry_itemsRowChangeEvent(CType(e.Row,data_entry_itemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent data_entry_itemsRowChanging(Me, New data_entry_itemsRowChangeEvent(CType(e.Row,data_entry_itemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent data_entry_itemsRowDeleted(Me, New data_entry_itemsRowChangeEvent(CType(e.Row,data_entry_itemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent data_entry_itemsRowDeleting(Me, New data_entry_itemsRowChangeEvent(CType(e.Row,data_entry_itemsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedata_entry_itemsRow(ByVal row As data_entry_itemsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As reports = New reports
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
            attribute2.FixedValue = "data_entry_itemsDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class _view_entry_totalsDataTable
        Inherits Global.System.Data.TypedTableBase(Of _view_entry_totalsRow)
        
        Private columnentry_no As Global.System.Data.DataColumn
        
        Private columnentry_code As Global.System.Data.DataColumn
        
        Private columnid_taxes As Global.System.Data.DataColumn
        
        Private columnet_taxes As Global.System.Data.DataColumn
        
        Private columnrrd_taxes As Global.System.Data.DataColumn
        
        Private columngst_taxes As Global.System.Data.DataColumn
        
        Private columnsocial_fee As Global.System.Data.DataColumn
        
        Private columnadmin_fee As Global.System.Data.DataColumn
        
        Private columnexcise_taxes As Global.System.Data.DataColumn
        
        Private columngst_lc As Global.System.Data.DataColumn
        
        Private columntotal_taxes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = " view_entry_totals"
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
        Public ReadOnly Property entry_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_taxes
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
        Public ReadOnly Property gst_taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngst_taxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property social_feeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsocial_fee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property admin_feeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadmin_fee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_taxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gst_lcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngst_lc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property total_taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_taxes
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _view_entry_totalsRow
            Get
                Return CType(Me.Rows(index),_view_entry_totalsRow)
            End Get
        End Property
        
        Public Event _view_entry_totalsRowChanging As _view_entry_totalsRowChangeEventHandler
        
        Public Event _view_entry_totalsRowChanged As _view_entry_totalsRowChangeEventHandler
        
        Public Event _view_entry_totalsRowDeleting As _view_entry_totalsRowChangeEventHandler
        
        Public Event _view_entry_totalsRowDeleted As _view_entry_totalsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Add_view_entry_totalsRow(ByVal row As _view_entry_totalsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Add_view_entry_totalsRow( _
                    ByVal entry_no As Integer,  _
                    ByVal entry_code As String,  _
                    ByVal id_taxes As Decimal,  _
                    ByVal et_taxes As Decimal,  _
                    ByVal rrd_taxes As Decimal,  _
                    ByVal gst_taxes As Decimal,  _
                    ByVal social_fee As Decimal,  _
                    ByVal admin_fee As Decimal,  _
                    ByVal excise_taxes As Decimal,  _
                    ByVal gst_lc As Decimal,  _
                    ByVal total_taxes As Decimal) As _view_entry_totalsRow
            Dim row_view_entry_totalsRow As _view_entry_totalsRow = CType(Me.NewRow,_view_entry_totalsRow)
            Dim columnValuesArray() As Object = New Object() {entry_no, entry_code, id_taxes, et_taxes, rrd_taxes, gst_taxes, social_fee, admin_fee, excise_taxes, gst_lc, total_taxes}
            row_view_entry_totalsRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_view_entry_totalsRow)
            Return row_view_entry_totalsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _view_entry_totalsDataTable = CType(MyBase.Clone,_view_entry_totalsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New _view_entry_totalsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnentry_no = MyBase.Columns("entry_no")
            Me.columnentry_code = MyBase.Columns("entry_code")
            Me.columnid_taxes = MyBase.Columns("id_taxes")
            Me.columnet_taxes = MyBase.Columns("et_taxes")
            Me.columnrrd_taxes = MyBase.Columns("rrd_taxes")
            Me.columngst_taxes = MyBase.Columns("gst_taxes")
            Me.columnsocial_fee = MyBase.Columns("social_fee")
            Me.columnadmin_fee = MyBase.Columns("admin_fee")
            Me.columnexcise_taxes = MyBase.Columns("excise_taxes")
            Me.columngst_lc = MyBase.Columns("gst_lc")
            Me.columntotal_taxes = MyBase.Columns("total_taxes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnentry_no = New Global.System.Data.DataColumn("entry_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_no)
            Me.columnentry_code = New Global.System.Data.DataColumn("entry_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_code)
            Me.columnid_taxes = New Global.System.Data.DataColumn("id_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_taxes)
            Me.columnet_taxes = New Global.System.Data.DataColumn("et_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnet_taxes)
            Me.columnrrd_taxes = New Global.System.Data.DataColumn("rrd_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrd_taxes)
            Me.columngst_taxes = New Global.System.Data.DataColumn("gst_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngst_taxes)
            Me.columnsocial_fee = New Global.System.Data.DataColumn("social_fee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsocial_fee)
            Me.columnadmin_fee = New Global.System.Data.DataColumn("admin_fee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadmin_fee)
            Me.columnexcise_taxes = New Global.System.Data.DataColumn("excise_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_taxes)
            Me.columngst_lc = New Global.System.Data.DataColumn("gst_lc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngst_lc)
            Me.columntotal_taxes = New Global.System.Data.DataColumn("total_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_taxes)
            Me.columnentry_no.AllowDBNull = false
            Me.columnentry_code.AllowDBNull = false
            Me.columnentry_code.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New_view_entry_totalsRow() As _view_entry_totalsRow
            Return CType(Me.NewRow,_view_entry_totalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _view_entry_totalsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_view_entry_totalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent _view_entry_totalsRowChanged(Me, New _view_entry_totalsRowChangeEvent(CType(e.Row,_view_entry_totalsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _view_entry_totalsRowChanging(Me, New _view_entry_totalsRowChangeEvent(CType(e.Row,_view_entry_totalsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _view_entry_totalsRowDeleted(Me, New _view_entry_totalsRowChangeEvent(CType(e.Row,_view_entry_totalsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _view_entry_totalsRowDeleting(Me, New _view_entry_totalsRowChangeEvent(CType(e.Row,_view_entry_totalsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove_view_entry_totalsRow(ByVal row As _view_entry_totalsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As reports = New reports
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
            attribute2.FixedValue = "_view_entry_totalsDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class data_entry_itemsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledata_entry_items As data_entry_itemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledata_entry_items = CType(Me.Table,data_entry_itemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property record_number() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_items.record_numberColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_items.record_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_items.entry_noColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_items.entry_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_number() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.invoice_numberColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.invoice_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_page() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_items.invoice_pageColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_items.invoice_pageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property line_number() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_items.line_numberColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_items.line_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stock_no() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.stock_noColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.stock_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tariff_no() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.tariff_noColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.tariff_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quantity() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.quantityColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.descriptionColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property packages() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.packagesColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.packagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_amount() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.invoice_amountColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.invoice_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property additional_charge() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.additional_chargeColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.additional_chargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property discount() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.discountColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property currency_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.currency_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.currency_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exchange_rate() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.exchange_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.exchange_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_group() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_items.entry_groupColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_items.entry_groupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gross_weight() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.gross_weightColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.gross_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property net_weight() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.net_weightColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.net_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property package_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.package_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.package_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regime_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.regime_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.regime_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cpc_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.cpc_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.cpc_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property procedure_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.procedure_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.procedure_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property suppl_weight() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.suppl_weightColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.suppl_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property suppl_desc() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.suppl_descColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.suppl_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.entry_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.entry_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property country_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.country_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.country_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rpt_unit() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.rpt_unitColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.rpt_unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Preceeding_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.Preceeding_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.Preceeding_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purchase_order() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.purchase_orderColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.purchase_orderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property license_number() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.license_numberColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.license_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bond() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.bondColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.bondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_rate() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.id_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.id_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gst_rate() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.gst_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.gst_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property et_rate() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.et_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.et_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_rate() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.rrd_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.rrd_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_mode() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.rrd_modeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.rrd_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_unit() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.rrd_unitColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.rrd_unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property natl_status() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.natl_statusColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.natl_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property suppl_weight_unit() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_items.suppl_weight_unitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'suppl_weight_unit' in table 'data_entry_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_items.suppl_weight_unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property packing_list() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.packing_listColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.packing_listColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_taxes() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.id_taxesColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.id_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gst_taxes() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.gst_taxesColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.gst_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property et_taxes() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.et_taxesColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.et_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_taxes() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.rrd_taxesColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.rrd_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cif_value() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.cif_valueColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.cif_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property freight() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.freightColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.freightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_rate_exemption() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.id_rate_exemptionColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.id_rate_exemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gst_rate_exemption() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.gst_rate_exemptionColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.gst_rate_exemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property et_rate_exemption() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.et_rate_exemptionColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.et_rate_exemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_rate_exemption() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.rrd_rate_exemptionColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.rrd_rate_exemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property calculation_mode() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.calculation_modeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.calculation_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property selection() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.selectionColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.selectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ec_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.ec_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.ec_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property temp_1() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.temp_1Column),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.temp_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property flagged() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.flaggedColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.flaggedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property suppl_qty() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.suppl_qtyColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.suppl_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vin_number() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.vin_numberColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.vin_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_year() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.vehicle_yearColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.vehicle_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_make() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.vehicle_makeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.vehicle_makeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_color() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.vehicle_colorColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.vehicle_colorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_mileage() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.vehicle_mileageColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.vehicle_mileageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_gvw() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.vehicle_gvwColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.vehicle_gvwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_EngineCapacity() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.vehicle_EngineCapacityColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.vehicle_EngineCapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_class() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.vehicle_classColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.vehicle_classColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_passengers() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_items.vehicle_passengersColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_items.vehicle_passengersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_license() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.vehicle_licenseColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.vehicle_licenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bill_of_sale() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.bill_of_saleColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.bill_of_saleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vehicle_price() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.Vehicle_priceColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.Vehicle_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property insurance() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.insuranceColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.insuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _preceeding_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_items._preceeding_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items._preceeding_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrdrate_id() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_items.rrdrate_idColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_items.rrdrate_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_mileage1() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.vehicle_mileage1Column),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.vehicle_mileage1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _vehicle_enginecapacity() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_items._vehicle_enginecapacityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_enginecapacity' in table 'data_entry_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_items._vehicle_enginecapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_type() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.vehicle_typeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.vehicle_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property engine_size() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.engine_sizeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.engine_sizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_date() As Date
            Get
                Return CType(Me(Me.tabledata_entry_items.invoice_dateColumn),Date)
            End Get
            Set
                Me(Me.tabledata_entry_items.invoice_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property social_fee() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.social_feeColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.social_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_fee() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.admin_feeColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.admin_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alternate_group() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_items.alternate_groupColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_items.alternate_groupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property local_cost_global() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.local_cost_globalColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.local_cost_globalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property local_cost_item() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.local_cost_itemColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.local_cost_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drayage() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.drayageColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.drayageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property other() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.otherColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.otherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supplier_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.supplier_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.supplier_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bonding_number() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_items.bonding_numberColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_items.bonding_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cleared() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.clearedColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.clearedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exciserate_id() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_items.exciserate_idColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_items.exciserate_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property excise_taxes() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.excise_taxesColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.excise_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property excise_rate_exemption() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_items.excise_rate_exemptionColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_items.excise_rate_exemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property excise_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_items.excise_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'excise_mode' in table 'data_entry_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_items.excise_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property excise_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_items.excise_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'excise_rate' in table 'data_entry_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_items.excise_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property excise_divisor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_items.excise_divisorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'excise_divisor' in table 'data_entry_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_items.excise_divisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property source_entry() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_items.source_entryColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_items.source_entryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property upc_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_items.upc_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_items.upc_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property error_comments() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_items.error_commentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'error_comments' in table 'data_entry_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_items.error_commentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supplier_fob() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_items.supplier_fobColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supplier_fob' in table 'data_entry_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_items.supplier_fobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property consolidator_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_items.consolidator_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'consolidator_id' in table 'data_entry_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_items.consolidator_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no1() As Integer
            Get
                Return CType(Me(Me.tabledata_entry_items.entry_no1Column),Integer)
            End Get
            Set
                Me(Me.tabledata_entry_items.entry_no1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property consolidator_id1() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_items.consolidator_id1Column),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_items.consolidator_id1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issuppl_weight_unitNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_items.suppl_weight_unitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsuppl_weight_unitNull()
            Me(Me.tabledata_entry_items.suppl_weight_unitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_vehicle_enginecapacityNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_items._vehicle_enginecapacityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_vehicle_enginecapacityNull()
            Me(Me.tabledata_entry_items._vehicle_enginecapacityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexcise_modeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_items.excise_modeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexcise_modeNull()
            Me(Me.tabledata_entry_items.excise_modeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexcise_rateNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_items.excise_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexcise_rateNull()
            Me(Me.tabledata_entry_items.excise_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexcise_divisorNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_items.excise_divisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexcise_divisorNull()
            Me(Me.tabledata_entry_items.excise_divisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iserror_commentsNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_items.error_commentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seterror_commentsNull()
            Me(Me.tabledata_entry_items.error_commentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issupplier_fobNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_items.supplier_fobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsupplier_fobNull()
            Me(Me.tabledata_entry_items.supplier_fobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isconsolidator_idNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_items.consolidator_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setconsolidator_idNull()
            Me(Me.tabledata_entry_items.consolidator_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _view_entry_totalsRow
        Inherits Global.System.Data.DataRow
        
        Private table_view_entry_totals As _view_entry_totalsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_view_entry_totals = CType(Me.Table,_view_entry_totalsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no() As Integer
            Get
                Return CType(Me(Me.table_view_entry_totals.entry_noColumn),Integer)
            End Get
            Set
                Me(Me.table_view_entry_totals.entry_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_code() As String
            Get
                Return CType(Me(Me.table_view_entry_totals.entry_codeColumn),String)
            End Get
            Set
                Me(Me.table_view_entry_totals.entry_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table_view_entry_totals.id_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_taxes' in table ' view_entry_totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_view_entry_totals.id_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property et_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table_view_entry_totals.et_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'et_taxes' in table ' view_entry_totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_view_entry_totals.et_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table_view_entry_totals.rrd_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rrd_taxes' in table ' view_entry_totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_view_entry_totals.rrd_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gst_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table_view_entry_totals.gst_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gst_taxes' in table ' view_entry_totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_view_entry_totals.gst_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property social_fee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table_view_entry_totals.social_feeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'social_fee' in table ' view_entry_totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_view_entry_totals.social_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_fee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table_view_entry_totals.admin_feeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'admin_fee' in table ' view_entry_totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_view_entry_totals.admin_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property excise_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table_view_entry_totals.excise_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'excise_taxes' in table ' view_entry_totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_view_entry_totals.excise_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gst_lc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table_view_entry_totals.gst_lcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gst_lc' in table ' view_entry_totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_view_entry_totals.gst_lcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.table_view_entry_totals.total_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_taxes' in table ' view_entry_totals' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_view_entry_totals.total_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_taxesNull() As Boolean
            Return Me.IsNull(Me.table_view_entry_totals.id_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_taxesNull()
            Me(Me.table_view_entry_totals.id_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iset_taxesNull() As Boolean
            Return Me.IsNull(Me.table_view_entry_totals.et_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setet_taxesNull()
            Me(Me.table_view_entry_totals.et_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrrd_taxesNull() As Boolean
            Return Me.IsNull(Me.table_view_entry_totals.rrd_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrrd_taxesNull()
            Me(Me.table_view_entry_totals.rrd_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgst_taxesNull() As Boolean
            Return Me.IsNull(Me.table_view_entry_totals.gst_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgst_taxesNull()
            Me(Me.table_view_entry_totals.gst_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issocial_feeNull() As Boolean
            Return Me.IsNull(Me.table_view_entry_totals.social_feeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsocial_feeNull()
            Me(Me.table_view_entry_totals.social_feeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_feeNull() As Boolean
            Return Me.IsNull(Me.table_view_entry_totals.admin_feeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_feeNull()
            Me(Me.table_view_entry_totals.admin_feeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexcise_taxesNull() As Boolean
            Return Me.IsNull(Me.table_view_entry_totals.excise_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexcise_taxesNull()
            Me(Me.table_view_entry_totals.excise_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgst_lcNull() As Boolean
            Return Me.IsNull(Me.table_view_entry_totals.gst_lcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgst_lcNull()
            Me(Me.table_view_entry_totals.gst_lcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istotal_taxesNull() As Boolean
            Return Me.IsNull(Me.table_view_entry_totals.total_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settotal_taxesNull()
            Me(Me.table_view_entry_totals.total_taxesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class data_entry_itemsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As data_entry_itemsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As data_entry_itemsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As data_entry_itemsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _view_entry_totalsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As _view_entry_totalsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As _view_entry_totalsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As _view_entry_totalsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Class view_import_statisticsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Class
