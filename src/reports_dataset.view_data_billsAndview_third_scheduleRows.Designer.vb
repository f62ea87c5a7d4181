Option Strict Off
Option Explicit On

Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_data_billsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_created() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_data_bills.date_createdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_created' in table 'view_data_bills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_bills.date_createdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property created_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_bills.created_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'created_by' in table 'view_data_bills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_bills.created_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property payment_terms() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_bills.payment_termsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payment_terms' in table 'view_data_bills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_bills.payment_termsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property issued_to() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_bills.issued_toColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'issued_to' in table 'view_data_bills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_bills.issued_toColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_data_bills.invoice_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invoice_total' in table 'view_data_bills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_bills.invoice_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property record_number() As Integer
            Get
                Return CType(Me(Me.tableview_data_bills.record_numberColumn),Integer)
            End Get
            Set
                Me(Me.tableview_data_bills.record_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bill_no() As Integer
            Get
                Return CType(Me(Me.tableview_data_bills.bill_noColumn),Integer)
            End Get
            Set
                Me(Me.tableview_data_bills.bill_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableview_data_bills.quantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quantity' in table 'view_data_bills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_bills.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fee_code() As String
            Get
                Return CType(Me(Me.tableview_data_bills.fee_codeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_bills.fee_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property charges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_data_bills.chargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'charges' in table 'view_data_bills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_bills.chargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property extended_cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_data_bills.extended_costColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'extended_cost' in table 'view_data_bills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_bills.extended_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property line_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableview_data_bills.line_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'line_count' in table 'view_data_bills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_bills.line_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property physical_address() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_bills.physical_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'physical_address' in table 'view_data_bills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_bills.physical_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_bills.telephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'telephone' in table 'view_data_bills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_bills.telephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property header_comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_bills.header_commentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'header_comments' in table 'view_data_bills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_bills.header_commentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property apply_gst() As String
            Get
                Return CType(Me(Me.tableview_data_bills.apply_gstColumn),String)
            End Get
            Set
                Me(Me.tableview_data_bills.apply_gstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gst_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_data_bills.gst_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gst_taxes' in table 'view_data_bills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_bills.gst_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property line_comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_bills.line_commentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'line_comments' in table 'view_data_bills' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_bills.line_commentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdate_createdNull() As Boolean
            Return Me.IsNull(Me.tableview_data_bills.date_createdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdate_createdNull()
            Me(Me.tableview_data_bills.date_createdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscreated_byNull() As Boolean
            Return Me.IsNull(Me.tableview_data_bills.created_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcreated_byNull()
            Me(Me.tableview_data_bills.created_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispayment_termsNull() As Boolean
            Return Me.IsNull(Me.tableview_data_bills.payment_termsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpayment_termsNull()
            Me(Me.tableview_data_bills.payment_termsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isissued_toNull() As Boolean
            Return Me.IsNull(Me.tableview_data_bills.issued_toColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setissued_toNull()
            Me(Me.tableview_data_bills.issued_toColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinvoice_totalNull() As Boolean
            Return Me.IsNull(Me.tableview_data_bills.invoice_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinvoice_totalNull()
            Me(Me.tableview_data_bills.invoice_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsquantityNull() As Boolean
            Return Me.IsNull(Me.tableview_data_bills.quantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetquantityNull()
            Me(Me.tableview_data_bills.quantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschargesNull() As Boolean
            Return Me.IsNull(Me.tableview_data_bills.chargesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchargesNull()
            Me(Me.tableview_data_bills.chargesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isextended_costNull() As Boolean
            Return Me.IsNull(Me.tableview_data_bills.extended_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setextended_costNull()
            Me(Me.tableview_data_bills.extended_costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isline_countNull() As Boolean
            Return Me.IsNull(Me.tableview_data_bills.line_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setline_countNull()
            Me(Me.tableview_data_bills.line_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isphysical_addressNull() As Boolean
            Return Me.IsNull(Me.tableview_data_bills.physical_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setphysical_addressNull()
            Me(Me.tableview_data_bills.physical_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelephoneNull() As Boolean
            Return Me.IsNull(Me.tableview_data_bills.telephoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelephoneNull()
            Me(Me.tableview_data_bills.telephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isheader_commentsNull() As Boolean
            Return Me.IsNull(Me.tableview_data_bills.header_commentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setheader_commentsNull()
            Me(Me.tableview_data_bills.header_commentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgst_taxesNull() As Boolean
            Return Me.IsNull(Me.tableview_data_bills.gst_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgst_taxesNull()
            Me(Me.tableview_data_bills.gst_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isline_commentsNull() As Boolean
            Return Me.IsNull(Me.tableview_data_bills.line_commentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setline_commentsNull()
            Me(Me.tableview_data_bills.line_commentsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class view_third_scheduleRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_third_schedule As view_third_scheduleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_third_schedule = CType(Me.Table,view_third_scheduleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quantity() As Decimal
            Get
                Return CType(Me(Me.tableview_third_schedule.quantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_third_schedule.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Return CType(Me(Me.tableview_third_schedule.descriptionColumn),String)
            End Get
            Set
                Me(Me.tableview_third_schedule.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property third_schedule() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_third_schedule.third_scheduleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'third_schedule' in table 'view_third_schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_third_schedule.third_scheduleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property landed_cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_third_schedule.landed_costColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'landed_cost' in table 'view_third_schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_third_schedule.landed_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_third_schedule.amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amount' in table 'view_third_schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_third_schedule.amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property true_landed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_third_schedule.true_landedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'true_landed' in table 'view_third_schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_third_schedule.true_landedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property control_wholesale() As Decimal
            Get
                Return CType(Me(Me.tableview_third_schedule.control_wholesaleColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_third_schedule.control_wholesaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property max_wholesale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_third_schedule.max_wholesaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'max_wholesale' in table 'view_third_schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_third_schedule.max_wholesaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property control_retail() As Decimal
            Get
                Return CType(Me(Me.tableview_third_schedule.control_retailColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_third_schedule.control_retailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property max_retail() As Double
            Get
                Try 
                    Return CType(Me(Me.tableview_third_schedule.max_retailColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'max_retail' in table 'view_third_schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_third_schedule.max_retailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stock_quantity() As Double
            Get
                Return CType(Me(Me.tableview_third_schedule.stock_quantityColumn),Double)
            End Get
            Set
                Me(Me.tableview_third_schedule.stock_quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableview_third_schedule.entry_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_no' in table 'view_third_schedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_third_schedule.entry_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property record_number() As UInteger
            Get
                Return CType(Me(Me.tableview_third_schedule.record_numberColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_third_schedule.record_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_line_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableview_third_schedule.entry_line_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_line_number' in table 'view_third_schedule' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableview_third_schedule.entry_line_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_code() As String
            Get
                Return CType(Me(Me.tableview_third_schedule.item_codeColumn),String)
            End Get
            Set
                Me(Me.tableview_third_schedule.item_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stock_no() As String
            Get
                Return CType(Me(Me.tableview_third_schedule.stock_noColumn),String)
            End Get
            Set
                Me(Me.tableview_third_schedule.stock_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isthird_scheduleNull() As Boolean
            Return Me.IsNull(Me.tableview_third_schedule.third_scheduleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setthird_scheduleNull()
            Me(Me.tableview_third_schedule.third_scheduleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islanded_costNull() As Boolean
            Return Me.IsNull(Me.tableview_third_schedule.landed_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlanded_costNull()
            Me(Me.tableview_third_schedule.landed_costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tableview_third_schedule.amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetamountNull()
            Me(Me.tableview_third_schedule.amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istrue_landedNull() As Boolean
            Return Me.IsNull(Me.tableview_third_schedule.true_landedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settrue_landedNull()
            Me(Me.tableview_third_schedule.true_landedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismax_wholesaleNull() As Boolean
            Return Me.IsNull(Me.tableview_third_schedule.max_wholesaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmax_wholesaleNull()
            Me(Me.tableview_third_schedule.max_wholesaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismax_retailNull() As Boolean
            Return Me.IsNull(Me.tableview_third_schedule.max_retailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmax_retailNull()
            Me(Me.tableview_third_schedule.max_retailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isentry_noNull() As Boolean
            Return Me.IsNull(Me.tableview_third_schedule.entry_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setentry_noNull()
            Me(Me.tableview_third_schedule.entry_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isentry_line_numberNull() As Boolean
            Return Me.IsNull(Me.tableview_third_schedule.entry_line_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setentry_line_numberNull()
            Me(Me.tableview_third_schedule.entry_line_numberColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class view_data_entry_performanceRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_data_entry_performance As view_data_entry_performanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_data_entry_performance = CType(Me.Table,view_data_entry_performanceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entry_performance.entry_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_no' in table 'view_data_entry_performance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entry_performance.entry_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entry_performance.entry_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_code' in table 'view_data_entry_performance' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entry_performance.entry_codeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
