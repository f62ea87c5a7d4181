Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class view_data_entry_performanceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entry_performance.supplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'supplier' in table 'view_data_entry_performance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entry_performance.supplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assessment_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entry_performance.assessment_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'assessment_date' in table 'view_data_entry_performance' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entry_performance.assessment_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_delivered() As Date
            Get
                Return CType(Me(Me.tableview_data_entry_performance.date_deliveredColumn),Date)
            End Get
            Set
                Me(Me.tableview_data_entry_performance.date_deliveredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_status() As String
            Get
                Return CType(Me(Me.tableview_data_entry_performance.entry_statusColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entry_performance.entry_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property payment_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entry_performance.payment_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payment_date' in table 'view_data_entry_performance' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entry_performance.payment_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arrival_date() As Date
            Get
                Return CType(Me(Me.tableview_data_entry_performance.arrival_dateColumn),Date)
            End Get
            Set
                Me(Me.tableview_data_entry_performance.arrival_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_created() As Date
            Get
                Return CType(Me(Me.tableview_data_entry_performance.date_createdColumn),Date)
            End Get
            Set
                Me(Me.tableview_data_entry_performance.date_createdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_of_exit() As Date
            Get
                Return CType(Me(Me.tableview_data_entry_performance.date_of_exitColumn),Date)
            End Get
            Set
                Me(Me.tableview_data_entry_performance.date_of_exitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property declaration_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entry_performance.declaration_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'declaration_date' in table 'view_data_entry_performance' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entry_performance.declaration_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cargo_delivery() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entry_performance.cargo_deliveryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cargo_delivery' in table 'view_data_entry_performance' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entry_performance.cargo_deliveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_assessed() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entry_performance.entry_assessedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'entry_assessed' in table 'view_data_entry_performance' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entry_performance.entry_assessedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property actual_dropoff() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entry_performance.actual_dropoffColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'actual_dropoff' in table 'view_data_entry_performance' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entry_performance.actual_dropoffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property created_by() As String
            Get
                Return CType(Me(Me.tableview_data_entry_performance.created_byColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entry_performance.created_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isentry_noNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entry_performance.entry_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setentry_noNull()
            Me(Me.tableview_data_entry_performance.entry_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isentry_codeNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entry_performance.entry_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setentry_codeNull()
            Me(Me.tableview_data_entry_performance.entry_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssupplierNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entry_performance.supplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsupplierNull()
            Me(Me.tableview_data_entry_performance.supplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isassessment_dateNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entry_performance.assessment_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setassessment_dateNull()
            Me(Me.tableview_data_entry_performance.assessment_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispayment_dateNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entry_performance.payment_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpayment_dateNull()
            Me(Me.tableview_data_entry_performance.payment_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdeclaration_dateNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entry_performance.declaration_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdeclaration_dateNull()
            Me(Me.tableview_data_entry_performance.declaration_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscargo_deliveryNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entry_performance.cargo_deliveryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcargo_deliveryNull()
            Me(Me.tableview_data_entry_performance.cargo_deliveryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isentry_assessedNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entry_performance.entry_assessedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setentry_assessedNull()
            Me(Me.tableview_data_entry_performance.entry_assessedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isactual_dropoffNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entry_performance.actual_dropoffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setactual_dropoffNull()
            Me(Me.tableview_data_entry_performance.actual_dropoffColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_additional_chargesRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_additional_charges As view_additional_chargesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_additional_charges = CType(Me.Table,view_additional_chargesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no() As UInteger
            Get
                Return CType(Me(Me.tableview_additional_charges.entry_noColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_additional_charges.entry_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_code() As String
            Get
                Return CType(Me(Me.tableview_additional_charges.item_codeColumn),String)
            End Get
            Set
                Me(Me.tableview_additional_charges.item_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fee_description() As String
            Get
                Return CType(Me(Me.tableview_additional_charges.fee_descriptionColumn),String)
            End Get
            Set
                Me(Me.tableview_additional_charges.fee_descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total_cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_additional_charges.total_costColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_cost' in table 'view_additional_charges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_additional_charges.total_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istotal_costNull() As Boolean
            Return Me.IsNull(Me.tableview_additional_charges.total_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settotal_costNull()
            Me(Me.tableview_additional_charges.total_costColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_purchase_ordersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As view_purchase_ordersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As view_purchase_ordersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As view_purchase_ordersRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_cost_sheet_itemsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As view_cost_sheet_itemsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As view_cost_sheet_itemsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As view_cost_sheet_itemsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_data_entry_additionalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As view_data_entry_additionalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As view_data_entry_additionalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As view_data_entry_additionalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_entry_chargesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As view_entry_chargesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As view_entry_chargesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As view_entry_chargesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class data_entry_taxesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As data_entry_taxesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As data_entry_taxesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As data_entry_taxesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_data_entryheaderRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As view_data_entryheaderRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As view_data_entryheaderRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As view_data_entryheaderRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_cost_sheetRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As view_cost_sheetRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As view_cost_sheetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As view_cost_sheetRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_data_billsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As view_data_billsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As view_data_billsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As view_data_billsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_third_scheduleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As view_third_scheduleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As view_third_scheduleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As view_third_scheduleRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_data_entry_performanceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As view_data_entry_performanceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As view_data_entry_performanceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As view_data_entry_performanceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_additional_chargesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As view_additional_chargesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As view_additional_chargesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As view_additional_chargesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the method that handles the RowChanged events for the data_entry_taxesDataTable table.
    '''</summary>
    Public Delegate Sub data_entry_taxesRowChangeEventHandler(ByVal sender As Object, ByVal e As data_entry_taxesRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events for the view_additional_chargesDataTable table.
    '''</summary>
    Public Delegate Sub view_additional_chargesRowChangeEventHandler(ByVal sender As Object, ByVal e As view_additional_chargesRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events for the view_cost_sheetDataTable table.
    '''</summary>
    Public Delegate Sub view_cost_sheetRowChangeEventHandler(ByVal sender As Object, ByVal e As view_cost_sheetRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events for the view_cost_sheet_itemsDataTable table.
    '''</summary>
    Public Delegate Sub view_cost_sheet_itemsRowChangeEventHandler(ByVal sender As Object, ByVal e As view_cost_sheet_itemsRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events for the view_data_billsDataTable table.
    '''</summary>
    Public Delegate Sub view_data_billsRowChangeEventHandler(ByVal sender As Object, ByVal e As view_data_billsRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events for the view_data_entry_additionalDataTable table.
    '''</summary>
    Public Delegate Sub view_data_entry_additionalRowChangeEventHandler(ByVal sender As Object, ByVal e As view_data_entry_additionalRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events for the view_data_entry_performanceDataTable table.
    '''</summary>
    Public Delegate Sub view_data_entry_performanceRowChangeEventHandler(ByVal sender As Object, ByVal e As view_data_entry_performanceRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events for the view_data_entryheaderDataTable table.
    '''</summary>
    Public Delegate Sub view_data_entryheaderRowChangeEventHandler(ByVal sender As Object, ByVal e As view_data_entryheaderRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events for the view_entry_chargesDataTable table.
    '''</summary>
    Public Delegate Sub view_entry_chargesRowChangeEventHandler(ByVal sender As Object, ByVal e As view_entry_chargesRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events for the view_purchase_ordersDataTable table.
    '''</summary>
    Public Delegate Sub view_purchase_ordersRowChangeEventHandler(ByVal sender As Object, ByVal e As view_purchase_ordersRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the RowChanged events for the view_third_scheduleDataTable table.
    '''</summary>
    Public Delegate Sub view_third_scheduleRowChangeEventHandler(ByVal sender As Object, ByVal e As view_third_scheduleRowChangeEvent)
    
End Class
