Partial Public Class reports_dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_entry_chargesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property item_type() As String
            Get
                Return CType(Me(Me.tableview_entry_charges.item_typeColumn),String)
            End Get
            Set
                Me(Me.tableview_entry_charges.item_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property insurance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_entry_charges.insuranceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'insurance' in table 'view_entry_charges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_entry_charges.insuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property xch_rate() As Decimal
            Get
                Return CType(Me(Me.tableview_entry_charges.xch_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_entry_charges.xch_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property currency() As String
            Get
                Return CType(Me(Me.tableview_entry_charges.currencyColumn),String)
            End Get
            Set
                Me(Me.tableview_entry_charges.currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property description() As String
            Get
                Return CType(Me(Me.tableview_entry_charges.descriptionColumn),String)
            End Get
            Set
                Me(Me.tableview_entry_charges.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property local_cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableview_entry_charges.local_costColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'local_cost' in table 'view_entry_charges' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_entry_charges.local_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinsuranceNull() As Boolean
            Return Me.IsNull(Me.tableview_entry_charges.insuranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinsuranceNull()
            Me(Me.tableview_entry_charges.insuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islocal_costNull() As Boolean
            Return Me.IsNull(Me.tableview_entry_charges.local_costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlocal_costNull()
            Me(Me.tableview_entry_charges.local_costColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class data_entry_taxesRow
        Inherits Global.System.Data.DataRow
        
        Private tabledata_entry_taxes As data_entry_taxesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledata_entry_taxes = CType(Me.Table,data_entry_taxesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_taxes.entry_noColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_taxes.entry_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_taxes.entry_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_taxes.entry_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_taxes.id_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_taxes' in table 'data_entry_taxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_taxes.id_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property et_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_taxes.et_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'et_taxes' in table 'data_entry_taxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_taxes.et_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_taxes.rrd_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rrd_taxes' in table 'data_entry_taxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_taxes.rrd_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gst_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_taxes.gst_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gst_taxes' in table 'data_entry_taxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_taxes.gst_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property social_fee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_taxes.social_feeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'social_fee' in table 'data_entry_taxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_taxes.social_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_fee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_taxes.admin_feeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'admin_fee' in table 'data_entry_taxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_taxes.admin_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_taxes.total_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total_taxes' in table 'data_entry_taxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_taxes.total_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property excise_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_taxes.excise_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'excise_taxes' in table 'data_entry_taxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_taxes.excise_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_taxesNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_taxes.id_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_taxesNull()
            Me(Me.tabledata_entry_taxes.id_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iset_taxesNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_taxes.et_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setet_taxesNull()
            Me(Me.tabledata_entry_taxes.et_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrrd_taxesNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_taxes.rrd_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrrd_taxesNull()
            Me(Me.tabledata_entry_taxes.rrd_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgst_taxesNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_taxes.gst_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgst_taxesNull()
            Me(Me.tabledata_entry_taxes.gst_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issocial_feeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_taxes.social_feeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsocial_feeNull()
            Me(Me.tabledata_entry_taxes.social_feeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadmin_feeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_taxes.admin_feeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadmin_feeNull()
            Me(Me.tabledata_entry_taxes.admin_feeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istotal_taxesNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_taxes.total_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settotal_taxesNull()
            Me(Me.tabledata_entry_taxes.total_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isexcise_taxesNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_taxes.excise_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setexcise_taxesNull()
            Me(Me.tabledata_entry_taxes.excise_taxesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class view_data_entryheaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_data_entryheader As view_data_entryheaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_data_entryheader = CType(Me.Table,view_data_entryheaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_no() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.entry_noColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.entry_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property transaction_type() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.transaction_typeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.transaction_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property country_origin() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.country_originColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.country_originColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property importer_code() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.importer_codeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.importer_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supplier_code() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.supplier_codeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.supplier_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property default_currency() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.default_currencyColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.default_currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property declaration_type() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.declaration_typeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.declaration_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property last_port() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.last_portColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.last_portColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property delivery_term() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.delivery_termColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.delivery_termColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bank_branch() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.bank_branchColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.bank_branchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property payment_term() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.payment_termColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.payment_termColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property goods_location() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.goods_locationColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.goods_locationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property customs_office() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.customs_officeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.customs_officeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property declarant_code() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.declarant_codeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.declarant_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loading_port() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.Loading_portColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.Loading_portColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discharge_place() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.Discharge_placeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.Discharge_placeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Manifest_reference() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.Manifest_referenceColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.Manifest_referenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_number() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.invoice_numberColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.invoice_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reference_number() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.reference_numberColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.reference_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arrival_date() As Date
            Get
                Return CType(Me(Me.tableview_data_entryheader.arrival_dateColumn),Date)
            End Get
            Set
                Me(Me.tableview_data_entryheader.arrival_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entryheader.invoice_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invoice_date' in table 'view_data_entryheader' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entryheader.invoice_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property document_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableview_data_entryheader.document_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'document_date' in table 'view_data_entryheader' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_data_entryheader.document_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inventory_mode() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.inventory_modeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.inventory_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property created_by() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.created_byColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.created_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_created() As Date
            Get
                Return CType(Me(Me.tableview_data_entryheader.date_createdColumn),Date)
            End Get
            Set
                Me(Me.tableview_data_entryheader.date_createdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property used_by() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.used_byColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.used_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property line_count() As UInteger
            Get
                Return CType(Me(Me.tableview_data_entryheader.line_countColumn),UInteger)
            End Get
            Set
                Me(Me.tableview_data_entryheader.line_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_status() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.entry_statusColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.entry_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vessel_code() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.vessel_codeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.vessel_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property insurance() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.insuranceColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.insuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property freight() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.freightColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.freightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property drayage() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.drayageColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.drayageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property other_charges() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.other_chargesColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.other_chargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property landing_charge() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.landing_chargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.landing_chargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fob_xch_rate() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.fob_xch_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.fob_xch_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ins_xch_rate() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.ins_xch_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.ins_xch_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property frt_xch_rate() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.frt_xch_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.frt_xch_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dra_xch_rate() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.dra_xch_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.dra_xch_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oth_xch_rate() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.oth_xch_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.oth_xch_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lan_xch_rate() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.lan_xch_rateColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.lan_xch_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ins_xch_currency() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.ins_xch_currencyColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.ins_xch_currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property frt_xch_currency() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.frt_xch_currencyColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.frt_xch_currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dra_xch_currency() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.dra_xch_currencyColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.dra_xch_currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oth_xch_currency() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.oth_xch_currencyColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.oth_xch_currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lan_xch_currency() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.lan_xch_currencyColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.lan_xch_currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property grouping_mode() As String
            Get
                Return CType(Me(Me.tableview_data_entryheader.grouping_modeColumn),String)
            End Get
            Set
                Me(Me.tableview_data_entryheader.grouping_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entry_ratio() As Decimal
            Get
                Return CType(Me(Me.tableview_data_entryheader.entry_ratioColumn),Decimal)
            End Get
            Set
                Me(Me.tableview_data_entryheader.entry_ratioColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
