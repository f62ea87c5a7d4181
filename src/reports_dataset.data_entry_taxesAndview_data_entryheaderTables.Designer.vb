Option Strict Off
Option Explicit On

Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class data_entry_taxesDataTable
        Inherits Global.System.Data.TypedTableBase(Of data_entry_taxesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property total_taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_taxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_taxes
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As data_entry_taxesRow
            Get
                Return CType(Me.Rows(index),data_entry_taxesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Adddata_entry_taxesRow(ByVal row As data_entry_taxesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Adddata_entry_taxesRow(ByVal entry_no As UInteger, ByVal entry_code As String, ByVal id_taxes As Decimal, ByVal et_taxes As Decimal, ByVal rrd_taxes As Decimal, ByVal gst_taxes As Decimal, ByVal social_fee As Decimal, ByVal admin_fee As Decimal, ByVal total_taxes As Decimal, ByVal excise_taxes As Decimal) As data_entry_taxesRow
            Dim rowdata_entry_taxesRow As data_entry_taxesRow = CType(Me.NewRow,data_entry_taxesRow)
            Dim columnValuesArray() As Object = New Object() {entry_no, entry_code, id_taxes, et_taxes, rrd_taxes, gst_taxes, social_fee, admin_fee, total_taxes, excise_taxes}
            rowdata_entry_taxesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdata_entry_taxesRow)
            Return rowdata_entry_taxesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As data_entry_taxesDataTable = CType(MyBase.Clone,data_entry_taxesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New data_entry_taxesDataTable()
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
            Me.columntotal_taxes = MyBase.Columns("total_taxes")
            Me.columnexcise_taxes = MyBase.Columns("excise_taxes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnentry_no = New Global.System.Data.DataColumn("entry_no", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columntotal_taxes = New Global.System.Data.DataColumn("total_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_taxes)
            Me.columnexcise_taxes = New Global.System.Data.DataColumn("excise_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_taxes)
            Me.columnentry_no.AllowDBNull = false
            Me.columnentry_code.AllowDBNull = false
            Me.columnentry_code.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newdata_entry_taxesRow() As data_entry_taxesRow
            Return CType(Me.NewRow,data_entry_taxesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New data_entry_taxesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(data_entry_taxesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent data_entry_taxesRowChanged(Me, New data_entry_taxesRowChangeEvent(CType(e.Row,data_entry_taxesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent data_entry_taxesRowChanging(Me, New data_entry_taxesRowChangeEvent(CType(e.Row,data_entry_taxesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent data_entry_taxesRowDeleted(Me, New data_entry_taxesRowChangeEvent(CType(e.Row,data_entry_taxesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent data_entry_taxesRowDeleting(Me, New data_entry_taxesRowChangeEvent(CType(e.Row,data_entry_taxesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removedata_entry_taxesRow(ByVal row As data_entry_taxesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As reports_dataset = New reports_dataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "data_entry_taxesDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class view_data_entryheaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_data_entryheaderRow)
        
        Private columnentry_no As Global.System.Data.DataColumn
        
        Private columntransaction_type As Global.System.Data.DataColumn
        
        Private columncountry_origin As Global.System.Data.DataColumn
        
        Private columnimporter_code As Global.System.Data.DataColumn
        
        Private columnsupplier_code As Global.System.Data.DataColumn
        
        Private columndefault_currency As Global.System.Data.DataColumn
        
        Private columndeclaration_type As Global.System.Data.DataColumn
        
        Private columnlast_port As Global.System.Data.DataColumn
        
        Private columndelivery_term As Global.System.Data.DataColumn
        
        Private columnbank_branch As Global.System.Data.DataColumn
        
        Private columnpayment_term As Global.System.Data.DataColumn
        
        Private columngoods_location As Global.System.Data.DataColumn
        
        Private columncustoms_office As Global.System.Data.DataColumn
        
        Private columndeclarant_code As Global.System.Data.DataColumn
        
        Private columnLoading_port As Global.System.Data.DataColumn
        
        Private columnDischarge_place As Global.System.Data.DataColumn
        
        Private columnManifest_reference As Global.System.Data.DataColumn
        
        Private columninvoice_number As Global.System.Data.DataColumn
        
        Private columnreference_number As Global.System.Data.DataColumn
        
        Private columnarrival_date As Global.System.Data.DataColumn
        
        Private columninvoice_date As Global.System.Data.DataColumn
        
        Private columndocument_date As Global.System.Data.DataColumn
        
        Private columninventory_mode As Global.System.Data.DataColumn
        
        Private columncreated_by As Global.System.Data.DataColumn
        
        Private columndate_created As Global.System.Data.DataColumn
        
        Private columnused_by As Global.System.Data.DataColumn
        
        Private columnline_count As Global.System.Data.DataColumn
        
        Private columnentry_status As Global.System.Data.DataColumn
        
        Private columnvessel_code As Global.System.Data.DataColumn
        
        Private columninsurance As Global.System.Data.DataColumn
        
        Private columnfreight As Global.System.Data.DataColumn
        
        Private columndrayage As Global.System.Data.DataColumn
        
        Private columnother_charges As Global.System.Data.DataColumn
        
        Private columnlanding_charge As Global.System.Data.DataColumn
        
        Private columnfob_xch_rate As Global.System.Data.DataColumn
        
        Private columnins_xch_rate As Global.System.Data.DataColumn
        
        Private columnfrt_xch_rate As Global.System.Data.DataColumn
        
        Private columndra_xch_rate As Global.System.Data.DataColumn
        
        Private columnoth_xch_rate As Global.System.Data.DataColumn
        
        Private columnlan_xch_rate As Global.System.Data.DataColumn
        
        Private columnins_xch_currency As Global.System.Data.DataColumn
        
        Private columnfrt_xch_currency As Global.System.Data.DataColumn
        
        Private columndra_xch_currency As Global.System.Data.DataColumn
        
        Private columnoth_xch_currency As Global.System.Data.DataColumn
        
        Private columnlan_xch_currency As Global.System.Data.DataColumn
        
        Private columngrouping_mode As Global.System.Data.DataColumn
        
        Private columnentry_ratio As Global.System.Data.DataColumn
        
        Private columnbz_ratio As Global.System.Data.DataColumn
        
        Private columnlanding_gst As Global.System.Data.DataColumn
        
        Private columnagreement_code As Global.System.Data.DataColumn
        
        Private columntotal_fob As Global.System.Data.DataColumn
        
        Private columndocument_type_code As Global.System.Data.DataColumn
        
        Private columndocument_number As Global.System.Data.DataColumn
        
        Private columncontainer_number As Global.System.Data.DataColumn
        
        Private columndue_date As Global.System.Data.DataColumn
        
        Private columnConsignee_name As Global.System.Data.DataColumn
        
        Private columnConsignee_street As Global.System.Data.DataColumn
        
        Private columnConsignee_City As Global.System.Data.DataColumn
        
        Private columnsequence_number As Global.System.Data.DataColumn
        
        Private columndate_of_exit As Global.System.Data.DataColumn
        
        Private columntime_of_exit As Global.System.Data.DataColumn
        
        Private columnActual_office_of_exit_code As Global.System.Data.DataColumn
        
        Private columnActual_office_of_exit_name As Global.System.Data.DataColumn
        
        Private columnexit_reference As Global.System.Data.DataColumn
        
        Private columncomments As Global.System.Data.DataColumn
        
        Private columnsad_flow As Global.System.Data.DataColumn
        
        Private columnnoitem As Global.System.Data.DataColumn
        
        Private columnnopkg As Global.System.Data.DataColumn
        
        Private columndeclaration_place As Global.System.Data.DataColumn
        
        Private columndeclaration_date As Global.System.Data.DataColumn
        
        Private columncargo_description As Global.System.Data.DataColumn
        
        Private columnNumber_of_the_form As Global.System.Data.DataColumn
        
        Private columnTotal_number_of_forms As Global.System.Data.DataColumn
        
        Private columnNumber_of_loading_lists As Global.System.Data.DataColumn
        
        Private columnrepresentative As Global.System.Data.DataColumn
        
        Private columndestination As Global.System.Data.DataColumn
        
        Private columnfinancial_id As Global.System.Data.DataColumn
        
        Private columnrowid As Global.System.Data.DataColumn
        
        Private columnoperation As Global.System.Data.DataColumn
        
        Private columnperformed_by As Global.System.Data.DataColumn
        
        Private columndate_performed As Global.System.Data.DataColumn
        
        Private columnloss_rate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "view_data_entryheader"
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
        Public ReadOnly Property transaction_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransaction_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property country_originColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_origin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property importer_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimporter_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property supplier_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupplier_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property default_currencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndefault_currency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property declaration_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeclaration_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property last_portColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlast_port
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delivery_termColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelivery_term
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bank_branchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbank_branch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property payment_termColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpayment_term
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property goods_locationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngoods_location
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property customs_officeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustoms_office
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property declarant_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeclarant_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Loading_portColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoading_port
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Discharge_placeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDischarge_place
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Manifest_referenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManifest_reference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reference_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreference_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arrival_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarrival_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property document_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocument_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inventory_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninventory_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property created_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncreated_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_createdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_created
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property used_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnused_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property line_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnline_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vessel_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvessel_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property insuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsurance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property freightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfreight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property drayageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndrayage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property other_chargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnother_charges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property landing_chargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlanding_charge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fob_xch_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfob_xch_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ins_xch_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_xch_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property frt_xch_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrt_xch_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dra_xch_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndra_xch_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oth_xch_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoth_xch_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lan_xch_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlan_xch_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ins_xch_currencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnins_xch_currency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property frt_xch_currencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrt_xch_currency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dra_xch_currencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndra_xch_currency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oth_xch_currencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoth_xch_currency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lan_xch_currencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlan_xch_currency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property grouping_modeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngrouping_mode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_ratioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_ratio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bz_ratioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbz_ratio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property landing_gstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlanding_gst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property agreement_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnagreement_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property total_fobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_fob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property document_type_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocument_type_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property document_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocument_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property container_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontainer_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property due_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndue_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Consignee_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsignee_name
            End Get
        End Property
    End Class
    
End Class
