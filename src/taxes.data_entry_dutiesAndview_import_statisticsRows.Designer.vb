Partial Public Class taxes
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _view_entry_totalsRow
        Inherits Global.System.Data.DataRow
        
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class data_entry_dutiesRow
        Inherits Global.System.Data.DataRow
        
        Private tabledata_entry_duties As data_entry_dutiesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledata_entry_duties = CType(Me.Table,data_entry_dutiesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no() As Integer
            Get
                Return CType(Me(Me.tabledata_entry_duties.entry_noColumn),Integer)
            End Get
            Set
                Me(Me.tabledata_entry_duties.entry_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_duties.entry_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_code' in table 'data_entry_duties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_duties.entry_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property original_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_duties.original_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'original_taxes' in table 'data_entry_duties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_duties.original_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_duties.taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxes' in table 'data_entry_duties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_duties.taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property revenue_loss() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_duties.revenue_lossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'revenue_loss' in table 'data_entry_duties' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_duties.revenue_lossColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isentry_codeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_duties.entry_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setentry_codeNull()
            Me(Me.tabledata_entry_duties.entry_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoriginal_taxesNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_duties.original_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoriginal_taxesNull()
            Me(Me.tabledata_entry_duties.original_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxesNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_duties.taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxesNull()
            Me(Me.tabledata_entry_duties.taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrevenue_lossNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_duties.revenue_lossColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrevenue_lossNull()
            Me(Me.tabledata_entry_duties.revenue_lossColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_import_statisticsRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_import_statistics As view_import_statisticsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_import_statistics = CType(Me.Table,view_import_statisticsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no() As Integer
            Get
                Return CType(Me(Me.tableview_import_statistics.entry_noColumn),Integer)
            End Get
            Set
                Me(Me.tableview_import_statistics.entry_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_code() As String
            Get
                Return CType(Me(Me.tableview_import_statistics.entry_codeColumn),String)
            End Get
            Set
                Me(Me.tableview_import_statistics.entry_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supplier() As String
            Get
                Return CType(Me(Me.tableview_import_statistics.supplierColumn),String)
            End Get
            Set
                Me(Me.tableview_import_statistics.supplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_number() As String
            Get
                Return CType(Me(Me.tableview_import_statistics.invoice_numberColumn),String)
            End Get
            Set
                Me(Me.tableview_import_statistics.invoice_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property purchase_order() As String
            Get
                Return CType(Me(Me.tableview_import_statistics.purchase_orderColumn),String)
            End Get
            Set
                Me(Me.tableview_import_statistics.purchase_orderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regime() As String
            Get
                Return CType(Me(Me.tableview_import_statistics.regimeColumn),String)
            End Get
            Set
                Me(Me.tableview_import_statistics.regimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cif_value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_import_statistics.cif_valueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cif_value' in table 'view_import_statistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_import_statistics.cif_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_import_statistics.id_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_taxes' in table 'view_import_statistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_import_statistics.id_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_import_statistics.rrd_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rrd_taxes' in table 'view_import_statistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_import_statistics.rrd_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property et_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_import_statistics.et_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'et_taxes' in table 'view_import_statistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_import_statistics.et_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gst_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_import_statistics.gst_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gst_taxes' in table 'view_import_statistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_import_statistics.gst_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property excise_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_import_statistics.excise_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'excise_taxes' in table 'view_import_statistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_import_statistics.excise_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property landing_charge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_import_statistics.landing_chargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'landing_charge' in table 'view_import_statistics' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_import_statistics.landing_chargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_import_statistics.total_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_taxes' in table 'view_import_statistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_import_statistics.total_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property payment_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_import_statistics.payment_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payment_date' in table 'view_import_statistics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_import_statistics.payment_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arrival_date() As Date
            Get
                Return CType(Me(Me.tableview_import_statistics.arrival_dateColumn),Date)
            End Get
            Set
                Me(Me.tableview_import_statistics.arrival_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property declaration_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_import_statistics.declaration_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'declaration_date' in table 'view_import_statistics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_import_statistics.declaration_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cargo_delivery() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_import_statistics.cargo_deliveryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cargo_delivery' in table 'view_import_statistics' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableview_import_statistics.cargo_deliveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_assessed() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_import_statistics.entry_assessedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_assessed' in table 'view_import_statistics' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableview_import_statistics.entry_assessedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscif_valueNull() As Boolean
            Return Me.IsNull(Me.tableview_import_statistics.cif_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcif_valueNull()
            Me(Me.tableview_import_statistics.cif_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_taxesNull() As Boolean
            Return Me.IsNull(Me.tableview_import_statistics.id_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_taxesNull()
            Me(Me.tableview_import_statistics.id_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrrd_taxesNull() As Boolean
            Return Me.IsNull(Me.tableview_import_statistics.rrd_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrrd_taxesNull()
            Me(Me.tableview_import_statistics.rrd_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iset_taxesNull() As Boolean
            Return Me.IsNull(Me.tableview_import_statistics.et_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setet_taxesNull()
            Me(Me.tableview_import_statistics.et_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgst_taxesNull() As Boolean
            Return Me.IsNull(Me.tableview_import_statistics.gst_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgst_taxesNull()
            Me(Me.tableview_import_statistics.gst_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexcise_taxesNull() As Boolean
            Return Me.IsNull(Me.tableview_import_statistics.excise_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexcise_taxesNull()
            Me(Me.tableview_import_statistics.excise_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islanding_chargeNull() As Boolean
            Return Me.IsNull(Me.tableview_import_statistics.landing_chargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlanding_chargeNull()
            Me(Me.tableview_import_statistics.landing_chargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istotal_taxesNull() As Boolean
            Return Me.IsNull(Me.tableview_import_statistics.total_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settotal_taxesNull()
            Me(Me.tableview_import_statistics.total_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispayment_dateNull() As Boolean
            Return Me.IsNull(Me.tableview_import_statistics.payment_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpayment_dateNull()
            Me(Me.tableview_import_statistics.payment_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdeclaration_dateNull() As Boolean
            Return Me.IsNull(Me.tableview_import_statistics.declaration_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdeclaration_dateNull()
            Me(Me.tableview_import_statistics.declaration_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscargo_deliveryNull() As Boolean
            Return Me.IsNull(Me.tableview_import_statistics.cargo_deliveryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcargo_deliveryNull()
            Me(Me.tableview_import_statistics.cargo_deliveryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isentry_assessedNull() As Boolean
            Return Me.IsNull(Me.tableview_import_statistics.entry_assessedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setentry_assessedNull()
            Me(Me.tableview_import_statistics.entry_assessedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class data_entry_summaryRow
        Inherits Global.System.Data.DataRow
        
        Private tabledata_entry_summary As data_entry_summaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledata_entry_summary = CType(Me.Table,data_entry_summaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.entry_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_no' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.entry_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.entry_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_code' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.entry_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_group() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.invoice_groupColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invoice_group' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.invoice_groupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property alternate_group() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.alternate_groupColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alternate_group' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.alternate_groupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property license_number() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.license_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'license_number' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.license_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.id_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_rate' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.id_rateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
