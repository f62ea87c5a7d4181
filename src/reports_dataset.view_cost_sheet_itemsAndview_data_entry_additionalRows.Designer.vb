Option Strict Off
Option Explicit On

Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_cost_sheet_itemsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_taxes() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.rrd_taxesColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.rrd_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property local_cost_global() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.local_cost_globalColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.local_cost_globalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property local_cost_item() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.local_cost_itemColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.local_cost_itemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet_items.id_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_rate' in table 'view_cost_sheet_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.id_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet_items.rrd_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rrd_rate' in table 'view_cost_sheet_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.rrd_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property shipment_cost() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.shipment_costColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.shipment_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unit_cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet_items.unit_costColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_cost' in table 'view_cost_sheet_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.unit_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gst_exempt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet_items.gst_exemptColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gst_exempt' in table 'view_cost_sheet_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.gst_exemptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property suppl_qty() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.suppl_qtyColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.suppl_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property suppl_weight_unit() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet_items.suppl_weight_unitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'suppl_weight_unit' in table 'view_cost_sheet_items' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.suppl_weight_unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_group() As UInteger
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.entry_groupColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.entry_groupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet_items.entry_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_code' in table 'view_cost_sheet_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.entry_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tariff_no() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.tariff_noColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.tariff_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gross_weight() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.gross_weightColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.gross_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property net_weight() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.net_weightColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.net_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property additional_charge() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.additional_chargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.additional_chargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property discount() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.discountColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_amount() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.invoice_amountColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.invoice_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property et_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet_items.et_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'et_rate' in table 'view_cost_sheet_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.et_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gst_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet_items.gst_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gst_rate' in table 'view_cost_sheet_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.gst_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property excise_taxes() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.excise_taxesColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.excise_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property excise_description() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.excise_descriptionColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.excise_descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property line_number() As UInteger
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.line_numberColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.line_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_number() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.invoice_numberColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.invoice_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bond() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.bondColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.bondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property packages() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.packagesColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.packagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vin_number() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.vin_numberColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.vin_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property package_code() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.package_codeColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.package_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unit_less_gst() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet_items.unit_less_gstColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_less_gst' in table 'view_cost_sheet_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.unit_less_gstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property each_less_gst() As Double
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet_items.each_less_gstColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'each_less_gst' in table 'view_cost_sheet_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.each_less_gstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_description() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.rrd_descriptionColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.rrd_descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property selected() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.selectedColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.selectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property excise_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet_items.excise_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'excise_rate' in table 'view_cost_sheet_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.excise_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property calculation_mode() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.calculation_modeColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.calculation_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_mode() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.rrd_modeColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.rrd_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property excise_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet_items.excise_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'excise_mode' in table 'view_cost_sheet_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.excise_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property suppl_desc() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.suppl_descColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.suppl_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no1() As Integer
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.entry_no1Column),Integer)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.entry_no1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property local_cost() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.local_costColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.local_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property foreign_cost() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.foreign_costColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.foreign_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pct_incr() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.pct_incrColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.pct_incrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property price_increase() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.price_increaseColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.price_increaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property net_us_each() As Double
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet_items.net_us_eachColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'net_us_each' in table 'view_cost_sheet_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.net_us_eachColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property base_weight() As Double
            Get
                Return CType(Me(Me.tableview_cost_sheet_items.base_weightColumn),Double)
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.base_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property us_cif_value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet_items.us_cif_valueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'us_cif_value' in table 'view_cost_sheet_items' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet_items.us_cif_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_rateNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet_items.id_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_rateNull()
            Me(Me.tableview_cost_sheet_items.id_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrrd_rateNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet_items.rrd_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrrd_rateNull()
            Me(Me.tableview_cost_sheet_items.rrd_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunit_costNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet_items.unit_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunit_costNull()
            Me(Me.tableview_cost_sheet_items.unit_costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgst_exemptNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet_items.gst_exemptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgst_exemptNull()
            Me(Me.tableview_cost_sheet_items.gst_exemptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issuppl_weight_unitNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet_items.suppl_weight_unitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsuppl_weight_unitNull()
            Me(Me.tableview_cost_sheet_items.suppl_weight_unitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isentry_codeNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet_items.entry_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setentry_codeNull()
            Me(Me.tableview_cost_sheet_items.entry_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iset_rateNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet_items.et_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setet_rateNull()
            Me(Me.tableview_cost_sheet_items.et_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgst_rateNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet_items.gst_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgst_rateNull()
            Me(Me.tableview_cost_sheet_items.gst_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunit_less_gstNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet_items.unit_less_gstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunit_less_gstNull()
            Me(Me.tableview_cost_sheet_items.unit_less_gstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iseach_less_gstNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet_items.each_less_gstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Seteach_less_gstNull()
            Me(Me.tableview_cost_sheet_items.each_less_gstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexcise_rateNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet_items.excise_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexcise_rateNull()
            Me(Me.tableview_cost_sheet_items.excise_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexcise_modeNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet_items.excise_modeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexcise_modeNull()
            Me(Me.tableview_cost_sheet_items.excise_modeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnet_us_eachNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet_items.net_us_eachColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnet_us_eachNull()
            Me(Me.tableview_cost_sheet_items.net_us_eachColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isus_cif_valueNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet_items.us_cif_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setus_cif_valueNull()
            Me(Me.tableview_cost_sheet_items.us_cif_valueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_data_entry_additionalRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_data_entry_additional As view_data_entry_additionalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_data_entry_additional = CType(Me.Table,view_data_entry_additionalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property batch_number() As UInteger
            Get
                Return CType(Me(Me.tableview_data_entry_additional.batch_numberColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_data_entry_additional.batch_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fee_scope() As String
            Get
                Return CType(Me(Me.tableview_data_entry_additional.fee_scopeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entry_additional.fee_scopeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fee_type() As String
            Get
                Return CType(Me(Me.tableview_data_entry_additional.fee_typeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entry_additional.fee_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_no() As String
            Get
                Return CType(Me(Me.tableview_data_entry_additional.invoice_noColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entry_additional.invoice_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_line_number() As UInteger
            Get
                Return CType(Me(Me.tableview_data_entry_additional.entry_line_numberColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_data_entry_additional.entry_line_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fee_amount() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entry_additional.fee_amountColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entry_additional.fee_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no() As UInteger
            Get
                Return CType(Me(Me.tableview_data_entry_additional.entry_noColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_data_entry_additional.entry_noColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class view_entry_chargesRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_entry_charges As view_entry_chargesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_entry_charges = CType(Me.Table,view_entry_chargesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no() As Decimal
            Get
                Return CType(Me(Me.tableview_entry_charges.entry_noColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_entry_charges.entry_noColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
