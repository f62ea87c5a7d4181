Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_data_entryheaderRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bz_ratio() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.bz_ratioColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.bz_ratioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property landing_gst() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.landing_gstColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.landing_gstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property agreement_code() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.agreement_codeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.agreement_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total_fob() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.total_fobColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.total_fobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property document_type_code() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.document_type_codeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.document_type_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property document_number() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.document_numberColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.document_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property container_number() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.container_numberColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.container_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property due_date() As Date
            Get
                Return CType(Me(Me.tableview_data_entryheader.due_dateColumn),Date)
            End Get
            Set
                Me(Me.tableview_data_entryheader.due_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Consignee_name() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.Consignee_nameColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.Consignee_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Consignee_street() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.Consignee_streetColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.Consignee_streetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Consignee_City() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.Consignee_CityColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.Consignee_CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sequence_number() As UInteger
            Get
                Return CType(Me(Me.tableview_data_entryheader.sequence_numberColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_data_entryheader.sequence_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_of_exit() As Date
            Get
                Return CType(Me(Me.tableview_data_entryheader.date_of_exitColumn),Date)
            End Get
            Set
                Me(Me.tableview_data_entryheader.date_of_exitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property time_of_exit() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entryheader.time_of_exitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'time_of_exit' in table 'view_data_entryheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entryheader.time_of_exitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Actual_office_of_exit_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entryheader.Actual_office_of_exit_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Actual_office_of_exit_code' in table 'view_data_entryheader' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entryheader.Actual_office_of_exit_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Actual_office_of_exit_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entryheader.Actual_office_of_exit_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Actual_office_of_exit_name' in table 'view_data_entryheader' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entryheader.Actual_office_of_exit_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exit_reference() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entryheader.exit_referenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exit_reference' in table 'view_data_entryheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entryheader.exit_referenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entryheader.commentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comments' in table 'view_data_entryheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entryheader.commentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sad_flow() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entryheader.sad_flowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sad_flow' in table 'view_data_entryheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entryheader.sad_flowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property noitem() As UInteger
            Get
                Return CType(Me(Me.tableview_data_entryheader.noitemColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_data_entryheader.noitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nopkg() As UInteger
            Get
                Return CType(Me(Me.tableview_data_entryheader.nopkgColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_data_entryheader.nopkgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property declaration_place() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entryheader.declaration_placeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'declaration_place' in table 'view_data_entryheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entryheader.declaration_placeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property declaration_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entryheader.declaration_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'declaration_date' in table 'view_data_entryheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entryheader.declaration_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cargo_description() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entryheader.cargo_descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cargo_description' in table 'view_data_entryheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entryheader.cargo_descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number_of_the_form() As UInteger
            Get
                Return CType(Me(Me.tableview_data_entryheader.Number_of_the_formColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_data_entryheader.Number_of_the_formColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total_number_of_forms() As UInteger
            Get
                Return CType(Me(Me.tableview_data_entryheader.Total_number_of_formsColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_data_entryheader.Total_number_of_formsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number_of_loading_lists() As UInteger
            Get
                Return CType(Me(Me.tableview_data_entryheader.Number_of_loading_listsColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_data_entryheader.Number_of_loading_listsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property representative() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entryheader.representativeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'representative' in table 'view_data_entryheader' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entryheader.representativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property destination() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.destinationColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.destinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property financial_id() As UInteger
            Get
                Return CType(Me(Me.tableview_data_entryheader.financial_idColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_data_entryheader.financial_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rowid() As UInteger
            Get
                Return CType(Me(Me.tableview_data_entryheader.rowidColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_data_entryheader.rowidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property operation() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.operationColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.operationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property performed_by() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.performed_byColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.performed_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_performed() As Date
            Get
                Return CType(Me(Me.tableview_data_entryheader.date_performedColumn),Date)
            End Get
            Set
                Me(Me.tableview_data_entryheader.date_performedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property loss_rate() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.loss_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.loss_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinvoice_dateNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entryheader.invoice_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinvoice_dateNull()
            Me(Me.tableview_data_entryheader.invoice_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdocument_dateNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entryheader.document_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdocument_dateNull()
            Me(Me.tableview_data_entryheader.document_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istime_of_exitNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entryheader.time_of_exitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settime_of_exitNull()
            Me(Me.tableview_data_entryheader.time_of_exitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActual_office_of_exit_codeNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entryheader.Actual_office_of_exit_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActual_office_of_exit_codeNull()
            Me(Me.tableview_data_entryheader.Actual_office_of_exit_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActual_office_of_exit_nameNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entryheader.Actual_office_of_exit_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActual_office_of_exit_nameNull()
            Me(Me.tableview_data_entryheader.Actual_office_of_exit_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexit_referenceNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entryheader.exit_referenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexit_referenceNull()
            Me(Me.tableview_data_entryheader.exit_referenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscommentsNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entryheader.commentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcommentsNull()
            Me(Me.tableview_data_entryheader.commentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issad_flowNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entryheader.sad_flowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsad_flowNull()
            Me(Me.tableview_data_entryheader.sad_flowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdeclaration_placeNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entryheader.declaration_placeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdeclaration_placeNull()
            Me(Me.tableview_data_entryheader.declaration_placeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdeclaration_dateNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entryheader.declaration_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdeclaration_dateNull()
            Me(Me.tableview_data_entryheader.declaration_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscargo_descriptionNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entryheader.cargo_descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcargo_descriptionNull()
            Me(Me.tableview_data_entryheader.cargo_descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrepresentativeNull() As Boolean
            Return Me.IsNull(Me.tableview_data_entryheader.representativeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrepresentativeNull()
            Me(Me.tableview_data_entryheader.representativeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_cost_sheetRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_cost_sheet As view_cost_sheetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_cost_sheet = CType(Me.Table,view_cost_sheetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no() As UInteger
            Get
                Return CType(Me(Me.tableview_cost_sheet.entry_noColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_cost_sheet.entry_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stock_no() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet.stock_noColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet.stock_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quantity() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet.quantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Return CType(Me(Me.tableview_cost_sheet.descriptionColumn),String)
            End Get
            Set
                Me(Me.tableview_cost_sheet.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property packages() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet.packagesColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet.packagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_amount() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet.invoice_amountColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet.invoice_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addl_chg() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet.addl_chgColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet.addl_chgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property discount() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet.discountColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet.discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property freight() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet.freightColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet.freightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property insurance() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet.insuranceColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet.insuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property us_cif() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet.us_cifColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet.us_cifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exchange_rate() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet.exchange_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet.exchange_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cif_local() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet.cif_localColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet.cif_localColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxes() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet.taxesColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet.taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property local_cost() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet.local_costColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet.local_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total_cost() As Decimal
            Get
                Return CType(Me(Me.tableview_cost_sheet.total_costColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_cost_sheet.total_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unit_cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet.unit_costColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_cost' in table 'view_cost_sheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet.unit_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ex_gst() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet.ex_gstColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ex_gst' in table 'view_cost_sheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet.ex_gstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property duty_free() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_cost_sheet.duty_freeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duty_free' in table 'view_cost_sheet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_cost_sheet.duty_freeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isunit_costNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet.unit_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setunit_costNull()
            Me(Me.tableview_cost_sheet.unit_costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isex_gstNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet.ex_gstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setex_gstNull()
            Me(Me.tableview_cost_sheet.ex_gstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isduty_freeNull() As Boolean
            Return Me.IsNull(Me.tableview_cost_sheet.duty_freeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setduty_freeNull()
            Me(Me.tableview_cost_sheet.duty_freeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class view_data_billsRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_data_bills As view_data_billsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_data_bills = CType(Me.Table,view_data_billsDataTable)
        End Sub
        
    End Class
    
End Class
