Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_data_billsDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_data_billsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addview_data_billsRow(ByVal date_created As Date, ByVal created_by As String, ByVal payment_terms As String, ByVal issued_to As String, ByVal invoice_total As Decimal, ByVal bill_no As Integer, ByVal quantity As Integer, ByVal fee_code As String, ByVal charges As Decimal, ByVal extended_cost As Decimal, ByVal line_count As Integer, ByVal physical_address As String, ByVal telephone As String, ByVal header_comments As String, ByVal apply_gst As String, ByVal gst_taxes As Decimal, ByVal line_comments As String) As view_data_billsRow
            Dim rowview_data_billsRow As view_data_billsRow = CType(Me.NewRow,view_data_billsRow)
            Dim columnValuesArray() As Object = New Object() {date_created, created_by, payment_terms, issued_to, invoice_total, Nothing, bill_no, quantity, fee_code, charges, extended_cost, line_count, physical_address, telephone, header_comments, apply_gst, gst_taxes, line_comments}
            rowview_data_billsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowview_data_billsRow)
            Return rowview_data_billsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByrecord_number(ByVal record_number As Integer) As view_data_billsRow
            Return CType(Me.Rows.Find(New Object() {record_number}),view_data_billsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As view_data_billsDataTable = CType(MyBase.Clone,view_data_billsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New view_data_billsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columndate_created = MyBase.Columns("date_created")
            Me.columncreated_by = MyBase.Columns("created_by")
            Me.columnpayment_terms = MyBase.Columns("payment_terms")
            Me.columnissued_to = MyBase.Columns("issued_to")
            Me.columninvoice_total = MyBase.Columns("invoice_total")
            Me.columnrecord_number = MyBase.Columns("record_number")
            Me.columnbill_no = MyBase.Columns("bill_no")
            Me.columnquantity = MyBase.Columns("quantity")
            Me.columnfee_code = MyBase.Columns("fee_code")
            Me.columncharges = MyBase.Columns("charges")
            Me.columnextended_cost = MyBase.Columns("extended_cost")
            Me.columnline_count = MyBase.Columns("line_count")
            Me.columnphysical_address = MyBase.Columns("physical_address")
            Me.columntelephone = MyBase.Columns("telephone")
            Me.columnheader_comments = MyBase.Columns("header_comments")
            Me.columnapply_gst = MyBase.Columns("apply_gst")
            Me.columngst_taxes = MyBase.Columns("gst_taxes")
            Me.columnline_comments = MyBase.Columns("line_comments")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columndate_created = New Global.System.Data.DataColumn("date_created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_created)
            Me.columncreated_by = New Global.System.Data.DataColumn("created_by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncreated_by)
            Me.columnpayment_terms = New Global.System.Data.DataColumn("payment_terms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayment_terms)
            Me.columnissued_to = New Global.System.Data.DataColumn("issued_to", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnissued_to)
            Me.columninvoice_total = New Global.System.Data.DataColumn("invoice_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_total)
            Me.columnrecord_number = New Global.System.Data.DataColumn("record_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecord_number)
            Me.columnbill_no = New Global.System.Data.DataColumn("bill_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbill_no)
            Me.columnquantity = New Global.System.Data.DataColumn("quantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquantity)
            Me.columnfee_code = New Global.System.Data.DataColumn("fee_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfee_code)
            Me.columncharges = New Global.System.Data.DataColumn("charges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncharges)
            Me.columnextended_cost = New Global.System.Data.DataColumn("extended_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnextended_cost)
            Me.columnline_count = New Global.System.Data.DataColumn("line_count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnline_count)
            Me.columnphysical_address = New Global.System.Data.DataColumn("physical_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphysical_address)
            Me.columntelephone = New Global.System.Data.DataColumn("telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelephone)
            Me.columnheader_comments = New Global.System.Data.DataColumn("header_comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheader_comments)
            Me.columnapply_gst = New Global.System.Data.DataColumn("apply_gst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnapply_gst)
            Me.columngst_taxes = New Global.System.Data.DataColumn("gst_taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngst_taxes)
            Me.columnline_comments = New Global.System.Data.DataColumn("line_comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnline_comments)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnrecord_number}, true))
            Me.columncreated_by.MaxLength = 15
            Me.columnpayment_terms.MaxLength = 10
            Me.columnissued_to.MaxLength = 75
            Me.columnrecord_number.AutoIncrement = true
            Me.columnrecord_number.AutoIncrementSeed = -1
            Me.columnrecord_number.AutoIncrementStep = -1
            Me.columnrecord_number.AllowDBNull = false
            Me.columnrecord_number.Unique = true
            Me.columnbill_no.AllowDBNull = false
            Me.columnfee_code.AllowDBNull = false
            Me.columnfee_code.MaxLength = 45
            Me.columnphysical_address.MaxLength = 120
            Me.columntelephone.MaxLength = 75
            Me.columnheader_comments.MaxLength = 45
            Me.columnapply_gst.AllowDBNull = false
            Me.columnapply_gst.MaxLength = 1
            Me.columnline_comments.MaxLength = 45
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newview_data_billsRow() As view_data_billsRow
            Return CType(Me.NewRow,view_data_billsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New view_data_billsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_data_billsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_data_billsRowChanged(Me, New view_data_billsRowChangeEvent(CType(e.Row,view_data_billsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_data_billsRowChanging(Me, New view_data_billsRowChangeEvent(CType(e.Row,view_data_billsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_data_billsRowDeleted(Me, New view_data_billsRowChangeEvent(CType(e.Row,view_data_billsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_data_billsRowDeleting(Me, New view_data_billsRowChangeEvent(CType(e.Row,view_data_billsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeview_data_billsRow(ByVal row As view_data_billsRow)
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
            attribute2.FixedValue = "view_data_billsDataTable"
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
    Partial Public Class view_third_scheduleDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_third_scheduleRow)
        
        Private columnquantity As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnthird_schedule As Global.System.Data.DataColumn
        
        Private columnlanded_cost As Global.System.Data.DataColumn
        
        Private columnamount As Global.System.Data.DataColumn
        
        Private columntrue_landed As Global.System.Data.DataColumn
        
        Private columncontrol_wholesale As Global.System.Data.DataColumn
        
        Private columnmax_wholesale As Global.System.Data.DataColumn
        
        Private columncontrol_retail As Global.System.Data.DataColumn
        
        Private columnmax_retail As Global.System.Data.DataColumn
        
        Private columnstock_quantity As Global.System.Data.DataColumn
        
        Private columnentry_no As Global.System.Data.DataColumn
        
        Private columnrecord_number As Global.System.Data.DataColumn
        
        Private columnentry_line_number As Global.System.Data.DataColumn
        
        Private columnitem_code As Global.System.Data.DataColumn
        
        Private columnstock_no As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "view_third_schedule"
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
        Public ReadOnly Property third_scheduleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnthird_schedule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property landed_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlanded_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property true_landedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrue_landed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property control_wholesaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontrol_wholesale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property max_wholesaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmax_wholesale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property control_retailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontrol_retail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property max_retailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmax_retail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stock_quantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_quantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property record_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecord_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_line_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_line_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property item_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitem_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stock_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_no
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_third_scheduleRow
            Get
                Return CType(Me.Rows(index),view_third_scheduleRow)
            End Get
        End Property
        
        Public Event view_third_scheduleRowChanging As view_third_scheduleRowChangeEventHandler
        
        Public Event view_third_scheduleRowChanged As view_third_scheduleRowChangeEventHandler
        
        Public Event view_third_scheduleRowDeleting As view_third_scheduleRowChangeEventHandler
        
        Public Event view_third_scheduleRowDeleted As view_third_scheduleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addview_third_scheduleRow(ByVal row As view_third_scheduleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addview_third_scheduleRow(ByVal quantity As Decimal, ByVal description As String, ByVal third_schedule As Decimal, ByVal landed_cost As Decimal, ByVal amount As Decimal, ByVal true_landed As Decimal, ByVal control_wholesale As Decimal, ByVal max_wholesale As Decimal, ByVal control_retail As Decimal, ByVal max_retail As Double, ByVal stock_quantity As Double, ByVal entry_no As Integer, ByVal record_number As UInteger, ByVal entry_line_number As Integer, ByVal item_code As String, ByVal stock_no As String) As view_third_scheduleRow
            Dim rowview_third_scheduleRow As view_third_scheduleRow = CType(Me.NewRow,view_third_scheduleRow)
            Dim columnValuesArray() As Object = New Object() {quantity, description, third_schedule, landed_cost, amount, true_landed, control_wholesale, max_wholesale, control_retail, max_retail, stock_quantity, entry_no, record_number, entry_line_number, item_code, stock_no}
            rowview_third_scheduleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowview_third_scheduleRow)
            Return rowview_third_scheduleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As view_third_scheduleDataTable = CType(MyBase.Clone,view_third_scheduleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New view_third_scheduleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnquantity = MyBase.Columns("quantity")
            Me.columndescription = MyBase.Columns("description")
            Me.columnthird_schedule = MyBase.Columns("third_schedule")
            Me.columnlanded_cost = MyBase.Columns("landed_cost")
            Me.columnamount = MyBase.Columns("amount")
            Me.columntrue_landed = MyBase.Columns("true_landed")
            Me.columncontrol_wholesale = MyBase.Columns("control_wholesale")
            Me.columnmax_wholesale = MyBase.Columns("max_wholesale")
            Me.columncontrol_retail = MyBase.Columns("control_retail")
            Me.columnmax_retail = MyBase.Columns("max_retail")
            Me.columnstock_quantity = MyBase.Columns("stock_quantity")
            Me.columnentry_no = MyBase.Columns("entry_no")
            Me.columnrecord_number = MyBase.Columns("record_number")
            Me.columnentry_line_number = MyBase.Columns("entry_line_number")
            Me.columnitem_code = MyBase.Columns("item_code")
            Me.columnstock_no = MyBase.Columns("stock_no")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnquantity = New Global.System.Data.DataColumn("quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquantity)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnthird_schedule = New Global.System.Data.DataColumn("third_schedule", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnthird_schedule)
            Me.columnlanded_cost = New Global.System.Data.DataColumn("landed_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlanded_cost)
            Me.columnamount = New Global.System.Data.DataColumn("amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columntrue_landed = New Global.System.Data.DataColumn("true_landed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrue_landed)
            Me.columncontrol_wholesale = New Global.System.Data.DataColumn("control_wholesale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontrol_wholesale)
            Me.columnmax_wholesale = New Global.System.Data.DataColumn("max_wholesale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmax_wholesale)
            Me.columncontrol_retail = New Global.System.Data.DataColumn("control_retail", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontrol_retail)
            Me.columnmax_retail = New Global.System.Data.DataColumn("max_retail", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmax_retail)
            Me.columnstock_quantity = New Global.System.Data.DataColumn("stock_quantity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_quantity)
            Me.columnentry_no = New Global.System.Data.DataColumn("entry_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_no)
            Me.columnrecord_number = New Global.System.Data.DataColumn("record_number", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecord_number)
            Me.columnentry_line_number = New Global.System.Data.DataColumn("entry_line_number", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_line_number)
            Me.columnitem_code = New Global.System.Data.DataColumn("item_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem_code)
            Me.columnstock_no = New Global.System.Data.DataColumn("stock_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_no)
            Me.columnquantity.AllowDBNull = false
            Me.columndescription.AllowDBNull = false
            Me.columndescription.MaxLength = 120
            Me.columncontrol_wholesale.AllowDBNull = false
            Me.columncontrol_retail.AllowDBNull = false
            Me.columnstock_quantity.AllowDBNull = false
            Me.columnrecord_number.AllowDBNull = false
            Me.columnitem_code.AllowDBNull = false
            Me.columnitem_code.MaxLength = 10
            Me.columnstock_no.AllowDBNull = false
            Me.columnstock_no.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newview_third_scheduleRow() As view_third_scheduleRow
            Return CType(Me.NewRow,view_third_scheduleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New view_third_scheduleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_third_scheduleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_third_scheduleRowChanged(Me, New view_third_scheduleRowChangeEvent(CType(e.Row,view_third_scheduleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_third_scheduleRowChanging(Me, New view_third_scheduleRowChangeEvent(CType(e.Row,view_third_scheduleRow), e.Action))
        End Sub
        
    End Class
    
End Class
