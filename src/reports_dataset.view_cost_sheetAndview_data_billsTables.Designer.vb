Option Strict Off
Option Explicit On

Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_cost_sheetDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_cost_sheetRow)
        
        Private columnentry_no As Global.System.Data.DataColumn
        
        Private columnstock_no As Global.System.Data.DataColumn
        
        Private columnquantity As Global.System.Data.DataColumn
        
        Private columndescription As Global.System.Data.DataColumn
        
        Private columnpackages As Global.System.Data.DataColumn
        
        Private columninvoice_amount As Global.System.Data.DataColumn
        
        Private columnaddl_chg As Global.System.Data.DataColumn
        
        Private columndiscount As Global.System.Data.DataColumn
        
        Private columnfreight As Global.System.Data.DataColumn
        
        Private columninsurance As Global.System.Data.DataColumn
        
        Private columnus_cif As Global.System.Data.DataColumn
        
        Private columnexchange_rate As Global.System.Data.DataColumn
        
        Private columncif_local As Global.System.Data.DataColumn
        
        Private columntaxes As Global.System.Data.DataColumn
        
        Private columnlocal_cost As Global.System.Data.DataColumn
        
        Private columntotal_cost As Global.System.Data.DataColumn
        
        Private columnunit_cost As Global.System.Data.DataColumn
        
        Private columnex_gst As Global.System.Data.DataColumn
        
        Private columnduty_free As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property addl_chgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddl_chg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiscount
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
        Public ReadOnly Property us_cifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnus_cif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property exchange_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexchange_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cif_localColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncif_local
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property local_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocal_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property total_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotal_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property unit_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnunit_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ex_gstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnex_gst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duty_freeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnduty_free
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_cost_sheetRow
            Get
                Return CType(Me.Rows(index),view_cost_sheetRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addview_cost_sheetRow(ByVal row As view_cost_sheetRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addview_cost_sheetRow( _
                    ByVal entry_no As UInteger,  _
                    ByVal stock_no As String,  _
                    ByVal quantity As Decimal,  _
                    ByVal description As String,  _
                    ByVal packages As Decimal,  _
                    ByVal invoice_amount As Decimal,  _
                    ByVal addl_chg As Decimal,  _
                    ByVal discount As Decimal,  _
                    ByVal freight As Decimal,  _
                    ByVal insurance As Decimal,  _
                    ByVal us_cif As Decimal,  _
                    ByVal exchange_rate As Decimal,  _
                    ByVal cif_local As Decimal,  _
                    ByVal taxes As Decimal,  _
                    ByVal local_cost As Decimal,  _
                    ByVal total_cost As Decimal,  _
                    ByVal unit_cost As Decimal,  _
                    ByVal ex_gst As Decimal,  _
                    ByVal duty_free As Decimal) As view_cost_sheetRow
            Dim rowview_cost_sheetRow As view_cost_sheetRow = CType(Me.NewRow,view_cost_sheetRow)
            Dim columnValuesArray() As Object = New Object() {entry_no, stock_no, quantity, description, packages, invoice_amount, addl_chg, discount, freight, insurance, us_cif, exchange_rate, cif_local, taxes, local_cost, total_cost, unit_cost, ex_gst, duty_free}
            rowview_cost_sheetRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowview_cost_sheetRow)
            Return rowview_cost_sheetRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As view_cost_sheetDataTable = CType(MyBase.Clone,view_cost_sheetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New view_cost_sheetDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnentry_no = MyBase.Columns("entry_no")
            Me.columnstock_no = MyBase.Columns("stock_no")
            Me.columnquantity = MyBase.Columns("quantity")
            Me.columndescription = MyBase.Columns("description")
            Me.columnpackages = MyBase.Columns("packages")
            Me.columninvoice_amount = MyBase.Columns("invoice_amount")
            Me.columnaddl_chg = MyBase.Columns("addl_chg")
            Me.columndiscount = MyBase.Columns("discount")
            Me.columnfreight = MyBase.Columns("freight")
            Me.columninsurance = MyBase.Columns("insurance")
            Me.columnus_cif = MyBase.Columns("us_cif")
            Me.columnexchange_rate = MyBase.Columns("exchange_rate")
            Me.columncif_local = MyBase.Columns("cif_local")
            Me.columntaxes = MyBase.Columns("taxes")
            Me.columnlocal_cost = MyBase.Columns("local_cost")
            Me.columntotal_cost = MyBase.Columns("total_cost")
            Me.columnunit_cost = MyBase.Columns("unit_cost")
            Me.columnex_gst = MyBase.Columns("ex_gst")
            Me.columnduty_free = MyBase.Columns("duty_free")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnentry_no = New Global.System.Data.DataColumn("entry_no", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnentry_no)
            Me.columnstock_no = New Global.System.Data.DataColumn("stock_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_no)
            Me.columnquantity = New Global.System.Data.DataColumn("quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquantity)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columnpackages = New Global.System.Data.DataColumn("packages", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpackages)
            Me.columninvoice_amount = New Global.System.Data.DataColumn("invoice_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoice_amount)
            Me.columnaddl_chg = New Global.System.Data.DataColumn("addl_chg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddl_chg)
            Me.columndiscount = New Global.System.Data.DataColumn("discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscount)
            Me.columnfreight = New Global.System.Data.DataColumn("freight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfreight)
            Me.columninsurance = New Global.System.Data.DataColumn("insurance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsurance)
            Me.columnus_cif = New Global.System.Data.DataColumn("us_cif", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnus_cif)
            Me.columnexchange_rate = New Global.System.Data.DataColumn("exchange_rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexchange_rate)
            Me.columncif_local = New Global.System.Data.DataColumn("cif_local", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncif_local)
            Me.columntaxes = New Global.System.Data.DataColumn("taxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxes)
            Me.columnlocal_cost = New Global.System.Data.DataColumn("local_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocal_cost)
            Me.columntotal_cost = New Global.System.Data.DataColumn("total_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal_cost)
            Me.columnunit_cost = New Global.System.Data.DataColumn("unit_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_cost)
            Me.columnex_gst = New Global.System.Data.DataColumn("ex_gst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnex_gst)
            Me.columnduty_free = New Global.System.Data.DataColumn("duty_free", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnduty_free)
            Me.columnentry_no.AllowDBNull = false
            Me.columnstock_no.AllowDBNull = false
            Me.columnstock_no.MaxLength = 20
            Me.columnquantity.AllowDBNull = false
            Me.columndescription.AllowDBNull = false
            Me.columndescription.MaxLength = 75
            Me.columnpackages.AllowDBNull = false
            Me.columninvoice_amount.AllowDBNull = false
            Me.columnaddl_chg.AllowDBNull = false
            Me.columndiscount.AllowDBNull = false
            Me.columnfreight.AllowDBNull = false
            Me.columninsurance.AllowDBNull = false
            Me.columnus_cif.AllowDBNull = false
            Me.columnexchange_rate.AllowDBNull = false
            Me.columncif_local.AllowDBNull = false
            Me.columntaxes.AllowDBNull = false
            Me.columnlocal_cost.AllowDBNull = false
            Me.columntotal_cost.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newview_cost_sheetRow() As view_cost_sheetRow
            Return CType(Me.NewRow,view_cost_sheetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New view_cost_sheetRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_cost_sheetRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_cost_sheetRowChanged(Me, New view_cost_sheetRowChangeEvent(CType(e.Row,view_cost_sheetRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_cost_sheetRowChanging(Me, New view_cost_sheetRowChangeEvent(CType(e.Row,view_cost_sheetRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_cost_sheetRowDeleted(Me, New view_cost_sheetRowChangeEvent(CType(e.Row,view_cost_sheetRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_cost_sheetRowDeleting(Me, New view_cost_sheetRowChangeEvent(CType(e.Row,view_cost_sheetRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeview_cost_sheetRow(ByVal row As view_cost_sheetRow)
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
            attribute2.FixedValue = "view_cost_sheetDataTable"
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
    Partial Public Class view_data_billsDataTable
        Inherits Global.System.Data.TypedTableBase(Of view_data_billsRow)
        
        Private columndate_created As Global.System.Data.DataColumn
        
        Private columncreated_by As Global.System.Data.DataColumn
        
        Private columnpayment_terms As Global.System.Data.DataColumn
        
        Private columnissued_to As Global.System.Data.DataColumn
        
        Private columninvoice_total As Global.System.Data.DataColumn
        
        Private columnrecord_number As Global.System.Data.DataColumn
        
        Private columnbill_no As Global.System.Data.DataColumn
        
        Private columnquantity As Global.System.Data.DataColumn
        
        Private columnfee_code As Global.System.Data.DataColumn
        
        Private columncharges As Global.System.Data.DataColumn
        
        Private columnextended_cost As Global.System.Data.DataColumn
        
        Private columnline_count As Global.System.Data.DataColumn
        
        Private columnphysical_address As Global.System.Data.DataColumn
        
        Private columntelephone As Global.System.Data.DataColumn
        
        Private columnheader_comments As Global.System.Data.DataColumn
        
        Private columnapply_gst As Global.System.Data.DataColumn
        
        Private columngst_taxes As Global.System.Data.DataColumn
        
        Private columnline_comments As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "view_data_bills"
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
        Public ReadOnly Property date_createdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_created
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property created_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncreated_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property payment_termsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpayment_terms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property issued_toColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnissued_to
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property invoice_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninvoice_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property record_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecord_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bill_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbill_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property quantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnquantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fee_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfee_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncharges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property extended_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnextended_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property line_countColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnline_count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property physical_addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnphysical_address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property telephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelephone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property header_commentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheader_comments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property apply_gstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnapply_gst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gst_taxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngst_taxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property line_commentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnline_comments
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_data_billsRow
            Get
                Return CType(Me.Rows(index),view_data_billsRow)
            End Get
        End Property
        
        Public Event view_data_billsRowChanging As view_data_billsRowChangeEventHandler
        
        Public Event view_data_billsRowChanged As view_data_billsRowChangeEventHandler
        
        Public Event view_data_billsRowDeleting As view_data_billsRowChangeEventHandler
        
        Public Event view_data_billsRowDeleted As view_data_billsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addview_data_billsRow(ByVal row As view_data_billsRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
