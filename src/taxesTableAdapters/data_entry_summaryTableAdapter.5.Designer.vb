Option Strict Off
Option Explicit On

Namespace taxesTableAdapters
    
    Partial Public Class data_entry_summaryTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update( _
                    ByVal entry_no As Global.System.Nullable(Of Integer),  _
                    ByVal entry_code As String,  _
                    ByVal invoice_group As Global.System.Nullable(Of UInteger),  _
                    ByVal alternate_group As Global.System.Nullable(Of UInteger),  _
                    ByVal description As String,  _
                    ByVal license_number As String,  _
                    ByVal id_rate As Global.System.Nullable(Of Decimal),  _
                    ByVal gst_rate As Global.System.Nullable(Of Decimal),  _
                    ByVal et_rate As Global.System.Nullable(Of Decimal),  _
                    ByVal rrd_rate As Global.System.Nullable(Of Decimal),  _
                    ByVal rrd_mode As String,  _
                    ByVal preceeding_code As String,  _
                    ByVal tariff_no As String,  _
                    ByVal currency_code As String,  _
                    ByVal exchange_rate As Global.System.Nullable(Of Decimal),  _
                    ByVal regime_code As String,  _
                    ByVal suppl_desc As String,  _
                    ByVal quantity As Global.System.Nullable(Of Decimal),  _
                    ByVal packages As Global.System.Nullable(Of UInteger),  _
                    ByVal gross_weight As Global.System.Nullable(Of Decimal),  _
                    ByVal net_weight As Global.System.Nullable(Of Decimal),  _
                    ByVal invoice_amount As Global.System.Nullable(Of Decimal),  _
                    ByVal additional_charge As Global.System.Nullable(Of Decimal),  _
                    ByVal discount As Global.System.Nullable(Of Decimal),  _
                    ByVal suppl_weight As Global.System.Nullable(Of Decimal),  _
                    ByVal suppl_qty As Global.System.Nullable(Of Decimal),  _
                    ByVal packing_list As Global.System.Nullable(Of UInteger),  _
                    ByVal id_taxes As Global.System.Nullable(Of Decimal),  _
                    ByVal gst_taxes As Global.System.Nullable(Of Decimal),  _
                    ByVal et_taxes As Global.System.Nullable(Of Decimal),  _
                    ByVal rrd_taxes As Global.System.Nullable(Of Decimal),  _
                    ByVal cif_value As Global.System.Nullable(Of Decimal),  _
                    ByVal freight As Global.System.Nullable(Of Decimal),  _
                    ByVal cpc_code As String,  _
                    ByVal procedure_code As String,  _
                    ByVal ec_code As String,  _
                    ByVal package_code As String,  _
                    ByVal rpt_unit As String,  _
                    ByVal social_fee As Decimal,  _
                    ByVal admin_fee As Decimal,  _
                    ByVal agreement_code As String,  _
                    ByVal country_code As String,  _
                    ByVal preceeding_whouse As String,  _
                    ByVal excise_taxes As Decimal,  _
                    ByVal suppl_weight_unit As String,  _
                    ByVal rrdrate_id As UInteger,  _
                    ByVal exciserate_id As UInteger,  _
                    ByVal vin_number As String,  _
                    ByVal vehicle_year As String,  _
                    ByVal vehicle_make As String,  _
                    ByVal vehicle_color As String,  _
                    ByVal vehicle_mileage As String,  _
                    ByVal vehicle_gvw As Global.System.Nullable(Of Decimal),  _
                    ByVal vehicle_enginecapacity As String,  _
                    ByVal vehicle_class As String,  _
                    ByVal vehicle_passengers As Global.System.Nullable(Of Integer),  _
                    ByVal vehicle_license As String,  _
                    ByVal bill_of_sale As String,  _
                    ByVal vehicle_price As Global.System.Nullable(Of Decimal),  _
                    ByVal vehicle_type As String,  _
                    ByVal engine_size As String,  _
                    ByVal insurance As Global.System.Nullable(Of Decimal),  _
                    ByVal id_rate_exemption As Global.System.Nullable(Of Decimal),  _
                    ByVal excise_mode As String,  _
                    ByVal excise_rate_exemption As Global.System.Nullable(Of Decimal),  _
                    ByVal excise_divisor As Global.System.Nullable(Of UInteger),  _
                    ByVal rrd_rate_exemption As Global.System.Nullable(Of Decimal),  _
                    ByVal excise_rate As Global.System.Nullable(Of Decimal),  _
                    ByVal rrd_unit As Global.System.Nullable(Of Decimal),  _
                    ByVal calculation_mode As String,  _
                    ByVal consolidator_id As UInteger,  _
                    ByVal et_rate_exemption As Global.System.Nullable(Of Decimal),  _
                    ByVal gst_rate_exemption As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_entry_no As Global.System.Nullable(Of Integer),  _
                    ByVal Original_entry_code As String,  _
                    ByVal Original_invoice_group As Global.System.Nullable(Of UInteger),  _
                    ByVal Original_alternate_group As Global.System.Nullable(Of UInteger),  _
                    ByVal Original_description As String,  _
                    ByVal Original_license_number As String,  _
                    ByVal Original_id_rate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_gst_rate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_et_rate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_rrd_rate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_rrd_mode As String,  _
                    ByVal Original_preceeding_code As String,  _
                    ByVal Original_record_number As UInteger,  _
                    ByVal Original_tariff_no As String,  _
                    ByVal Original_currency_code As String,  _
                    ByVal Original_exchange_rate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_regime_code As String,  _
                    ByVal Original_suppl_desc As String,  _
                    ByVal Original_quantity As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_packages As Global.System.Nullable(Of UInteger),  _
                    ByVal Original_gross_weight As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_net_weight As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_invoice_amount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_additional_charge As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_suppl_weight As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_suppl_qty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_packing_list As Global.System.Nullable(Of UInteger),  _
                    ByVal Original_id_taxes As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_gst_taxes As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_et_taxes As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_rrd_taxes As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_cif_value As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_freight As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_cpc_code As String,  _
                    ByVal Original_procedure_code As String,  _
                    ByVal Original_ec_code As String,  _
                    ByVal Original_package_code As String,  _
                    ByVal Original_rpt_unit As String,  _
                    ByVal Original_social_fee As Decimal,  _
                    ByVal Original_admin_fee As Decimal,  _
                    ByVal Original_agreement_code As String,  _
                    ByVal Original_country_code As String,  _
                    ByVal Original_preceeding_whouse As String,  _
                    ByVal Original_excise_taxes As Decimal,  _
                    ByVal Original_suppl_weight_unit As String,  _
                    ByVal Original_rrdrate_id As UInteger,  _
                    ByVal Original_exciserate_id As UInteger,  _
                    ByVal Original_vin_number As String,  _
                    ByVal Original_vehicle_year As String,  _
                    ByVal Original_vehicle_make As String,  _
                    ByVal Original_vehicle_color As String,  _
                    ByVal Original_vehicle_mileage As String,  _
                    ByVal Original_vehicle_gvw As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_vehicle_enginecapacity As String,  _
                    ByVal Original_vehicle_class As String,  _
                    ByVal Original_vehicle_passengers As Global.System.Nullable(Of Integer),  _
                    ByVal Original_vehicle_license As String,  _
                    ByVal Original_bill_of_sale As String,  _
                    ByVal Original_vehicle_price As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_vehicle_type As String,  _
                    ByVal Original_engine_size As String,  _
                    ByVal Original_insurance As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_id_rate_exemption As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_excise_mode As String,  _
                    ByVal Original_excise_rate_exemption As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_excise_divisor As Global.System.Nullable(Of UInteger),  _
                    ByVal Original_rrd_rate_exemption As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_excise_rate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_rrd_unit As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_calculation_mode As String,  _
                    ByVal Original_consolidator_id As UInteger,  _
                    ByVal Original_et_rate_exemption As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_gst_rate_exemption As Global.System.Nullable(Of Decimal)) As Integer
            If (entry_no.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(entry_no.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (entry_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(entry_code, String)
            End If
            If (invoice_group.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(invoice_group.Value, UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (alternate_group.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(alternate_group.Value, UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(description, String)
            End If
            If (license_number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(license_number, String)
            End If
            If (id_rate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(id_rate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (gst_rate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(gst_rate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (et_rate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(et_rate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (rrd_rate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(rrd_rate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (rrd_mode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(rrd_mode, String)
            End If
            If (preceeding_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(preceeding_code, String)
            End If
            If (tariff_no Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(tariff_no, String)
            End If
            If (currency_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(currency_code, String)
            End If
            If (exchange_rate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(exchange_rate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (regime_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(regime_code, String)
            End If
            If (suppl_desc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(suppl_desc, String)
            End If
            If (quantity.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(quantity.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (packages.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(packages.Value, UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (gross_weight.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(gross_weight.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (net_weight.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(net_weight.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (invoice_amount.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(invoice_amount.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (additional_charge.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(additional_charge.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (discount.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(discount.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (suppl_weight.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(suppl_weight.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (suppl_qty.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(suppl_qty.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (packing_list.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(packing_list.Value, UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (id_taxes.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(id_taxes.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (gst_taxes.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(gst_taxes.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (et_taxes.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(et_taxes.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (rrd_taxes.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(rrd_taxes.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (cif_value.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(cif_value.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (freight.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(freight.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (cpc_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(cpc_code, String)
            End If
            If (procedure_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(procedure_code, String)
            End If
            If (ec_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(ec_code, String)
            End If
            If (package_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(package_code, String)
            End If
            If (rpt_unit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(rpt_unit, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(social_fee, Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(admin_fee, Decimal)
            If (agreement_code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("agreement_code")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(agreement_code, String)
            End If
            If (country_code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("country_code")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(country_code, String)
            End If
            If (preceeding_whouse Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(preceeding_whouse, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(excise_taxes, Decimal)
            If (suppl_weight_unit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("suppl_weight_unit")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(suppl_weight_unit, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(rrdrate_id, UInteger)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(exciserate_id, UInteger)
            If (vin_number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(vin_number, String)
            End If
            If (vehicle_year Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(vehicle_year, String)
            End If
            If (vehicle_make Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(vehicle_make, String)
            End If
            If (vehicle_color Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(vehicle_color, String)
            End If
            If (vehicle_mileage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(vehicle_mileage, String)
            End If
            If (vehicle_gvw.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(vehicle_gvw.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (vehicle_enginecapacity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(vehicle_enginecapacity, String)
            End If
            If (vehicle_class Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(vehicle_class, String)
            End If
            If (vehicle_passengers.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(vehicle_passengers.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (vehicle_license Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(vehicle_license, String)
            End If
            If (bill_of_sale Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(bill_of_sale, String)
            End If
            If (vehicle_price.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(vehicle_price.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (vehicle_type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(vehicle_type, String)
            End If
            If (engine_size Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(engine_size, String)
            End If
            If (insurance.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(insurance.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (id_rate_exemption.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(id_rate_exemption.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (excise_mode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(excise_mode, String)
            End If
            If (excise_rate_exemption.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(excise_rate_exemption.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (excise_divisor.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(excise_divisor.Value, UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (rrd_rate_exemption.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(rrd_rate_exemption.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (excise_rate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(excise_rate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (rrd_unit.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(rrd_unit.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (calculation_mode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(calculation_mode, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(consolidator_id, UInteger)
            If (et_rate_exemption.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(et_rate_exemption.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (gst_rate_exemption.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(gst_rate_exemption.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_entry_no.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_entry_no.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_entry_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_entry_code, String)
            End If
            If (Original_invoice_group.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_invoice_group.Value, UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_alternate_group.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_alternate_group.Value, UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_description Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_description, String)
            End If
            If (Original_license_number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_license_number, String)
            End If
            If (Original_id_rate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_id_rate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (Original_gst_rate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_gst_rate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_et_rate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_et_rate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_rrd_rate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_rrd_rate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_rrd_mode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_rrd_mode, String)
            End If
            If (Original_preceeding_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_preceeding_code, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_record_number, UInteger)
            If (Original_tariff_no Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_tariff_no, String)
            End If
            If (Original_currency_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_currency_code, String)
            End If
            If (Original_exchange_rate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_exchange_rate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_regime_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_regime_code, String)
            End If
            If (Original_suppl_desc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_suppl_desc, String)
            End If
            If (Original_quantity.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_quantity.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_packages.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_packages.Value, UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_gross_weight.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_gross_weight.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_net_weight.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_net_weight.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_invoice_amount.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_invoice_amount.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_additional_charge.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_additional_charge.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_discount.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_discount.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_suppl_weight.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_suppl_weight.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_suppl_qty.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_suppl_qty.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_packing_list.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_packing_list.Value, UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_id_taxes.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_id_taxes.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_gst_taxes.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_gst_taxes.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_et_taxes.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_et_taxes.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_rrd_taxes.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_rrd_taxes.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_cif_value.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_cif_value.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_freight.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_freight.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_cpc_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_cpc_code, String)
            End If
            If (Original_procedure_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_procedure_code, String)
            End If
            If (Original_ec_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_ec_code, String)
            End If
            If (Original_package_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_package_code, String)
            End If
            If (Original_rpt_unit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_rpt_unit, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_social_fee, Decimal)
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_admin_fee, Decimal)
            If (Original_agreement_code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_agreement_code")
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_agreement_code, String)
            End If
            If (Original_country_code Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_country_code")
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_country_code, String)
            End If
            If (Original_preceeding_whouse Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_preceeding_whouse, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_excise_taxes, Decimal)
            If (Original_suppl_weight_unit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_suppl_weight_unit")
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_suppl_weight_unit, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_rrdrate_id, UInteger)
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_exciserate_id, UInteger)
            If (Original_vin_number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_vin_number, String)
            End If
            If (Original_vehicle_year Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_vehicle_year, String)
            End If
            If (Original_vehicle_make Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_vehicle_make, String)
            End If
            If (Original_vehicle_color Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_vehicle_color, String)
            End If
            If (Original_vehicle_mileage Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_vehicle_mileage, String)
            End If
            If (Original_vehicle_gvw.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_vehicle_gvw.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_vehicle_enginecapacity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_vehicle_enginecapacity, String)
            End If
            If (Original_vehicle_class Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_vehicle_class, String)
            End If
            If (Original_vehicle_passengers.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_vehicle_passengers.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_vehicle_license Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_vehicle_license, String)
            End If
            If (Original_bill_of_sale Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_bill_of_sale, String)
            End If
            If (Original_vehicle_price.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_vehicle_price.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_vehicle_type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_vehicle_type, String)
            End If
            If (Original_engine_size Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_engine_size, String)
            End If
            If (Original_insurance.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_insurance.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_id_rate_exemption.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_id_rate_exemption.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_excise_mode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_excise_mode, String)
            End If
            If (Original_excise_rate_exemption.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_excise_rate_exemption.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_excise_divisor.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_excise_divisor.Value, UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_rrd_rate_exemption.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_rrd_rate_exemption.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_excise_rate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_excise_rate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_rrd_unit.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_rrd_unit.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_calculation_mode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_calculation_mode, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_consolidator_id, UInteger)
            If (Original_et_rate_exemption.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_et_rate_exemption.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_gst_rate_exemption.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_gst_rate_exemption.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
End Namespace
