Namespace taxesTableAdapters
    
    Partial Public Class data_entry_summaryTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Function Insert(ByVal entry_no As Global.System.Nullable(Of Integer), ByVal entry_code As String, ByVal invoice_group As Global.System.Nullable(Of UInteger), ByVal alternate_group As Global.System.Nullable(Of UInteger), ByVal description As String, ByVal license_number As String, ByVal id_rate As Global.System.Nullable(Of Decimal), ByVal gst_rate As Global.System.Nullable(Of Decimal), ByVal et_rate As Global.System.Nullable(Of Decimal), ByVal rrd_rate As Global.System.Nullable(Of Decimal), ByVal rrd_mode As String, ByVal preceeding_code As String, ByVal tariff_no As String, ByVal currency_code As String, ByVal exchange_rate As Global.System.Nullable(Of Decimal), ByVal regime_code As String, ByVal suppl_desc As String, ByVal quantity As Global.System.Nullable(Of Decimal), ByVal packages As Global.System.Nullable(Of UInteger), ByVal gross_weight As Global.System.Nullable(Of Decimal), ByVal net_weight As Global.System.Nullable(Of Decimal), ByVal invoice_amount As Global.System.Nullable(Of Decimal), ByVal additional_charge As Global.System.Nullable(Of Decimal), ByVal discount As Global.System.Nullable(Of Decimal), ByVal suppl_weight As Global.System.Nullable(Of Decimal), ByVal suppl_qty As Global.System.Nullable(Of Decimal), ByVal packing_list As Global.System.Nullable(Of UInteger), ByVal id_taxes As Global.System.Nullable(Of Decimal), ByVal gst_taxes As Global.System.Nullable(Of Decimal), ByVal et_taxes As Global.System.Nullable(Of Decimal), ByVal rrd_taxes As Global.System.Nullable(Of Decimal), ByVal cif_value As Global.System.Nullable(Of Decimal), ByVal freight As Global.System.Nullable(Of Decimal), ByVal cpc_code As String, ByVal procedure_code As String, ByVal ec_code As String, ByVal package_code As String, ByVal rpt_unit As String, ByVal social_fee As Decimal, ByVal admin_fee As Decimal, ByVal agreement_code As String, ByVal country_code As String, ByVal preceeding_whouse As String, ByVal excise_taxes As Decimal, ByVal suppl_weight_unit As String, ByVal rrdrate_id As UInteger, ByVal exciserate_id As UInteger, ByVal vin_number As String, ByVal vehicle_year As String, ByVal vehicle_make As String, ByVal vehicle_color As String, ByVal vehicle_mileage As String, ByVal vehicle_gvw As Global.System.Nullable(Of Decimal), ByVal vehicle_enginecapacity As String, ByVal vehicle_class As String, ByVal vehicle_passengers As Global.System.Nullable(Of Integer), ByVal vehicle_license As String, ByVal bill_of_sale As String, ByVal vehicle_price As Global.System.Nullable(Of Decimal), ByVal vehicle_type As String, ByVal engine_size As String, ByVal insurance As Global.System.Nullable(Of Decimal), ByVal id_rate_exemption As Global.System.Nullable(Of Decimal), ByVal excise_mode As String, ByVal excise_rate_exemption As Global.System.Nullable(Of Decimal), ByVal excise_divisor As Global.System.Nullable(Of UInteger), ByVal rrd_rate_exemption As Global.System.Nullable(Of Decimal), ByVal excise_rate As Global.System.Nullable(Of Decimal), ByVal rrd_unit As Global.System.Nullable(Of Decimal), ByVal calculation_mode As String, ByVal consolidator_id As UInteger, ByVal et_rate_exemption As Global.System.Nullable(Of Decimal), ByVal gst_rate_exemption As Global.System.Nullable(Of Decimal)) As Integer
            If (entry_no.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(entry_no.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (entry_code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(entry_code,String)
            End If
            If (invoice_group.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(invoice_group.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (alternate_group.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(alternate_group.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (description Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(description,String)
            End If
            If (license_number Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(license_number,String)
            End If
            If (id_rate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(id_rate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (gst_rate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(gst_rate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (et_rate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(et_rate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (rrd_rate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(rrd_rate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (rrd_mode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(rrd_mode,String)
            End If
            If (preceeding_code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(preceeding_code,String)
            End If
            If (tariff_no Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(tariff_no,String)
            End If
            If (currency_code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(currency_code,String)
            End If
            If (exchange_rate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(exchange_rate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (regime_code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(regime_code,String)
            End If
            If (suppl_desc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(suppl_desc,String)
            End If
            If (quantity.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(quantity.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (packages.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(packages.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (gross_weight.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(gross_weight.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (net_weight.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(net_weight.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (invoice_amount.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(invoice_amount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (additional_charge.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(additional_charge.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (discount.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(discount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (suppl_weight.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(suppl_weight.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (suppl_qty.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(suppl_qty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (packing_list.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(packing_list.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (id_taxes.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(id_taxes.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (gst_taxes.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(gst_taxes.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (et_taxes.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(et_taxes.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (rrd_taxes.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(rrd_taxes.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (cif_value.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(cif_value.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (freight.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(freight.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (cpc_code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(cpc_code,String)
            End If
            If (procedure_code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(procedure_code,String)
            End If
            If (ec_code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(ec_code,String)
            End If
            If (package_code Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(package_code,String)
            End If
            If (rpt_unit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(rpt_unit,String)
            End If
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(social_fee,Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(admin_fee,Decimal)
            If (agreement_code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("agreement_code")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(agreement_code,String)
            End If
            If (country_code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("country_code")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(country_code,String)
            End If
            If (preceeding_whouse Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(preceeding_whouse,String)
            End If
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(excise_taxes,Decimal)
            If (suppl_weight_unit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("suppl_weight_unit")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(suppl_weight_unit,String)
            End If
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(rrdrate_id,UInteger)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(exciserate_id,UInteger)
            If (vin_number Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(vin_number,String)
            End If
            If (vehicle_year Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(vehicle_year,String)
            End If
            If (vehicle_make Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(vehicle_make,String)
            End If
            If (vehicle_color Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(vehicle_color,String)
            End If
            If (vehicle_mileage Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(vehicle_mileage,String)
            End If
            If (vehicle_gvw.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(vehicle_gvw.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (vehicle_enginecapacity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(vehicle_enginecapacity,String)
            End If
            If (vehicle_class Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(vehicle_class,String)
            End If
            If (vehicle_passengers.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(vehicle_passengers.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (vehicle_license Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(vehicle_license,String)
            End If
            If (bill_of_sale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(bill_of_sale,String)
            End If
            If (vehicle_price.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(vehicle_price.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (vehicle_type Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(vehicle_type,String)
            End If
            If (engine_size Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(engine_size,String)
            End If
            If (insurance.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(insurance.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (id_rate_exemption.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(id_rate_exemption.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (excise_mode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(excise_mode,String)
            End If
            If (excise_rate_exemption.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(excise_rate_exemption.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (excise_divisor.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(excise_divisor.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (rrd_rate_exemption.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(rrd_rate_exemption.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (excise_rate.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(excise_rate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (rrd_unit.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(rrd_unit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (calculation_mode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(calculation_mode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(consolidator_id,UInteger)
            If (et_rate_exemption.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(et_rate_exemption.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (gst_rate_exemption.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(gst_rate_exemption.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
