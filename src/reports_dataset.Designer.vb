'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("reports_dataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    Private tableview_purchase_orders As view_purchase_ordersDataTable
    
    Private tableview_cost_sheet_items As view_cost_sheet_itemsDataTable
    
    Private tableview_data_entry_additional As view_data_entry_additionalDataTable
    
    Private tableview_entry_charges As view_entry_chargesDataTable
    
    Private tabledata_entry_taxes As data_entry_taxesDataTable
    
    Private tableview_data_entryheader As view_data_entryheaderDataTable
    
    Private tableview_cost_sheet As view_cost_sheetDataTable
    
    Private tableview_data_bills As view_data_billsDataTable
    
    Private tableview_third_schedule As view_third_scheduleDataTable
    
    Private tableview_data_entry_performance As view_data_entry_performanceDataTable
    
    Private tableview_additional_charges As view_additional_chargesDataTable
    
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
            If (Not (ds.Tables("view_purchase_orders")) Is Nothing) Then
                MyBase.Tables.Add(New view_purchase_ordersDataTable(ds.Tables("view_purchase_orders")))
            End If
            If (Not (ds.Tables("view_cost_sheet_items")) Is Nothing) Then
                MyBase.Tables.Add(New view_cost_sheet_itemsDataTable(ds.Tables("view_cost_sheet_items")))
            End If
            If (Not (ds.Tables("view_data_entry_additional")) Is Nothing) Then
                MyBase.Tables.Add(New view_data_entry_additionalDataTable(ds.Tables("view_data_entry_additional")))
            End If
            If (Not (ds.Tables("view_entry_charges")) Is Nothing) Then
                MyBase.Tables.Add(New view_entry_chargesDataTable(ds.Tables("view_entry_charges")))
            End If
            If (Not (ds.Tables("data_entry_taxes")) Is Nothing) Then
                MyBase.Tables.Add(New data_entry_taxesDataTable(ds.Tables("data_entry_taxes")))
            End If
            If (Not (ds.Tables("view_data_entryheader")) Is Nothing) Then
                MyBase.Tables.Add(New view_data_entryheaderDataTable(ds.Tables("view_data_entryheader")))
            End If
            If (Not (ds.Tables("view_cost_sheet")) Is Nothing) Then
                MyBase.Tables.Add(New view_cost_sheetDataTable(ds.Tables("view_cost_sheet")))
            End If
            If (Not (ds.Tables("view_data_bills")) Is Nothing) Then
                MyBase.Tables.Add(New view_data_billsDataTable(ds.Tables("view_data_bills")))
            End If
            If (Not (ds.Tables("view_third_schedule")) Is Nothing) Then
                MyBase.Tables.Add(New view_third_scheduleDataTable(ds.Tables("view_third_schedule")))
            End If
            If (Not (ds.Tables("view_data_entry_performance")) Is Nothing) Then
                MyBase.Tables.Add(New view_data_entry_performanceDataTable(ds.Tables("view_data_entry_performance")))
            End If
            If (Not (ds.Tables("view_additional_charges")) Is Nothing) Then
                MyBase.Tables.Add(New view_additional_chargesDataTable(ds.Tables("view_additional_charges")))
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
    Public ReadOnly Property view_purchase_orders() As view_purchase_ordersDataTable
        Get
            Return Me.tableview_purchase_orders
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_cost_sheet_items() As view_cost_sheet_itemsDataTable
        Get
            Return Me.tableview_cost_sheet_items
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_data_entry_additional() As view_data_entry_additionalDataTable
        Get
            Return Me.tableview_data_entry_additional
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_entry_charges() As view_entry_chargesDataTable
        Get
            Return Me.tableview_entry_charges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property data_entry_taxes() As data_entry_taxesDataTable
        Get
            Return Me.tabledata_entry_taxes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_data_entryheader() As view_data_entryheaderDataTable
        Get
            Return Me.tableview_data_entryheader
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_cost_sheet() As view_cost_sheetDataTable
        Get
            Return Me.tableview_cost_sheet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_data_bills() As view_data_billsDataTable
        Get
            Return Me.tableview_data_bills
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_third_schedule() As view_third_scheduleDataTable
        Get
            Return Me.tableview_third_schedule
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_data_entry_performance() As view_data_entry_performanceDataTable
        Get
            Return Me.tableview_data_entry_performance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_additional_charges() As view_additional_chargesDataTable
        Get
            Return Me.tableview_additional_charges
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
        Dim cln As reports_dataset = CType(MyBase.Clone,reports_dataset)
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
            If (Not (ds.Tables("view_purchase_orders")) Is Nothing) Then
                MyBase.Tables.Add(New view_purchase_ordersDataTable(ds.Tables("view_purchase_orders")))
            End If
            If (Not (ds.Tables("view_cost_sheet_items")) Is Nothing) Then
                MyBase.Tables.Add(New view_cost_sheet_itemsDataTable(ds.Tables("view_cost_sheet_items")))
            End If
            If (Not (ds.Tables("view_data_entry_additional")) Is Nothing) Then
                MyBase.Tables.Add(New view_data_entry_additionalDataTable(ds.Tables("view_data_entry_additional")))
            End If
            If (Not (ds.Tables("view_entry_charges")) Is Nothing) Then
                MyBase.Tables.Add(New view_entry_chargesDataTable(ds.Tables("view_entry_charges")))
            End If
            If (Not (ds.Tables("data_entry_taxes")) Is Nothing) Then
                MyBase.Tables.Add(New data_entry_taxesDataTable(ds.Tables("data_entry_taxes")))
            End If
            If (Not (ds.Tables("view_data_entryheader")) Is Nothing) Then
                MyBase.Tables.Add(New view_data_entryheaderDataTable(ds.Tables("view_data_entryheader")))
            End If
            If (Not (ds.Tables("view_cost_sheet")) Is Nothing) Then
                MyBase.Tables.Add(New view_cost_sheetDataTable(ds.Tables("view_cost_sheet")))
            End If
            If (Not (ds.Tables("view_data_bills")) Is Nothing) Then
                MyBase.Tables.Add(New view_data_billsDataTable(ds.Tables("view_data_bills")))
            End If
            If (Not (ds.Tables("view_third_schedule")) Is Nothing) Then
                MyBase.Tables.Add(New view_third_scheduleDataTable(ds.Tables("view_third_schedule")))
            End If
            If (Not (ds.Tables("view_data_entry_performance")) Is Nothing) Then
                MyBase.Tables.Add(New view_data_entry_performanceDataTable(ds.Tables("view_data_entry_performance")))
            End If
            If (Not (ds.Tables("view_additional_charges")) Is Nothing) Then
                MyBase.Tables.Add(New view_additional_chargesDataTable(ds.Tables("view_additional_charges")))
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
        Me.tableview_purchase_orders = CType(MyBase.Tables("view_purchase_orders"),view_purchase_ordersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_purchase_orders) Is Nothing) Then
                Me.tableview_purchase_orders.InitVars
            End If
        End If
        Me.tableview_cost_sheet_items = CType(MyBase.Tables("view_cost_sheet_items"),view_cost_sheet_itemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_cost_sheet_items) Is Nothing) Then
                Me.tableview_cost_sheet_items.InitVars
            End If
        End If
        Me.tableview_data_entry_additional = CType(MyBase.Tables("view_data_entry_additional"),view_data_entry_additionalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_data_entry_additional) Is Nothing) Then
                Me.tableview_data_entry_additional.InitVars
            End If
        End If
        Me.tableview_entry_charges = CType(MyBase.Tables("view_entry_charges"),view_entry_chargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_entry_charges) Is Nothing) Then
                Me.tableview_entry_charges.InitVars
            End If
        End If
        Me.tabledata_entry_taxes = CType(MyBase.Tables("data_entry_taxes"),data_entry_taxesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledata_entry_taxes) Is Nothing) Then
                Me.tabledata_entry_taxes.InitVars
            End If
        End If
        Me.tableview_data_entryheader = CType(MyBase.Tables("view_data_entryheader"),view_data_entryheaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_data_entryheader) Is Nothing) Then
                Me.tableview_data_entryheader.InitVars
            End If
        End If
        Me.tableview_cost_sheet = CType(MyBase.Tables("view_cost_sheet"),view_cost_sheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_cost_sheet) Is Nothing) Then
                Me.tableview_cost_sheet.InitVars
            End If
        End If
        Me.tableview_data_bills = CType(MyBase.Tables("view_data_bills"),view_data_billsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_data_bills) Is Nothing) Then
                Me.tableview_data_bills.InitVars
            End If
        End If
        Me.tableview_third_schedule = CType(MyBase.Tables("view_third_schedule"),view_third_scheduleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_third_schedule) Is Nothing) Then
                Me.tableview_third_schedule.InitVars
            End If
        End If
        Me.tableview_data_entry_performance = CType(MyBase.Tables("view_data_entry_performance"),view_data_entry_performanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_data_entry_performance) Is Nothing) Then
                Me.tableview_data_entry_performance.InitVars
            End If
        End If
        Me.tableview_additional_charges = CType(MyBase.Tables("view_additional_charges"),view_additional_chargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_additional_charges) Is Nothing) Then
                Me.tableview_additional_charges.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "reports_dataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/reports_dataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableview_purchase_orders = New view_purchase_ordersDataTable
        MyBase.Tables.Add(Me.tableview_purchase_orders)
        Me.tableview_cost_sheet_items = New view_cost_sheet_itemsDataTable
        MyBase.Tables.Add(Me.tableview_cost_sheet_items)
        Me.tableview_data_entry_additional = New view_data_entry_additionalDataTable
        MyBase.Tables.Add(Me.tableview_data_entry_additional)
        Me.tableview_entry_charges = New view_entry_chargesDataTable
        MyBase.Tables.Add(Me.tableview_entry_charges)
        Me.tabledata_entry_taxes = New data_entry_taxesDataTable
        MyBase.Tables.Add(Me.tabledata_entry_taxes)
        Me.tableview_data_entryheader = New view_data_entryheaderDataTable
        MyBase.Tables.Add(Me.tableview_data_entryheader)
        Me.tableview_cost_sheet = New view_cost_sheetDataTable
        MyBase.Tables.Add(Me.tableview_cost_sheet)
        Me.tableview_data_bills = New view_data_billsDataTable
        MyBase.Tables.Add(Me.tableview_data_bills)
        Me.tableview_third_schedule = New view_third_scheduleDataTable
        MyBase.Tables.Add(Me.tableview_third_schedule)
        Me.tableview_data_entry_performance = New view_data_entry_performanceDataTable
        MyBase.Tables.Add(Me.tableview_data_entry_performance)
        Me.tableview_additional_charges = New view_additional_chargesDataTable
        MyBase.Tables.Add(Me.tableview_additional_charges)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_purchase_orders() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_cost_sheet_items() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_data_entry_additional() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_entry_charges() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedata_entry_taxes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_data_entryheader() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_cost_sheet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_data_bills() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_third_schedule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_data_entry_performance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_additional_charges() As Boolean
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
        Dim ds As reports_dataset = New reports_dataset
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class view_purchase_ordersDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_purchase_ordersRow)
        
        Private columnorder_number As Global.System.Data.DataColumn
        
        Private columndate_issued As Global.System.Data.DataColumn
        
        Private columncurrent_status As Global.System.Data.DataColumn
        
        Private columnusername As Global.System.Data.DataColumn
        
        Private columncomments As Global.System.Data.DataColumn
        
        Private columnfreight As Global.System.Data.DataColumn
        
        Private columnxchrate As Global.System.Data.DataColumn
        
        Private columnentry_ratio As Global.System.Data.DataColumn
        
        Private columnfob_value As Global.System.Data.DataColumn
        
        Private columnsupplier_code As Global.System.Data.DataColumn
        
        Private columncountry As Global.System.Data.DataColumn
        
        Private columnreference As Global.System.Data.DataColumn
        
        Private columninsurance_rate As Global.System.Data.DataColumn
        
        Private columninsurance As Global.System.Data.DataColumn
        
        Private columnexpected_arrival As Global.System.Data.DataColumn
        
        Private columnexpected_vessel As Global.System.Data.DataColumn
        
        Private columnentry_number As Global.System.Data.DataColumn
        
        Private columncurrency_code As Global.System.Data.DataColumn
        
        Private columnagreement_code As Global.System.Data.DataColumn
        
        Private columnstock_no As Global.System.Data.DataColumn
        
        Private columnquantity As Global.System.Data.DataColumn
        
        Private columnprice As Global.System.Data.DataColumn
        
        Private columndate_added As Global.System.Data.DataColumn
        
        Private columnimport_duty As Global.System.Data.DataColumn
        
        Private columngst As Global.System.Data.DataColumn
        
        Private columnrrd As Global.System.Data.DataColumn
        
        Private columnet As Global.System.Data.DataColumn
        
        Private columnreceived As Global.System.Data.DataColumn
        
        Private columntariff_no As Global.System.Data.DataColumn
        
        Private columnextended As Global.System.Data.DataColumn
        
        Private columnitem_name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "view_purchase_orders"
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
        Public ReadOnly Property order_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorder_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_issuedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_issued
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property current_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property usernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property commentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property freightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfreight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xchrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxchrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_ratioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_ratio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fob_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfob_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property supplier_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupplier_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property countryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry
            End Get
        End Property
        
        Public Event view_purchase_ordersRowChanging As view_purchase_ordersRowChangeEventHandler
        
        Public Event view_purchase_ordersRowChanged As view_purchase_ordersRowChangeEventHandler
        
        Public Event view_purchase_ordersRowDeleting As view_purchase_ordersRowChangeEventHandler
        
        Public Event view_purchase_ordersRowDeleted As view_purchase_ordersRowChangeEventHandler
        
    End Class
    
End Class
