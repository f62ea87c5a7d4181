Option Strict Off
Option Explicit On

Partial Public Class taxes
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_import_statisticsDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_import_statisticsRow)
        
        Private columnentry_no As Global.System.Data.DataColumn
        
        Private columnentry_code As Global.System.Data.DataColumn
        
        Private columnsupplier As Global.System.Data.DataColumn
        
        Private columninvoice_number As Global.System.Data.DataColumn
        
        Private columnpurchase_order As Global.System.Data.DataColumn
        
        Private columnregime As Global.System.Data.DataColumn
        
        Private columncif_value As Global.System.Data.DataColumn
        
        Private columnid_taxes As Global.System.Data.DataColumn
        
        Private columnrrd_taxes As Global.System.Data.DataColumn
        
        Private columnet_taxes As Global.System.Data.DataColumn
        
        Private columngst_taxes As Global.System.Data.DataColumn
        
        Private columnexcise_taxes As Global.System.Data.DataColumn
        
        Private columnlanding_charge As Global.System.Data.DataColumn
        
        Private columntotal_taxes As Global.System.Data.DataColumn
        
        Private columnpayment_date As Global.System.Data.DataColumn
        
        Private columnarrival_date As Global.System.Data.DataColumn
        
        Private columndeclaration_date As Global.System.Data.DataColumn
        
        Private columncargo_delivery As Global.System.Data.DataColumn
        
        Private columnentry_assessed As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addview_import_statisticsRow( _
                    ByVal entry_no As Integer,  _
                    ByVal entry_code As String,  _
                    ByVal supplier As String,  _
                    ByVal invoice_number As String,  _
                    ByVal purchase_order As String,  _
                    ByVal regime As String,  _
                    ByVal cif_value As Decimal,  _
                    ByVal id_taxes As Decimal,  _
                    ByVal rrd_taxes As Decimal,  _
                    ByVal et_taxes As Decimal,  _
                    ByVal gst_taxes As Decimal,  _
                    ByVal excise_taxes As Decimal,  _
                    ByVal landing_charge As Decimal,  _
                    ByVal total_taxes As Decimal,  _
                    ByVal payment_date As Date,  _
                    ByVal arrival_date As Date,  _
                    ByVal declaration_date As Date,  _
                    ByVal cargo_delivery As Date,  _
                    ByVal entry_assessed As Date) As view_import_statisticsRow
            Dim rowview_import_statisticsRow As view_import_statisticsRow = CType(Me.NewRow,view_import_statisticsRow)
            Dim columnValuesArray() As Object = New Object() {entry_no, entry_code, supplier, invoice_number, purchase_order, regime, cif_value, id_taxes, rrd_taxes, et_taxes, gst_taxes, excise_taxes, landing_charge, total_taxes, payment_date, arrival_date, declaration_date, cargo_delivery, entry_assessed}
            rowview_import_statisticsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowview_import_statisticsRow)
            Return rowview_import_statisticsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As view_import_statisticsDataTable = CType(MyBase.Clone,view_import_statisticsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New view_import_statisticsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnentry_no = MyBase.Columns("entry_no")
            Me.columnentry_code = MyBase.Columns("entry_code")
            Me.columnsupplier = MyBase.Columns("supplier")
            Me.columninvoice_number = MyBase.Columns("invoice_number")
            Me.columnpurchase_order = MyBase.Columns("purchase_order")
            Me.columnregime = MyBase.Columns("regime")
            Me.columncif_value = MyBase.Columns("cif_value")
            Me.columnid_taxes = MyBase.Columns("id_taxes")
            Me.columnrrd_taxes = MyBase.Columns("rrd_taxes")
            Me.columnet_taxes = MyBase.Columns("et_taxes")
            Me.columngst_taxes = MyBase.Columns("gst_taxes")
            Me.columnexcise_taxes = MyBase.Columns("excise_taxes")
            Me.columnlanding_charge = MyBase.Columns("landing_charge")
            Me.columntotal_taxes = MyBase.Columns("total_taxes")
            Me.columnpayment_date = MyBase.Columns("payment_date")
            Me.columnarrival_date = MyBase.Columns("arrival_date")
            Me.columndeclaration_date = MyBase.Columns("declaration_date")
            Me.columncargo_delivery = MyBase.Columns("cargo_delivery")
            Me.columnentry_assessed = MyBase.Columns("entry_assessed")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnentry_no = New Global.System.Data.DataColumn("entry_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_no)
            Me.columnentry_code = New Global.System.Data.DataColumn("entry_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_code)
            Me.columnsupplier = New Global.System.Data.DataColumn("supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupplier)
            Me.columninvoice_number = New Global.System.Data.DataColumn("invoice_number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_number)
            Me.columnpurchase_order = New Global.System.Data.DataColumn("purchase_order", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurchase_order)
            Me.columnregime = New Global.System.Data.DataColumn("regime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregime)
            Me.columncif_value = New Global.System.Data.DataColumn("cif_value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncif_value)
            Me.columnid_taxes = New Global.System.Data.DataColumn("id_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_taxes)
            Me.columnrrd_taxes = New Global.System.Data.DataColumn("rrd_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrd_taxes)
            Me.columnet_taxes = New Global.System.Data.DataColumn("et_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnet_taxes)
            Me.columngst_taxes = New Global.System.Data.DataColumn("gst_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngst_taxes)
            Me.columnexcise_taxes = New Global.System.Data.DataColumn("excise_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexcise_taxes)
            Me.columnlanding_charge = New Global.System.Data.DataColumn("landing_charge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlanding_charge)
            Me.columntotal_taxes = New Global.System.Data.DataColumn("total_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_taxes)
            Me.columnpayment_date = New Global.System.Data.DataColumn("payment_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayment_date)
            Me.columnarrival_date = New Global.System.Data.DataColumn("arrival_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarrival_date)
            Me.columndeclaration_date = New Global.System.Data.DataColumn("declaration_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeclaration_date)
            Me.columncargo_delivery = New Global.System.Data.DataColumn("cargo_delivery", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncargo_delivery)
            Me.columnentry_assessed = New Global.System.Data.DataColumn("entry_assessed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_assessed)
            Me.columnentry_no.AllowDBNull = false
            Me.columnentry_code.AllowDBNull = false
            Me.columnentry_code.MaxLength = 5
            Me.columnsupplier.AllowDBNull = false
            Me.columnsupplier.MaxLength = 50
            Me.columninvoice_number.AllowDBNull = false
            Me.columninvoice_number.MaxLength = 15
            Me.columnpurchase_order.AllowDBNull = false
            Me.columnpurchase_order.MaxLength = 15
            Me.columnregime.AllowDBNull = false
            Me.columnregime.MaxLength = 10
            Me.columnarrival_date.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newview_import_statisticsRow() As view_import_statisticsRow
            Return CType(Me.NewRow,view_import_statisticsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New view_import_statisticsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_import_statisticsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_import_statisticsRowChanged(Me, New view_import_statisticsRowChangeEvent(CType(e.Row,view_import_statisticsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_import_statisticsRowChanging(Me, New view_import_statisticsRowChangeEvent(CType(e.Row,view_import_statisticsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_import_statisticsRowDeleted(Me, New view_import_statisticsRowChangeEvent(CType(e.Row,view_import_statisticsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_import_statisticsRowDeleting(Me, New view_import_statisticsRowChangeEvent(CType(e.Row,view_import_statisticsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeview_import_statisticsRow(ByVal row As view_import_statisticsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As taxes = New taxes()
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
            attribute2.FixedValue = "view_import_statisticsDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class data_entry_summaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of data_entry_summaryRow)
        
        Private columnentry_no As Global.System.Data.DataColumn
        
        Private columnentry_code As Global.System.Data.DataColumn
        
        Private columninvoice_group As Global.System.Data.DataColumn
        
        Private columnalternate_group As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnlicense_number As Global.System.Data.DataColumn
        
        Private columnid_rate As Global.System.Data.DataColumn
        
        Private columngst_rate As Global.System.Data.DataColumn
        
        Private columnet_rate As Global.System.Data.DataColumn
        
        Private columnrrd_rate As Global.System.Data.DataColumn
        
        Private columnrrd_mode As Global.System.Data.DataColumn
        
        Private columnpreceeding_code As Global.System.Data.DataColumn
        
        Private columnrecord_number As Global.System.Data.DataColumn
        
        Private columntariff_no As Global.System.Data.DataColumn
        
        Private columncurrency_code As Global.System.Data.DataColumn
        
        Private columnexchange_rate As Global.System.Data.DataColumn
        
        Private columnregime_code As Global.System.Data.DataColumn
        
        Private columnsuppl_desc As Global.System.Data.DataColumn
        
        Private columnquantity As Global.System.Data.DataColumn
        
        Private columnpackages As Global.System.Data.DataColumn
        
        Private columngross_weight As Global.System.Data.DataColumn
        
        Private columnnet_weight As Global.System.Data.DataColumn
        
        Private columninvoice_amount As Global.System.Data.DataColumn
        
        Private columnadditional_charge As Global.System.Data.DataColumn
        
        Private columndiscount As Global.System.Data.DataColumn
        
        Private columnsuppl_weight As Global.System.Data.DataColumn
        
        Private columnsuppl_qty As Global.System.Data.DataColumn
        
        Private columnpacking_list As Global.System.Data.DataColumn
        
        Private columnid_taxes As Global.System.Data.DataColumn
        
        Private columngst_taxes As Global.System.Data.DataColumn
        
        Private columnet_taxes As Global.System.Data.DataColumn
        
        Private columnrrd_taxes As Global.System.Data.DataColumn
        
        Private columncif_value As Global.System.Data.DataColumn
        
        Private columnfreight As Global.System.Data.DataColumn
        
        Private columncpc_code As Global.System.Data.DataColumn
        
        Private columnprocedure_code As Global.System.Data.DataColumn
        
        Private columnec_code As Global.System.Data.DataColumn
        
        Private columnpackage_code As Global.System.Data.DataColumn
        
        Private columnrpt_unit As Global.System.Data.DataColumn
        
        Private columnsocial_fee As Global.System.Data.DataColumn
        
        Private columnadmin_fee As Global.System.Data.DataColumn
        
        Private columnagreement_code As Global.System.Data.DataColumn
        
        Private columncountry_code As Global.System.Data.DataColumn
        
        Private columnpreceeding_whouse As Global.System.Data.DataColumn
        
        Private columnexcise_taxes As Global.System.Data.DataColumn
        
        Private columnsuppl_weight_unit As Global.System.Data.DataColumn
        
        Private columnrrdrate_id As Global.System.Data.DataColumn
        
        Private columnexciserate_id As Global.System.Data.DataColumn
        
        Private columnvin_number As Global.System.Data.DataColumn
        
        Private columnvehicle_year As Global.System.Data.DataColumn
        
        Private columnvehicle_make As Global.System.Data.DataColumn
        
        Private columnvehicle_color As Global.System.Data.DataColumn
        
        Private columnvehicle_mileage As Global.System.Data.DataColumn
        
        Private columnvehicle_gvw As Global.System.Data.DataColumn
        
        Private columnvehicle_enginecapacity As Global.System.Data.DataColumn
        
        Private columnvehicle_class As Global.System.Data.DataColumn
        
        Private columnvehicle_passengers As Global.System.Data.DataColumn
        
        Private columnvehicle_license As Global.System.Data.DataColumn
        
        Private columnbill_of_sale As Global.System.Data.DataColumn
        
        Private columnvehicle_price As Global.System.Data.DataColumn
        
        Private columnvehicle_type As Global.System.Data.DataColumn
        
        Private columnengine_size As Global.System.Data.DataColumn
        
        Private columninsurance As Global.System.Data.DataColumn
        
        Private columnid_rate_exemption As Global.System.Data.DataColumn
        
        Private columnexcise_mode As Global.System.Data.DataColumn
        
        Private columnexcise_rate_exemption As Global.System.Data.DataColumn
        
        Private columnexcise_divisor As Global.System.Data.DataColumn
        
        Private columnrrd_rate_exemption As Global.System.Data.DataColumn
        
        Private columnexcise_rate As Global.System.Data.DataColumn
        
        Private columnrrd_unit As Global.System.Data.DataColumn
        
        Private columncalculation_mode As Global.System.Data.DataColumn
        
        Private columnconsolidator_id As Global.System.Data.DataColumn
        
        Private columnet_rate_exemption As Global.System.Data.DataColumn
        
        Private columngst_rate_exemption As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "data_entry_summary"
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
        Public ReadOnly Property invoice_groupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_group
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property alternate_groupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalternate_group
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property descriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property license_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlicense_number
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
        Public ReadOnly Property preceeding_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreceeding_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property record_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecord_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tariff_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntariff_no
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
        Public ReadOnly Property regime_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregime_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property suppl_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppl_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property packagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpackages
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
        Public ReadOnly Property suppl_weightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppl_weight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property suppl_qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppl_qty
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
        Public ReadOnly Property ec_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnec_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property package_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpackage_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rpt_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrpt_unit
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
        Public ReadOnly Property agreement_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnagreement_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property country_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property preceeding_whouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpreceeding_whouse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property excise_taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexcise_taxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property suppl_weight_unitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuppl_weight_unit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rrdrate_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrrdrate_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exciserate_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexciserate_id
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
        Public ReadOnly Property vehicle_enginecapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvehicle_enginecapacity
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
        Public ReadOnly Property vehicle_priceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvehicle_price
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
        Public ReadOnly Property insuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsurance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_rate_exemptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_rate_exemption
            End Get
        End Property
        
        Public Event data_entry_summaryRowChanging As data_entry_summaryRowChangeEventHandler
        
        Public Event data_entry_summaryRowChanged As data_entry_summaryRowChangeEventHandler
        
        Public Event data_entry_summaryRowDeleting As data_entry_summaryRowChangeEventHandler
        
        Public Event data_entry_summaryRowDeleted As data_entry_summaryRowChangeEventHandler
        
    End Class
    
End Class
