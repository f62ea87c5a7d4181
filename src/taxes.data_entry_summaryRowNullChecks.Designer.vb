Partial Public Class taxes
    Inherits Global.System.Data.DataSet
    
    Partial Public Class data_entry_summaryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property vehicle_passengers() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.vehicle_passengersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_passengers' in table 'data_entry_summary' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.vehicle_passengersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property vehicle_license() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.vehicle_licenseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_license' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.vehicle_licenseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bill_of_sale() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.bill_of_saleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bill_of_sale' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.bill_of_saleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property vehicle_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.vehicle_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_price' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.vehicle_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property vehicle_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.vehicle_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicle_type' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.vehicle_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property engine_size() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.engine_sizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'engine_size' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.engine_sizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property insurance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.insuranceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'insurance' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.insuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property id_rate_exemption() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.id_rate_exemptionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id_rate_exemption' in table 'data_entry_summary' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.id_rate_exemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property excise_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.excise_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'excise_mode' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.excise_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property excise_rate_exemption() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.excise_rate_exemptionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'excise_rate_exemption' in table 'data_entry_summary' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.excise_rate_exemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property excise_divisor() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.excise_divisorColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'excise_divisor' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.excise_divisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rrd_rate_exemption() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.rrd_rate_exemptionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rrd_rate_exemption' in table 'data_entry_summary' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.rrd_rate_exemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property excise_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.excise_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'excise_rate' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.excise_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property rrd_unit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.rrd_unitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rrd_unit' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.rrd_unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property calculation_mode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.calculation_modeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'calculation_mode' in table 'data_entry_summary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.calculation_modeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property consolidator_id() As UInteger
            Get
                Return CType(Me(Me.tabledata_entry_summary.consolidator_idColumn),UInteger)
            End Get
            Set
                Me(Me.tabledata_entry_summary.consolidator_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property et_rate_exemption() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.et_rate_exemptionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'et_rate_exemption' in table 'data_entry_summary' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.et_rate_exemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property gst_rate_exemption() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledata_entry_summary.gst_rate_exemptionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gst_rate_exemption' in table 'data_entry_summary' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledata_entry_summary.gst_rate_exemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isentry_noNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.entry_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setentry_noNull()
            Me(Me.tabledata_entry_summary.entry_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isentry_codeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.entry_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setentry_codeNull()
            Me(Me.tabledata_entry_summary.entry_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isinvoice_groupNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.invoice_groupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setinvoice_groupNull()
            Me(Me.tabledata_entry_summary.invoice_groupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isalternate_groupNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.alternate_groupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setalternate_groupNull()
            Me(Me.tabledata_entry_summary.alternate_groupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdescriptionNull()
            Me(Me.tabledata_entry_summary.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Islicense_numberNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.license_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setlicense_numberNull()
            Me(Me.tabledata_entry_summary.license_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isid_rateNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.id_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setid_rateNull()
            Me(Me.tabledata_entry_summary.id_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isgst_rateNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.gst_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setgst_rateNull()
            Me(Me.tabledata_entry_summary.gst_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iset_rateNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.et_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setet_rateNull()
            Me(Me.tabledata_entry_summary.et_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrrd_rateNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.rrd_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrrd_rateNull()
            Me(Me.tabledata_entry_summary.rrd_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrrd_modeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.rrd_modeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrrd_modeNull()
            Me(Me.tabledata_entry_summary.rrd_modeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispreceeding_codeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.preceeding_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpreceeding_codeNull()
            Me(Me.tabledata_entry_summary.preceeding_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Istariff_noNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.tariff_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Settariff_noNull()
            Me(Me.tabledata_entry_summary.tariff_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscurrency_codeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.currency_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcurrency_codeNull()
            Me(Me.tabledata_entry_summary.currency_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isexchange_rateNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.exchange_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setexchange_rateNull()
            Me(Me.tabledata_entry_summary.exchange_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isregime_codeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.regime_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setregime_codeNull()
            Me(Me.tabledata_entry_summary.regime_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issuppl_descNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.suppl_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsuppl_descNull()
            Me(Me.tabledata_entry_summary.suppl_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsquantityNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.quantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetquantityNull()
            Me(Me.tabledata_entry_summary.quantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IspackagesNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.packagesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetpackagesNull()
            Me(Me.tabledata_entry_summary.packagesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isgross_weightNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.gross_weightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setgross_weightNull()
            Me(Me.tabledata_entry_summary.gross_weightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isnet_weightNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.net_weightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setnet_weightNull()
            Me(Me.tabledata_entry_summary.net_weightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isinvoice_amountNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.invoice_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setinvoice_amountNull()
            Me(Me.tabledata_entry_summary.invoice_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isadditional_chargeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.additional_chargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setadditional_chargeNull()
            Me(Me.tabledata_entry_summary.additional_chargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsdiscountNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetdiscountNull()
            Me(Me.tabledata_entry_summary.discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issuppl_weightNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.suppl_weightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsuppl_weightNull()
            Me(Me.tabledata_entry_summary.suppl_weightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issuppl_qtyNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.suppl_qtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsuppl_qtyNull()
            Me(Me.tabledata_entry_summary.suppl_qtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispacking_listNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.packing_listColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpacking_listNull()
            Me(Me.tabledata_entry_summary.packing_listColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isid_taxesNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.id_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setid_taxesNull()
            Me(Me.tabledata_entry_summary.id_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isgst_taxesNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.gst_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setgst_taxesNull()
            Me(Me.tabledata_entry_summary.gst_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iset_taxesNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.et_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setet_taxesNull()
            Me(Me.tabledata_entry_summary.et_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrrd_taxesNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.rrd_taxesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrrd_taxesNull()
            Me(Me.tabledata_entry_summary.rrd_taxesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscif_valueNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.cif_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcif_valueNull()
            Me(Me.tabledata_entry_summary.cif_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsfreightNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.freightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetfreightNull()
            Me(Me.tabledata_entry_summary.freightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscpc_codeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.cpc_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcpc_codeNull()
            Me(Me.tabledata_entry_summary.cpc_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isprocedure_codeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.procedure_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setprocedure_codeNull()
            Me(Me.tabledata_entry_summary.procedure_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isec_codeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.ec_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setec_codeNull()
            Me(Me.tabledata_entry_summary.ec_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispackage_codeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.package_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpackage_codeNull()
            Me(Me.tabledata_entry_summary.package_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrpt_unitNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.rpt_unitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrpt_unitNull()
            Me(Me.tabledata_entry_summary.rpt_unitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispreceeding_whouseNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.preceeding_whouseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpreceeding_whouseNull()
            Me(Me.tabledata_entry_summary.preceeding_whouseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isvin_numberNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.vin_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setvin_numberNull()
            Me(Me.tabledata_entry_summary.vin_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isvehicle_yearNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.vehicle_yearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setvehicle_yearNull()
            Me(Me.tabledata_entry_summary.vehicle_yearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isvehicle_makeNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.vehicle_makeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setvehicle_makeNull()
            Me(Me.tabledata_entry_summary.vehicle_makeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isvehicle_colorNull() As Boolean
            Return Me.IsNull(Me.tabledata_entry_summary.vehicle_colorColumn)
        End Function
        
    End Class
    
End Class
