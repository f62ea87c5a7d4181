Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_additional_chargesDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_additional_chargesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property total_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_cost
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_additional_chargesRow
            Get
                Return CType(Me.Rows(index),view_additional_chargesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addview_additional_chargesRow(ByVal row As view_additional_chargesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addview_additional_chargesRow(ByVal entry_no As UInteger, ByVal item_code As String, ByVal fee_description As String, ByVal total_cost As Decimal) As view_additional_chargesRow
            Dim rowview_additional_chargesRow As view_additional_chargesRow = CType(Me.NewRow,view_additional_chargesRow)
            Dim columnValuesArray() As Object = New Object() {entry_no, item_code, fee_description, total_cost}
            rowview_additional_chargesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowview_additional_chargesRow)
            Return rowview_additional_chargesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As view_additional_chargesDataTable = CType(MyBase.Clone,view_additional_chargesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New view_additional_chargesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnentry_no = MyBase.Columns("entry_no")
            Me.columnitem_code = MyBase.Columns("item_code")
            Me.columnfee_description = MyBase.Columns("fee_description")
            Me.columntotal_cost = MyBase.Columns("total_cost")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnentry_no = New Global.System.Data.DataColumn("entry_no", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_no)
            Me.columnitem_code = New Global.System.Data.DataColumn("item_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem_code)
            Me.columnfee_description = New Global.System.Data.DataColumn("fee_description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfee_description)
            Me.columntotal_cost = New Global.System.Data.DataColumn("total_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_cost)
            Me.columnentry_no.AllowDBNull = false
            Me.columnitem_code.AllowDBNull = false
            Me.columnitem_code.MaxLength = 10
            Me.columnfee_description.AllowDBNull = false
            Me.columnfee_description.MaxLength = 45
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newview_additional_chargesRow() As view_additional_chargesRow
            Return CType(Me.NewRow,view_additional_chargesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New view_additional_chargesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_additional_chargesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.view_additional_chargesRowChangedEvent) Is Nothing) Then
                RaiseEvent view_additional_chargesRowChanged(Me, New view_additional_chargesRowChangeEvent(CType(e.Row,view_additional_chargesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.view_additional_chargesRowChangingEvent) Is Nothing) Then
                RaiseEvent view_additional_chargesRowChanging(Me, New view_additional_chargesRowChangeEvent(CType(e.Row,view_additional_chargesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.view_additional_chargesRowDeletedEvent) Is Nothing) Then
                RaiseEvent view_additional_chargesRowDeleted(Me, New view_additional_chargesRowChangeEvent(CType(e.Row,view_additional_chargesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.view_additional_chargesRowDeletingEvent) Is Nothing) Then
                RaiseEvent view_additional_chargesRowDeleting(Me, New view_additional_chargesRowChangeEvent(CType(e.Row,view_additional_chargesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeview_additional_chargesRow(ByVal row As view_additional_chargesRow)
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
            attribute2.FixedValue = "view_additional_chargesDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_purchase_ordersRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_purchase_orders As view_purchase_ordersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_purchase_orders = CType(Me.Table,view_purchase_ordersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property order_number() As UInteger
            Get
                Return CType(Me(Me.tableview_purchase_orders.order_numberColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_purchase_orders.order_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_issued() As Date
            Get
                Return CType(Me(Me.tableview_purchase_orders.date_issuedColumn),Date)
            End Get
            Set
                Me(Me.tableview_purchase_orders.date_issuedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property current_status() As String
            Get
                Return CType(Me(Me.tableview_purchase_orders.current_statusColumn),String)
            End Get
            Set
                Me(Me.tableview_purchase_orders.current_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property username() As String
            Get
                Return CType(Me(Me.tableview_purchase_orders.usernameColumn),String)
            End Get
            Set
                Me(Me.tableview_purchase_orders.usernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comments() As String
            Get
                Return CType(Me(Me.tableview_purchase_orders.commentsColumn),String)
            End Get
            Set
                Me(Me.tableview_purchase_orders.commentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property freight() As Decimal
            Get
                Return CType(Me(Me.tableview_purchase_orders.freightColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_purchase_orders.freightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xchrate() As Decimal
            Get
                Return CType(Me(Me.tableview_purchase_orders.xchrateColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_purchase_orders.xchrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_ratio() As Decimal
            Get
                Return CType(Me(Me.tableview_purchase_orders.entry_ratioColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_purchase_orders.entry_ratioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fob_value() As Decimal
            Get
                Return CType(Me(Me.tableview_purchase_orders.fob_valueColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_purchase_orders.fob_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supplier_code() As String
            Get
                Return CType(Me(Me.tableview_purchase_orders.supplier_codeColumn),String)
            End Get
            Set
                Me(Me.tableview_purchase_orders.supplier_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property country() As String
            Get
                Return CType(Me(Me.tableview_purchase_orders.countryColumn),String)
            End Get
            Set
                Me(Me.tableview_purchase_orders.countryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reference() As String
            Get
                Return CType(Me(Me.tableview_purchase_orders.referenceColumn),String)
            End Get
            Set
                Me(Me.tableview_purchase_orders.referenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property insurance_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_purchase_orders.insurance_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'insurance_rate' in table 'view_purchase_orders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_purchase_orders.insurance_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property insurance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_purchase_orders.insuranceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'insurance' in table 'view_purchase_orders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_purchase_orders.insuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property expected_arrival() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_purchase_orders.expected_arrivalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expected_arrival' in table 'view_purchase_orders' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_purchase_orders.expected_arrivalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property expected_vessel() As String
            Get
                Return CType(Me(Me.tableview_purchase_orders.expected_vesselColumn),String)
            End Get
            Set
                Me(Me.tableview_purchase_orders.expected_vesselColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_number() As UInteger
            Get
                Return CType(Me(Me.tableview_purchase_orders.entry_numberColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_purchase_orders.entry_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property currency_code() As String
            Get
                Return CType(Me(Me.tableview_purchase_orders.currency_codeColumn),String)
            End Get
            Set
                Me(Me.tableview_purchase_orders.currency_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property agreement_code() As String
            Get
                Return CType(Me(Me.tableview_purchase_orders.agreement_codeColumn),String)
            End Get
            Set
                Me(Me.tableview_purchase_orders.agreement_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stock_no() As String
            Get
                Return CType(Me(Me.tableview_purchase_orders.stock_noColumn),String)
            End Get
            Set
                Me(Me.tableview_purchase_orders.stock_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quantity() As UInteger
            Get
                Return CType(Me(Me.tableview_purchase_orders.quantityColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_purchase_orders.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property price() As Decimal
            Get
                Return CType(Me(Me.tableview_purchase_orders.priceColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_purchase_orders.priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_added() As Date
            Get
                Return CType(Me(Me.tableview_purchase_orders.date_addedColumn),Date)
            End Get
            Set
                Me(Me.tableview_purchase_orders.date_addedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property import_duty() As Decimal
            Get
                Return CType(Me(Me.tableview_purchase_orders.import_dutyColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_purchase_orders.import_dutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gst() As Decimal
            Get
                Return CType(Me(Me.tableview_purchase_orders.gstColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_purchase_orders.gstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd() As Decimal
            Get
                Return CType(Me(Me.tableview_purchase_orders.rrdColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_purchase_orders.rrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property et() As Decimal
            Get
                Return CType(Me(Me.tableview_purchase_orders.etColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_purchase_orders.etColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property received() As UInteger
            Get
                Return CType(Me(Me.tableview_purchase_orders.receivedColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_purchase_orders.receivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tariff_no() As String
            Get
                Return CType(Me(Me.tableview_purchase_orders.tariff_noColumn),String)
            End Get
            Set
                Me(Me.tableview_purchase_orders.tariff_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property extended() As Decimal
            Get
                Return CType(Me(Me.tableview_purchase_orders.extendedColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_purchase_orders.extendedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_name() As String
            Get
                Return CType(Me(Me.tableview_purchase_orders.item_nameColumn),String)
            End Get
            Set
                Me(Me.tableview_purchase_orders.item_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinsurance_rateNull() As Boolean
            Return Me.IsNull(Me.tableview_purchase_orders.insurance_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinsurance_rateNull()
            Me(Me.tableview_purchase_orders.insurance_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinsuranceNull() As Boolean
            Return Me.IsNull(Me.tableview_purchase_orders.insuranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinsuranceNull()
            Me(Me.tableview_purchase_orders.insuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexpected_arrivalNull() As Boolean
            Return Me.IsNull(Me.tableview_purchase_orders.expected_arrivalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexpected_arrivalNull()
            Me(Me.tableview_purchase_orders.expected_arrivalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class view_cost_sheet_itemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_cost_sheet_items As view_cost_sheet_itemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_cost_sheet_items = CType(Me.Table,view_cost_sheet_itemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no() As UInteger
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.entry_noColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.entry_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quantity() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.quantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.descriptionColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stock_quantity() As Double
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.stock_quantityColumn),Double)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.stock_quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stock_no() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.stock_noColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.stock_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fob_value() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.fob_valueColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.fob_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exchange_rate() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.exchange_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.exchange_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property freight() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.freightColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.freightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property insurance() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.insuranceColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.insuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drayage() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.drayageColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.drayageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cif_value() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.cif_valueColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.cif_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_taxes() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.id_taxesColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.id_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gst_taxes() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.gst_taxesColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.gst_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property et_taxes() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.et_taxesColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.et_taxesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
