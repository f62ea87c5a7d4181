'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("taxes"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class taxes
    Inherits Global.System.Data.DataSet
    
    Private table_view_entry_totals As _view_entry_totalsDataTable
    
    Private tabledata_entry_duties As data_entry_dutiesDataTable
    
    Private tableview_import_statistics As view_import_statisticsDataTable
    
    Private tabledata_entry_summary As data_entry_summaryDataTable
    
    Private tabledata_coversheet As data_coversheetDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables(" view_entry_totals")) Is Nothing) Then
                MyBase.Tables.Add(New _view_entry_totalsDataTable(ds.Tables(" view_entry_totals")))
            End If
            If (Not (ds.Tables("data_entry_duties")) Is Nothing) Then
                MyBase.Tables.Add(New data_entry_dutiesDataTable(ds.Tables("data_entry_duties")))
            End If
            If (Not (ds.Tables("view_import_statistics")) Is Nothing) Then
                MyBase.Tables.Add(New view_import_statisticsDataTable(ds.Tables("view_import_statistics")))
            End If
            If (Not (ds.Tables("data_entry_summary")) Is Nothing) Then
                MyBase.Tables.Add(New data_entry_summaryDataTable(ds.Tables("data_entry_summary")))
            End If
            If (Not (ds.Tables("data_coversheet")) Is Nothing) Then
                MyBase.Tables.Add(New data_coversheetDataTable(ds.Tables("data_coversheet")))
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
    Public ReadOnly Property _view_entry_totals() As _view_entry_totalsDataTable
        Get
            Return Me.table_view_entry_totals
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property data_entry_duties() As data_entry_dutiesDataTable
        Get
            Return Me.tabledata_entry_duties
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_import_statistics() As view_import_statisticsDataTable
        Get
            Return Me.tableview_import_statistics
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property data_entry_summary() As data_entry_summaryDataTable
        Get
            Return Me.tabledata_entry_summary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property data_coversheet() As data_coversheetDataTable
        Get
            Return Me.tabledata_coversheet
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
        Dim cln As taxes = CType(MyBase.Clone,taxes)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables(" view_entry_totals")) Is Nothing) Then
                MyBase.Tables.Add(New _view_entry_totalsDataTable(ds.Tables(" view_entry_totals")))
            End If
            If (Not (ds.Tables("data_entry_duties")) Is Nothing) Then
                MyBase.Tables.Add(New data_entry_dutiesDataTable(ds.Tables("data_entry_duties")))
            End If
            If (Not (ds.Tables("view_import_statistics")) Is Nothing) Then
                MyBase.Tables.Add(New view_import_statisticsDataTable(ds.Tables("view_import_statistics")))
            End If
            If (Not (ds.Tables("data_entry_summary")) Is Nothing) Then
                MyBase.Tables.Add(New data_entry_summaryDataTable(ds.Tables("data_entry_summary")))
            End If
            If (Not (ds.Tables("data_coversheet")) Is Nothing) Then
                MyBase.Tables.Add(New data_coversheetDataTable(ds.Tables("data_coversheet")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.table_view_entry_totals = CType(MyBase.Tables(" view_entry_totals"),_view_entry_totalsDataTable)
        If (initTable = true) Then
            If (Not (Me.table_view_entry_totals) Is Nothing) Then
                Me.table_view_entry_totals.InitVars
            End If
        End If
        Me.tabledata_entry_duties = CType(MyBase.Tables("data_entry_duties"),data_entry_dutiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledata_entry_duties) Is Nothing) Then
                Me.tabledata_entry_duties.InitVars
            End If
        End If
        Me.tableview_import_statistics = CType(MyBase.Tables("view_import_statistics"),view_import_statisticsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_import_statistics) Is Nothing) Then
                Me.tableview_import_statistics.InitVars
            End If
        End If
        Me.tabledata_entry_summary = CType(MyBase.Tables("data_entry_summary"),data_entry_summaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledata_entry_summary) Is Nothing) Then
                Me.tabledata_entry_summary.InitVars
            End If
        End If
        Me.tabledata_coversheet = CType(MyBase.Tables("data_coversheet"),data_coversheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledata_coversheet) Is Nothing) Then
                Me.tabledata_coversheet.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "taxes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/taxes.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.table_view_entry_totals = New _view_entry_totalsDataTable()
        MyBase.Tables.Add(Me.table_view_entry_totals)
        Me.tabledata_entry_duties = New data_entry_dutiesDataTable()
        MyBase.Tables.Add(Me.tabledata_entry_duties)
        Me.tableview_import_statistics = New view_import_statisticsDataTable()
        MyBase.Tables.Add(Me.tableview_import_statistics)
        Me.tabledata_entry_summary = New data_entry_summaryDataTable()
        MyBase.Tables.Add(Me.tabledata_entry_summary)
        Me.tabledata_coversheet = New data_coversheetDataTable()
        MyBase.Tables.Add(Me.tabledata_coversheet)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_view_entry_totals() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedata_entry_duties() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_import_statistics() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedata_entry_summary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedata_coversheet() As Boolean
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
        Dim ds As taxes = New taxes()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _view_entry_totalsDataTable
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
        Public Overloads Function Add_view_entry_totalsRow(ByVal entry_no As Integer, ByVal entry_code As String, ByVal id_taxes As Decimal, ByVal et_taxes As Decimal, ByVal rrd_taxes As Decimal, ByVal gst_taxes As Decimal, ByVal social_fee As Decimal, ByVal admin_fee As Decimal, ByVal excise_taxes As Decimal, ByVal gst_lc As Decimal, ByVal total_taxes As Decimal) As _view_entry_totalsRow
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
            Return New _view_entry_totalsDataTable()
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
        
    End Class
    
End Class
