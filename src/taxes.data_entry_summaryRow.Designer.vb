Partial Public Class taxes
    Inherits Global.System.Data.DataSet
    
    Partial Public Class data_entry_summaryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gst_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.gst_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gst_rate' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.gst_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property et_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.et_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'et_rate' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.et_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.rrd_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rrd_rate' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.rrd_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.rrd_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rrd_mode' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.rrd_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property preceeding_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.preceeding_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'preceeding_code' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.preceeding_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property record_number() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_summary.record_numberColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_summary.record_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tariff_no() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.tariff_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tariff_no' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.tariff_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property currency_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.currency_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currency_code' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.currency_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exchange_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.exchange_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exchange_rate' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.exchange_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regime_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.regime_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regime_code' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.regime_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property suppl_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.suppl_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'suppl_desc' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.suppl_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.quantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quantity' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property packages() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.packagesColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'packages' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.packagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gross_weight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.gross_weightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gross_weight' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.gross_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property net_weight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.net_weightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'net_weight' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.net_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property invoice_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.invoice_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invoice_amount' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.invoice_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property additional_charge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.additional_chargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'additional_charge' in table 'data_entry_summary' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.additional_chargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.discountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discount' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.discountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property suppl_weight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.suppl_weightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'suppl_weight' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.suppl_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property suppl_qty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.suppl_qtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'suppl_qty' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.suppl_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property packing_list() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.packing_listColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'packing_list' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.packing_listColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.id_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_taxes' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.id_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gst_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.gst_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gst_taxes' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.gst_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property et_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.et_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'et_taxes' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.et_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrd_taxes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.rrd_taxesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rrd_taxes' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.rrd_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cif_value() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.cif_valueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cif_value' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.cif_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property freight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.freightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'freight' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.freightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cpc_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.cpc_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cpc_code' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.cpc_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property procedure_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.procedure_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'procedure_code' in table 'data_entry_summary' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.procedure_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ec_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.ec_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ec_code' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.ec_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property package_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.package_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'package_code' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.package_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rpt_unit() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.rpt_unitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rpt_unit' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.rpt_unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property social_fee() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_summary.social_feeColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_summary.social_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property admin_fee() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_summary.admin_feeColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_summary.admin_feeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property agreement_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_summary.agreement_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_summary.agreement_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property country_code() As String
            Get
                Return CType(Me(Me.tabledata_entry_summary.country_codeColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_summary.country_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property preceeding_whouse() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.preceeding_whouseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'preceeding_whouse' in table 'data_entry_summary' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.preceeding_whouseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property excise_taxes() As Decimal
            Get
                Return CType(Me(Me.tabledata_entry_summary.excise_taxesColumn),Decimal)
            End Get
            Set
                Me(Me.tabledata_entry_summary.excise_taxesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property suppl_weight_unit() As String
            Get
                Return CType(Me(Me.tabledata_entry_summary.suppl_weight_unitColumn),String)
            End Get
            Set
                Me(Me.tabledata_entry_summary.suppl_weight_unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rrdrate_id() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_summary.rrdrate_idColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_summary.rrdrate_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exciserate_id() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_summary.exciserate_idColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_summary.exciserate_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vin_number() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.vin_numberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vin_number' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.vin_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_year() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.vehicle_yearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_year' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.vehicle_yearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_make() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.vehicle_makeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_make' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.vehicle_makeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_color() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.vehicle_colorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_color' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.vehicle_colorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_mileage() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.vehicle_mileageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_mileage' in table 'data_entry_summary' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.vehicle_mileageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_gvw() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.vehicle_gvwColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_gvw' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.vehicle_gvwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_enginecapacity() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.vehicle_enginecapacityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_enginecapacity' in table 'data_entry_summary' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.vehicle_enginecapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vehicle_class() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.vehicle_classColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_class' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.vehicle_classColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
