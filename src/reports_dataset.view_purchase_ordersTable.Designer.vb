Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_purchase_ordersDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_purchase_ordersRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property referenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property insurance_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsurance_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property insuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninsurance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property expected_arrivalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexpected_arrival
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property expected_vesselColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexpected_vessel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property entry_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnentry_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property currency_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrency_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property agreement_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnagreement_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stock_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstock_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property priceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_addedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_added
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property import_dutyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimport_duty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property etColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property receivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreceived
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tariff_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntariff_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property extendedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnextended
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property item_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnitem_name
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_purchase_ordersRow
            Get
                Return CType(Me.Rows(index),view_purchase_ordersRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addview_purchase_ordersRow(ByVal row As view_purchase_ordersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addview_purchase_ordersRow( _
                    ByVal order_number As UInteger,  _
                    ByVal date_issued As Date,  _
                    ByVal current_status As String,  _
                    ByVal username As String,  _
                    ByVal comments As String,  _
                    ByVal freight As Decimal,  _
                    ByVal xchrate As Decimal,  _
                    ByVal entry_ratio As Decimal,  _
                    ByVal fob_value As Decimal,  _
                    ByVal supplier_code As String,  _
                    ByVal country As String,  _
                    ByVal reference As String,  _
                    ByVal insurance_rate As Decimal,  _
                    ByVal insurance As Decimal,  _
                    ByVal expected_arrival As Date,  _
                    ByVal expected_vessel As String,  _
                    ByVal entry_number As UInteger,  _
                    ByVal currency_code As String,  _
                    ByVal agreement_code As String,  _
                    ByVal stock_no As String,  _
                    ByVal quantity As UInteger,  _
                    ByVal price As Decimal,  _
                    ByVal date_added As Date,  _
                    ByVal import_duty As Decimal,  _
                    ByVal gst As Decimal,  _
                    ByVal rrd As Decimal,  _
                    ByVal et As Decimal,  _
                    ByVal received As UInteger,  _
                    ByVal tariff_no As String,  _
                    ByVal extended As Decimal,  _
                    ByVal item_name As String) As view_purchase_ordersRow
            Dim rowview_purchase_ordersRow As view_purchase_ordersRow = CType(Me.NewRow,view_purchase_ordersRow)
            Dim columnValuesArray() As Object = New Object() {order_number, date_issued, current_status, username, comments, freight, xchrate, entry_ratio, fob_value, supplier_code, country, reference, insurance_rate, insurance, expected_arrival, expected_vessel, entry_number, currency_code, agreement_code, stock_no, quantity, price, date_added, import_duty, gst, rrd, et, received, tariff_no, extended, item_name}
            rowview_purchase_ordersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowview_purchase_ordersRow)
            Return rowview_purchase_ordersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByorder_number(ByVal order_number As UInteger) As view_purchase_ordersRow
            Return CType(Me.Rows.Find(New Object() {order_number}),view_purchase_ordersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As view_purchase_ordersDataTable = CType(MyBase.Clone,view_purchase_ordersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New view_purchase_ordersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnorder_number = MyBase.Columns("order_number")
            Me.columndate_issued = MyBase.Columns("date_issued")
            Me.columncurrent_status = MyBase.Columns("current_status")
            Me.columnusername = MyBase.Columns("username")
            Me.columncomments = MyBase.Columns("comments")
            Me.columnfreight = MyBase.Columns("freight")
            Me.columnxchrate = MyBase.Columns("xchrate")
            Me.columnentry_ratio = MyBase.Columns("entry_ratio")
            Me.columnfob_value = MyBase.Columns("fob_value")
            Me.columnsupplier_code = MyBase.Columns("supplier_code")
            Me.columncountry = MyBase.Columns("country")
            Me.columnreference = MyBase.Columns("reference")
            Me.columninsurance_rate = MyBase.Columns("insurance_rate")
            Me.columninsurance = MyBase.Columns("insurance")
            Me.columnexpected_arrival = MyBase.Columns("expected_arrival")
            Me.columnexpected_vessel = MyBase.Columns("expected_vessel")
            Me.columnentry_number = MyBase.Columns("entry_number")
            Me.columncurrency_code = MyBase.Columns("currency_code")
            Me.columnagreement_code = MyBase.Columns("agreement_code")
            Me.columnstock_no = MyBase.Columns("stock_no")
            Me.columnquantity = MyBase.Columns("quantity")
            Me.columnprice = MyBase.Columns("price")
            Me.columndate_added = MyBase.Columns("date_added")
            Me.columnimport_duty = MyBase.Columns("import_duty")
            Me.columngst = MyBase.Columns("gst")
            Me.columnrrd = MyBase.Columns("rrd")
            Me.columnet = MyBase.Columns("et")
            Me.columnreceived = MyBase.Columns("received")
            Me.columntariff_no = MyBase.Columns("tariff_no")
            Me.columnextended = MyBase.Columns("extended")
            Me.columnitem_name = MyBase.Columns("item_name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnorder_number = New Global.System.Data.DataColumn("order_number", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorder_number)
            Me.columndate_issued = New Global.System.Data.DataColumn("date_issued", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_issued)
            Me.columncurrent_status = New Global.System.Data.DataColumn("current_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrent_status)
            Me.columnusername = New Global.System.Data.DataColumn("username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusername)
            Me.columncomments = New Global.System.Data.DataColumn("comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomments)
            Me.columnfreight = New Global.System.Data.DataColumn("freight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfreight)
            Me.columnxchrate = New Global.System.Data.DataColumn("xchrate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxchrate)
            Me.columnentry_ratio = New Global.System.Data.DataColumn("entry_ratio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_ratio)
            Me.columnfob_value = New Global.System.Data.DataColumn("fob_value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfob_value)
            Me.columnsupplier_code = New Global.System.Data.DataColumn("supplier_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupplier_code)
            Me.columncountry = New Global.System.Data.DataColumn("country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry)
            Me.columnreference = New Global.System.Data.DataColumn("reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreference)
            Me.columninsurance_rate = New Global.System.Data.DataColumn("insurance_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsurance_rate)
            Me.columninsurance = New Global.System.Data.DataColumn("insurance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsurance)
            Me.columnexpected_arrival = New Global.System.Data.DataColumn("expected_arrival", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexpected_arrival)
            Me.columnexpected_vessel = New Global.System.Data.DataColumn("expected_vessel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexpected_vessel)
            Me.columnentry_number = New Global.System.Data.DataColumn("entry_number", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_number)
            Me.columncurrency_code = New Global.System.Data.DataColumn("currency_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrency_code)
            Me.columnagreement_code = New Global.System.Data.DataColumn("agreement_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnagreement_code)
            Me.columnstock_no = New Global.System.Data.DataColumn("stock_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_no)
            Me.columnquantity = New Global.System.Data.DataColumn("quantity", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquantity)
            Me.columnprice = New Global.System.Data.DataColumn("price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprice)
            Me.columndate_added = New Global.System.Data.DataColumn("date_added", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_added)
            Me.columnimport_duty = New Global.System.Data.DataColumn("import_duty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimport_duty)
            Me.columngst = New Global.System.Data.DataColumn("gst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngst)
            Me.columnrrd = New Global.System.Data.DataColumn("rrd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrrd)
            Me.columnet = New Global.System.Data.DataColumn("et", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnet)
            Me.columnreceived = New Global.System.Data.DataColumn("received", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreceived)
            Me.columntariff_no = New Global.System.Data.DataColumn("tariff_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntariff_no)
            Me.columnextended = New Global.System.Data.DataColumn("extended", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnextended)
            Me.columnitem_name = New Global.System.Data.DataColumn("item_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem_name)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnorder_number}, true))
            Me.columnorder_number.AllowDBNull = false
            Me.columnorder_number.Unique = true
            Me.columndate_issued.AllowDBNull = false
            Me.columncurrent_status.AllowDBNull = false
            Me.columncurrent_status.MaxLength = 15
            Me.columnusername.AllowDBNull = false
            Me.columnusername.MaxLength = 15
            Me.columncomments.AllowDBNull = false
            Me.columncomments.MaxLength = 100
            Me.columnfreight.AllowDBNull = false
            Me.columnxchrate.AllowDBNull = false
            Me.columnentry_ratio.AllowDBNull = false
            Me.columnfob_value.AllowDBNull = false
            Me.columnsupplier_code.AllowDBNull = false
            Me.columnsupplier_code.MaxLength = 10
            Me.columncountry.AllowDBNull = false
            Me.columncountry.MaxLength = 2
            Me.columnreference.AllowDBNull = false
            Me.columnreference.MaxLength = 15
            Me.columnexpected_vessel.AllowDBNull = false
            Me.columnexpected_vessel.MaxLength = 45
            Me.columnentry_number.AllowDBNull = false
            Me.columncurrency_code.AllowDBNull = false
            Me.columncurrency_code.MaxLength = 10
            Me.columnagreement_code.AllowDBNull = false
            Me.columnagreement_code.MaxLength = 10
            Me.columnstock_no.AllowDBNull = false
            Me.columnstock_no.MaxLength = 20
            Me.columnquantity.AllowDBNull = false
            Me.columnprice.AllowDBNull = false
            Me.columndate_added.AllowDBNull = false
            Me.columnimport_duty.AllowDBNull = false
            Me.columngst.AllowDBNull = false
            Me.columnrrd.AllowDBNull = false
            Me.columnet.AllowDBNull = false
            Me.columnreceived.AllowDBNull = false
            Me.columntariff_no.AllowDBNull = false
            Me.columntariff_no.MaxLength = 15
            Me.columnextended.AllowDBNull = false
            Me.columnitem_name.AllowDBNull = false
            Me.columnitem_name.MaxLength = 75
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newview_purchase_ordersRow() As view_purchase_ordersRow
            Return CType(Me.NewRow,view_purchase_ordersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New view_purchase_ordersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_purchase_ordersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_purchase_ordersRowChanged(Me, New view_purchase_ordersRowChangeEvent(CType(e.Row,view_purchase_ordersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_purchase_ordersRowChanging(Me, New view_purchase_ordersRowChangeEvent(CType(e.Row,view_purchase_ordersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_purchase_ordersRowDeleted(Me, New view_purchase_ordersRowChangeEvent(CType(e.Row,view_purchase_ordersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_purchase_ordersRowDeleting(Me, New view_purchase_ordersRowChangeEvent(CType(e.Row,view_purchase_ordersRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeview_purchase_ordersRow(ByVal row As view_purchase_ordersRow)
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
            attribute2.FixedValue = "view_purchase_ordersDataTable"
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
    Partial Public Class view_cost_sheet_itemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_cost_sheet_itemsRow)
        
        Private columnentry_no As Global.System.Data.DataColumn
        
        Private columnquantity As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnstock_quantity As Global.System.Data.DataColumn
        
        Private columnstock_no As Global.System.Data.DataColumn
        
        Private columnfob_value As Global.System.Data.DataColumn
        
        Private columnexchange_rate As Global.System.Data.DataColumn
        
        Private columnfreight As Global.System.Data.DataColumn
        
        Private columninsurance As Global.System.Data.DataColumn
        
        Private columndrayage As Global.System.Data.DataColumn
        
        Private columncif_value As Global.System.Data.DataColumn
        
        Private columnid_taxes As Global.System.Data.DataColumn
        
        Private columngst_taxes As Global.System.Data.DataColumn
        
        Private columnet_taxes As Global.System.Data.DataColumn
        
        Private columnrrd_taxes As Global.System.Data.DataColumn
        
        Private columnlocal_cost_global As Global.System.Data.DataColumn
        
        Private columnlocal_cost_item As Global.System.Data.DataColumn
        
        Private columnid_rate As Global.System.Data.DataColumn
        
        Private columnrrd_rate As Global.System.Data.DataColumn
        
        Private columnshipment_cost As Global.System.Data.DataColumn
        
        Private columnunit_cost As Global.System.Data.DataColumn
        
        Private columngst_exempt As Global.System.Data.DataColumn
        
        Private columnsuppl_qty As Global.System.Data.DataColumn
        
        Private columnsuppl_weight_unit As Global.System.Data.DataColumn
        
        Private columnentry_group As Global.System.Data.DataColumn
        
        Private columnentry_code As Global.System.Data.DataColumn
        
        Private columntariff_no As Global.System.Data.DataColumn
        
        Private columngross_weight As Global.System.Data.DataColumn
        
        Private columnnet_weight As Global.System.Data.DataColumn
        
        Private columnadditional_charge As Global.System.Data.DataColumn
        
        Private columndiscount As Global.System.Data.DataColumn
        
        Private columninvoice_amount As Global.System.Data.DataColumn
        
        Private columnet_rate As Global.System.Data.DataColumn
        
        Private columngst_rate As Global.System.Data.DataColumn
        
        Private columnexcise_taxes As Global.System.Data.DataColumn
        
        Private columnexcise_description As Global.System.Data.DataColumn
        
        Private columnline_number As Global.System.Data.DataColumn
        
        Private columninvoice_number As Global.System.Data.DataColumn
        
        Private columnbond As Global.System.Data.DataColumn
        
        Private columnpackages As Global.System.Data.DataColumn
        
        Private columnvin_number As Global.System.Data.DataColumn
        
        Private columnpackage_code As Global.System.Data.DataColumn
        
        Private columnunit_less_gst As Global.System.Data.DataColumn
        
        Private columneach_less_gst As Global.System.Data.DataColumn
        
        Private columnrrd_description As Global.System.Data.DataColumn
        
        Private columnselected As Global.System.Data.DataColumn
        
        Private columnexcise_rate As Global.System.Data.DataColumn
        
        Private columncalculation_mode As Global.System.Data.DataColumn
        
        Private columnrrd_mode As Global.System.Data.DataColumn
        
        Private columnexcise_mode As Global.System.Data.DataColumn
        
        Private columnsuppl_desc As Global.System.Data.DataColumn
        
        Private columnentry_no1 As Global.System.Data.DataColumn
        
        Private columnlocal_cost As Global.System.Data.DataColumn
        
        Private columnforeign_cost As Global.System.Data.DataColumn
        
        Private columnpct_incr As Global.System.Data.DataColumn
        
        Private columnprice_increase As Global.System.Data.DataColumn
        
        Private columnnet_us_each As Global.System.Data.DataColumn
        
        Private columnbase_weight As Global.System.Data.DataColumn
        
        Private columnus_cif_value As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "view_cost_sheet_items"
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
        Public ReadOnly Property quantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquantity
            End Get
        End Property
        
    End Class
    
End Class
