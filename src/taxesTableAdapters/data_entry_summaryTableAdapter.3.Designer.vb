Option Strict Off
Option Explicit On

Namespace taxesTableAdapters

Partial Public Class data_entry_summaryTableAdapter
    Inherits Global.System.ComponentModel.Component

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitConnection()
        Me._connection = New MySql.Data.MySqlClient.MySqlConnection
        Me._connection.ConnectionString = My.MySettings.Default.entriesConnectionString
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitCommandCollection()
        Me._commandCollection = New MySql.Data.MySqlClient.MySqlCommand(0) {}
        Me._commandCollection(0) = New MySql.Data.MySqlClient.MySqlCommand
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT entry_no, entry_code, invoice_group, alternate_group, description, licens" & _
            "e_number, id_rate, gst_rate, et_rate, rrd_rate, rrd_mode, preceeding_code, record" & _
            "_number, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  tariff_no, currency_code, exchange_rate, regime_" & _
            "code, suppl_desc, quantity, packages, gross_weight, net_weight, invoice_amount, a" & _
            "dditional_charge, discount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  suppl_weight, suppl_qty, packi" & _
            "ng_list, id_taxes, gst_taxes, et_taxes, rrd_taxes, cif_value, freight, cpc_code, p" & _
            "rocedure_code, ec_code, package_code, rpt_unit, social_fee, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  admin_fee" & _
            ", agreement_code, country_code, preceeding_whouse, excise_taxes, suppl_weight_uni" & _
            "t, rrdrate_id, exciserate_id, vin_number, vehicle_year, vehicle_make, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "               " & _
            "   vehicle_color, vehicle_mileage, vehicle_gvw, vehicle_enginecapacity, vehicle_cla" & _
            "ss, vehicle_passengers, vehicle_license, bill_of_sale, vehicle_price, vehicle_typ" & _
            "e, engine_size, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  insurance, id_rate_exemption, excise_mode, excis" & _
            "e_rate_exemption, excise_divisor, rrd_rate_exemption, excise_rate, rrd_unit, calc" & _
            "ulation_mode, consolidator_id, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  et_rate_exemption, gst_rate_exe" & _
            "mption" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM     data_entry_summary"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As taxes.data_entry_summaryDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Overridable Function GetData() As taxes.data_entry_summaryDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As taxes.data_entry_summaryDataTable = New taxes.data_entry_summaryDataTable
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataTable As taxes.data_entry_summaryDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataSet As taxes) As Integer
        Return Me.Adapter.Update(dataSet, "data_entry_summary")
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function

End Class

End Namespace
