' Helpers shared across the program for reading connection settings, calling stored procedures and
' doing the arithmetic behind entries, tariff items and invoice values. Most database helpers fill
' two parallel arrays, one of parameter names and one of values, index for index, and pass them
' with a procedure or SQL text to generic_dataset, generic_selecter, remote_dataset or
' generic_updater. Those helpers return whatever the procedure yields, as a DataSet or a
' DataTable. The calculation helpers (calculate_ratio, calculate_id, calculate_fob) convert values
' with exchange rates and round them with Math.Round. resequence_entry instead talks to MySQL
' directly through two connections.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPivotGrid
Partial Module utilities

    Public Function get_connection_string() As String
        Return My.Settings.entriesConnectionString
    End Function

    Public Function get_database_name() As String
        ' The connection is built but never opened, so the name comes from the connection string
        ' alone.
        Dim conn As New MySqlConnection(get_connection_string)
        Return conn.Database
    End Function

    ''' <summary>
    ''' Reads the same setting as get_connection_string.
    ''' </summary>
    Public Function get_magistrate_connection_string() As String
        Return My.Settings.entriesConnectionString
    End Function

    Public Function get_remote_connection_string() As String
        Return My.Settings.rotationConnectionString
    End Function

    ''' <summary>
    ''' Each name in dsnames pairs with the value at the same index in dsvalues, so both arrays are
    ''' sized alike (ReDim 2 gives three slots). The entry number becomes text when stored in the
    ''' String array.
    ''' </summary>
    Public Function get_database_customer(ByVal moperation As String, ByVal mcurrent_user As String, ByVal mentry_no As Integer) As DataSet
        Dim ds As DataSet, dsnames() As String, dsvalues() As String
        ReDim dsnames(2)
        ReDim dsvalues(2)
        dsnames(0) = "moperation" : dsvalues(0) = moperation
        dsnames(1) = "mcurrent_user" : dsvalues(1) = mcurrent_user
        dsnames(2) = "mentry_no" : dsvalues(2) = mentry_no
        ds = generic_dataset(CommandType.StoredProcedure, "sp_entry_controls", dsnames, dsvalues)
        Return ds
    End Function

#Region " Miscellaneous Operations "

    ''' <summary>
    ''' Only the immediate children of parentCtr are visited, so editors inside nested panels or
    ''' group boxes keep their text.
    ''' </summary>
    Sub clear_boxes(ByVal parentCtr As Control)
        For Each currentCtr As Control In parentCtr.Controls
            If TypeOf (currentCtr) Is DevExpress.XtraEditors.TextEdit Then
                currentCtr.Text = ""
            End If
            If TypeOf (currentCtr) Is DevExpress.XtraEditors.MemoEdit Then
                currentCtr.Text = ""
            End If
        Next
    End Sub

#End Region

#Region " DataSets "

    ''' <summary>
    ''' The SELECTION call passes "X" for code and description, and only the first table of the
    ''' result is returned.
    ''' </summary>
    Public Function sp_cat_regions() As DataTable
        Dim ds As DataSet, dsnames() As String, dsvalues() As String
        ReDim dsnames(2)
        ReDim dsvalues(2)
        dsnames(0) = "moperation" : dsvalues(0) = "SELECTION"
        dsnames(1) = "mcode" : dsvalues(1) = "X"
        dsnames(2) = "mdescription" : dsvalues(2) = "X"
        ds = generic_dataset(CommandType.StoredProcedure, "sp_cat_regions", dsnames, dsvalues)
        Return ds.Tables(0)
    End Function

    ''' <summary>
    ''' The procedure called is sp_cat_banks, and the module-level musername is passed along with
    ''' the SELECTION request.
    ''' </summary>
    Public Function get_branches() As DataTable
        Dim ds As DataSet, dsnames() As String, dsvalues() As String
        ReDim dsnames(3)
        ReDim dsvalues(3)
        dsnames(0) = "moperation" : dsvalues(0) = "SELECTION"
        dsnames(1) = "mcode" : dsvalues(1) = "X"
        dsnames(2) = "mdescription" : dsvalues(2) = "X"
        dsnames(3) = "musername" : dsvalues(3) = musername
        ds = generic_dataset(CommandType.StoredProcedure, "sp_cat_banks", dsnames, dsvalues)
        Return ds.Tables(0)
    End Function

#Region " Tariff Book "

    ''' <summary>
    ''' Passes all thirteen fields positionally to sp_cat_tariff_book through generic_dataset, so
    ''' moperation decides what the procedure does with the rest. The argument mtariff_number is
    ''' sent under the parameter name mtariff_no.
    ''' </summary>
    Public Function sp_cat_tariff_book(ByVal moperation As String, ByVal mtariff_number As String, ByVal mitem As String, _
                        ByVal mdescription As String, ByVal mrpt_unit As String, ByVal mdiscontinued As String, ByVal mprice_controlled As String _
                        , ByVal mlicense_required As String, ByVal msupplementary1 As String, ByVal msupplementary2 As String _
                       , ByVal mvin_required As String, ByVal mstock_number As String, ByVal midmode As String) As DataSet
        Dim ds As DataSet, dsnames() As String, dsvalues() As String
        ReDim dsnames(12)
        ReDim dsvalues(12)
        dsnames(0) = "moperation" : dsvalues(0) = moperation
        dsnames(1) = "mtariff_no" : dsvalues(1) = mtariff_number
        dsnames(2) = "mitem" : dsvalues(2) = mitem

        dsnames(3) = "mdescription" : dsvalues(3) = mdescription
        dsnames(4) = "mrpt_unit" : dsvalues(4) = mrpt_unit
        dsnames(5) = "mdiscontinued" : dsvalues(5) = mdiscontinued
        dsnames(6) = "mprice_controlled" : dsvalues(6) = mprice_controlled
        dsnames(7) = "mlicense_required" : dsvalues(7) = mlicense_required
        dsnames(8) = "msupplementary1" : dsvalues(8) = msupplementary1
        dsnames(9) = "msupplementary2" : dsvalues(9) = msupplementary2
        dsnames(10) = "mvin_required" : dsvalues(10) = mvin_required
        dsnames(11) = "mstock_number" : dsvalues(11) = mstock_number
        dsnames(12) = "midmode" : dsvalues(12) = midmode

        ds = generic_dataset(CommandType.StoredProcedure, "sp_cat_tariff_book", dsnames, dsvalues)
        Return ds
    End Function

    ' IMPORT FUNCTIONS

    Public Function sp_import_cat_tariff_book(ByVal moperation As String, ByVal mtariff_number As String, ByVal mitem As String, _
                        ByVal mdescription As String, ByVal mrpt_unit As String, ByVal mdiscontinued As String, ByVal mprice_controlled As String _
                        , ByVal mlicense_required As String, ByVal msupplementary1 As String, ByVal msupplementary2 As String _
                       , ByVal mvin_required As String, ByVal mstock_number As String, ByVal midmode As String) As DataSet
        Dim ds As DataSet, dsnames() As String, dsvalues() As String
        ReDim dsnames(12)
        ReDim dsvalues(12)
        dsnames(0) = "moperation" : dsvalues(0) = moperation
        dsnames(1) = "mtariff_no" : dsvalues(1) = mtariff_number
        dsnames(2) = "mitem" : dsvalues(2) = mitem

        dsnames(3) = "mdescription" : dsvalues(3) = mdescription
        dsnames(4) = "mrpt_unit" : dsvalues(4) = mrpt_unit
        dsnames(5) = "mdiscontinued" : dsvalues(5) = mdiscontinued
        dsnames(6) = "mprice_controlled" : dsvalues(6) = mprice_controlled
        dsnames(7) = "mlicense_required" : dsvalues(7) = mlicense_required
        dsnames(8) = "msupplementary1" : dsvalues(8) = msupplementary1
        dsnames(9) = "msupplementary2" : dsvalues(9) = msupplementary2
        dsnames(10) = "mvin_required" : dsvalues(10) = mvin_required
        dsnames(11) = "mstock_number" : dsvalues(11) = mstock_number
        dsnames(12) = "midmode" : dsvalues(12) = midmode

        ds = remote_dataset(4, "sp_cat_tariff_book", dsnames, dsvalues)
        Return ds
    End Function

    ''' <summary>
    ''' The Decimal and Integer rates become text when stored in the String value array before the
    ''' call to sp_cat_rates through remote_dataset.
    ''' </summary>
    Public Function sp_import_cat_rates(ByVal moperation As String, ByVal mtariff As String, ByVal magreement_code As String, _
            ByVal mid_rate As Decimal, ByVal met_rate As Decimal, ByVal mrrdrate_id As Integer, ByVal mgst_rate As Decimal, _
            ByVal mtax_status As String, ByVal msocial_fee As String, ByVal madmin_fee As String, ByVal mexcise_rate As Integer, _
            ByVal mperformed_by As String) As DataSet
        Dim ds As DataSet, dsnames() As String, dsvalues() As String
        ReDim dsnames(11)
        ReDim dsvalues(11)
        dsnames(0) = "moperation" : dsvalues(0) = moperation
        dsnames(1) = "mtariff" : dsvalues(1) = mtariff
        dsnames(2) = "magreement_code" : dsvalues(2) = magreement_code
        dsnames(3) = "mid_rate" : dsvalues(3) = mid_rate
        dsnames(4) = "met_rate" : dsvalues(4) = met_rate

        dsnames(5) = "mrrdrate_id" : dsvalues(5) = mrrdrate_id
        dsnames(6) = "mgst_rate" : dsvalues(6) = mgst_rate
        dsnames(7) = "mtax_status" : dsvalues(7) = mtax_status
        dsnames(8) = "msocial_fee" : dsvalues(8) = msocial_fee
        dsnames(9) = "madmin_fee" : dsvalues(9) = madmin_fee
        dsnames(10) = "mexcise_rate" : dsvalues(10) = mexcise_rate
        dsnames(11) = "mperformed_by" : dsvalues(11) = mperformed_by
        ds = remote_dataset(4, "sp_cat_rates", dsnames, dsvalues)
        Return ds
    End Function

    ''' <summary>
    ''' The date is turned into text by convert_date_to_string before being sent to
    ''' sp_get_updated_tariff_items.
    ''' </summary>
    Public Function sp_update_tariff(ByVal mdate_modified As Date) As DataSet
        Dim ds As DataSet, dsnames() As String, dsvalues() As String
        ReDim dsnames(0)
        ReDim dsvalues(0)
        dsnames(0) = "mdate_modified" : dsvalues(0) = convert_date_to_string(mdate_modified)
        ds = remote_dataset(4, "sp_get_updated_tariff_items", dsnames, dsvalues)
        Return ds
    End Function

#End Region


#End Region

#Region " Calculating the Ratio "

    Public Function check_numeric(ByVal mcurrent_value As String) As Boolean
        Dim retValue As Boolean = False
        ' Nothing throws on Trim. Empty, whitespace or non-numeric text and negative numbers return
        ' False, while zero returns True.
        If mcurrent_value.Trim.Length > 0 AndAlso IsNumeric(mcurrent_value) Then
            If CDbl(mcurrent_value) >= 0 Then retValue = True
        End If
        Return retValue
    End Function
    ''' <summary>
    ''' Looks up one currency with the LOCATE operation and reads exchange_rate from the first
    ''' returned row. When no row comes back the result stays 0, which callers passing it on to
    ''' calculate_ratio as the FOB rate would hit as the zero-FOB case.
    ''' </summary>
    Public Function get_exchange_rate(ByVal currency_code As String) As Decimal
        Dim ds As DataTable, dsnames() As String, dsvalues() As String, exchange_rate As Decimal = 0
        ReDim dsnames(4) : ReDim dsvalues(4)

        dsnames(0) = "moperation" : dsvalues(0) = "LOCATE"
        dsnames(1) = "mcode" : dsvalues(1) = currency_code
        dsnames(2) = "mdescription" : dsvalues(2) = ""
        dsnames(3) = "mexchange_rate" : dsvalues(3) = 0
        dsnames(4) = "mperformed_by" : dsvalues(4) = musername
        ds = generic_selecter(4, "sp_cat_currencies", dsnames, dsvalues)
        If ds.Rows.Count > 0 Then
            exchange_rate = ds.Rows(0)("exchange_rate")
        End If
        Return exchange_rate
    End Function

    ''' <summary>
    ''' Each charge is converted by multiplying by its own exchange rate and rounding to 2 places
    ''' before any ratio is taken. Example: FOB 1000 at rate 2 gives fob 2000. Freight 100 at 2
    ''' gives 200, insurance 50 at 2 gives 100, and drayage and other are 0. BZ_Ratio is
    ''' (2000+0+200+100+0)/1000 = 2.3, FRT_ratio is 200/2000 = 0.1 and INS_ratio is 0.05. Landing
    ''' charges take no part in any ratio and are only stored when the header is updated.
    ''' </summary>
    Public Function calculate_ratio(ByVal mfob_value As Decimal, ByVal mfob_xchrate As Decimal, _
                        ByVal mfreight_value As Decimal, ByVal mfreight_xchrate As Decimal, ByVal mfreight_currency As String, _
                        ByVal minsurance_value As Decimal, ByVal minsurance_xchrate As Decimal, ByVal minsurance_currency As String, _
                        ByVal mdrayage_value As Decimal, ByVal mdrayage_xchrate As Decimal, ByVal mdrayage_currency As String, _
                        ByVal mother_value As Decimal, ByVal mother_xchrate As Decimal, ByVal mother_currency As String, _
                        ByVal mlan_value As Decimal, ByVal mlan_xchrate As Decimal, ByVal mlan_currency As String, _
                        ByVal mupdate_header As Boolean, ByVal mdefault_currency As String, ByVal mdefault_currency_xch_rate As Decimal, _
                        ByVal mentry_no As Double) As entry_ratios
        Dim ent_ratios As New entry_ratios, drayage_value As Decimal, insurance_value As Decimal, freight_value As Decimal
        Dim other_value As Decimal, fob As Decimal
        freight_value = Math.Round(mfreight_value * mfreight_xchrate, 2)
        drayage_value = Math.Round(mdrayage_value * mdrayage_xchrate, 2)
        insurance_value = Math.Round(minsurance_value * (minsurance_xchrate), 2)
        other_value = Math.Round(mother_value * mother_xchrate, 2)
        fob = Math.Round(mfob_value * mfob_xchrate, 2) : ent_ratios.BZ_Value = fob
        ' A zero converted FOB means every ratio below would divide by zero. The function shows a
        ' message and leaves before setting a return value, so the caller gets the default of
        ' entry_ratios rather than ent_ratios.
        If fob = 0 Then
            MessageBox.Show("Please check either the FOB Value or the Exchange Rate for the FOB Value", "Invalid data encountered", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Function
        End If

        ' BZ_Ratio divides the converted total by the unconverted FOB amount. The other four
        ' ratios divide each converted charge by the converted FOB.
        ent_ratios.BZ_Ratio = Math.Round(((fob + drayage_value + freight_value + insurance_value + other_value) / (mfob_value)), 8)
        ent_ratios.FRT_ratio = Math.Round((freight_value / fob), 8)
        ent_ratios.INS_ratio = Math.Round((insurance_value / fob), 8)
        ent_ratios.DRA_ratio = Math.Round((drayage_value / fob), 8)
        ent_ratios.OTH_ratio = Math.Round((other_value / fob), 8)
        ' Only when mupdate_header is True are the raw amounts, currencies, rates and the freshly
        ' computed ratios written back through sp_calculate_ratio. The returned table is not read.
        If mupdate_header = True Then
            Dim dsnames() As String, dsvalues() As String, dstemp As DataTable
            ReDim dsnames(24) : ReDim dsvalues(24)
            dsnames(0) = "moperation" : dsvalues(0) = "MODIFY"
            dsnames(1) = "mfreight" : dsvalues(1) = mfreight_value
            dsnames(2) = "mfrt_xch_currency" : dsvalues(2) = mfreight_currency
            dsnames(3) = "mfrt_xch_rate" : dsvalues(3) = mfreight_xchrate
            dsnames(4) = "minsurance" : dsvalues(4) = minsurance_value
            dsnames(5) = "minsurance_xch_currency" : dsvalues(5) = minsurance_currency
            dsnames(6) = "minsurance_xch_rate" : dsvalues(6) = minsurance_xchrate
            dsnames(7) = "mdrayage" : dsvalues(7) = mdrayage_value
            dsnames(8) = "mdrayage_xch_currency" : dsvalues(8) = mdrayage_currency
            dsnames(9) = "mdrayage_xch_rate" : dsvalues(9) = mdrayage_xchrate
            dsnames(10) = "mother_charges" : dsvalues(10) = mother_value
            dsnames(11) = "mother_xch_currency" : dsvalues(11) = mother_currency
            dsnames(12) = "mother_xch_rate" : dsvalues(12) = mother_xchrate

            dsnames(13) = "mlanding_charges" : dsvalues(13) = mlan_value
            dsnames(14) = "mlanding_xch_currency" : dsvalues(14) = mlan_currency
            dsnames(15) = "mlanding_xch_rate" : dsvalues(15) = mlan_xchrate
            dsnames(16) = "mtotal_fob" : dsvalues(16) = mfob_value

            dsnames(17) = "mfreight_ratio" : dsvalues(17) = ent_ratios.FRT_ratio
            dsnames(18) = "mbz_ratio" : dsvalues(18) = ent_ratios.BZ_Ratio
            dsnames(19) = "mdefault_currency" : dsvalues(19) = mdefault_currency
            dsnames(20) = "minsurance_ratio" : dsvalues(20) = ent_ratios.INS_ratio
            dsnames(21) = "mdrayage_ratio" : dsvalues(21) = ent_ratios.DRA_ratio
            dsnames(22) = "mother_ratio" : dsvalues(22) = ent_ratios.OTH_ratio
            dsnames(23) = "mdefault_currency_xch_rate" : dsvalues(23) = mdefault_currency_xch_rate
            dsnames(24) = "mentry_no" : dsvalues(24) = mentry_no

            dstemp = generic_selecter(4, "sp_calculate_ratio", dsnames, dsvalues)
        End If
        Return ent_ratios

    End Function

    ''' <summary>
    ''' In mode "P" the rate is a percentage of the CIF value, so 1500 at 20 gives 300.00. Any other
    ''' mode multiplies the supplementary quantity by the rate, so 12 at 2.5 gives 30.00.
    ''' </summary>
    Public Function calculate_id(ByVal mcif_value As Decimal, ByVal mid_rate As Decimal, ByVal mcalculation_mode As String, ByVal msupp_quantity As Decimal, _
                ByVal mid_exemption_rate As Decimal, ByVal mcountry_code As String) As Decimal
        Dim calculate_value As Decimal = 0
        If mcalculation_mode = "P" Then
            calculate_value = Math.Round(mcif_value * (mid_rate / 100), 2)
        Else
            calculate_value = Math.Round(msupp_quantity * mid_rate, 2)

        End If
        Return calculate_value
    End Function
#End Region

#Region " Agreements "
    ''' <summary>
    ''' Maps an agreement name to its short code. Any name not listed, including a different
    ''' spelling or case, returns an empty string.
    ''' </summary>
    Public Function get_agreements(ByVal agreement As String) As String
        Dim ent_agreements As String = ""
        Select Case agreement
            Case "NO AGREEMENT"
                ent_agreements = "MFN"
            Case "CARICOM"
                ent_agreements = "CAR"
            Case "GUATEMALA"
                ent_agreements = "GUA"
            Case "ECONOMIC PARTNERSHIP AGREEMENT"
                ent_agreements = "EPA"
        End Select
        Return ent_agreements
    End Function
    ''' <summary>
    ''' Returns the description from the first row only, or an empty string when the code is not
    ''' found.
    ''' </summary>
    Public Function display_agreement(ByVal agreement_code As String) As String
        Dim ds As DataTable, dsnames() As String, dsvalues() As String
        Dim ag_description As String = ""
        ReDim dsnames(0) : ReDim dsvalues(0)
        dsnames(0) = "mcode" : dsvalues(0) = agreement_code
        ds = generic_selecter(4, "sp_get_agreement_description", dsnames, dsvalues)
        If ds.Rows.Count > 0 Then
            ag_description = ds.Rows(0)("description")
        End If
        Return ag_description
    End Function

#End Region

#Region " Data Entry Body Calculations "

    ''' <summary>
    ''' Unlike most helpers here, these parameter names carry the @ prefix.
    ''' </summary>
    Public Function calculate_additional(ByVal entry_number As Long, ByVal invoice_number As String) As DataTable
        Dim ds As DataTable, dsvalues() As String, dsnames() As String
        ReDim dsnames(1) : ReDim dsvalues(1)
        dsnames(0) = "@mentry" : dsvalues(0) = entry_number
        dsnames(1) = "@minvoice" : dsvalues(1) = invoice_number
        ds = generic_selecter(4, "sp_calculate_additional_charges", dsnames, dsvalues)
        Return ds
    End Function
    Public Function calculate_discount(ByVal entry_number As Long, ByVal invoice_number As String) As DataTable
        Dim ds As DataTable, dsvalues() As String, dsnames() As String
        ReDim dsnames(1) : ReDim dsvalues(1)
        dsnames(0) = "@mentry" : dsvalues(0) = entry_number
        dsnames(1) = "@minvoice" : dsvalues(1) = invoice_number
        ds = generic_selecter(4, "sp_calculate_discount", dsnames, dsvalues)
        Return ds
    End Function
    ''' <summary>
    ''' In Visual Basic a String compared with Nothing also matches an empty string, so both empty
    ''' and missing inputs count as 0. Any other non-numeric text makes CDec throw.
    ''' </summary>
    Public Function calculate_fob(ByVal mitem_cost As String, ByVal madditional As String, ByVal mdiscount As String, _
            ByVal mdefault_exchange As Decimal, ByVal msupplier_exchange As Decimal) As Decimal
        Dim item_cost As Decimal = 0, additional_cost As Decimal = 0, discount_cost As Decimal = 0
        If mitem_cost <> Nothing Then
            item_cost = CDec(mitem_cost)
        Else
            item_cost = 0
        End If
        If madditional <> Nothing Then
            additional_cost = CDec(madditional)
        Else
            additional_cost = 0
        End If
        If mdiscount <> Nothing Then
            discount_cost = CDec(mdiscount)
        Else
            discount_cost = 0
        End If
        ' With equal rates the total is returned unrounded. Otherwise it is rescaled into the
        ' default currency. Example: item 100, additional 10 and discount 5 give 105; at supplier
        ' rate 2 and default rate 1.5 the result is 105*2/1.5 = 140.00. A default rate of 0 with a
        ' different supplier rate throws a divide-by-zero exception.
        If mdefault_exchange = msupplier_exchange Then
            Return ((item_cost + additional_cost) - discount_cost)
        Else
            Return Math.Round((((item_cost + additional_cost) - discount_cost) * msupplier_exchange) / mdefault_exchange, 2)
        End If
    End Function
    Public Function calculate_weight(ByVal entry_number As Long) As DataTable
        Dim ds As DataTable, dsvalues() As String, dsnames() As String
        ReDim dsnames(0) : ReDim dsvalues(0)
        dsnames(0) = "@mentry_number" : dsvalues(0) = entry_number
        ds = generic_selecter(4, "sp_calculate_weight", dsnames, dsvalues)
        Return ds
    End Function
    ''' <summary>
    ''' Turns the one-letter mode used by calculate_id into a display label. Codes other than D, P
    ''' and U return an empty string.
    ''' </summary>
    Public Function set_calculation_mode(ByVal calculation_mode As String) As String
        Dim calculation As String = ""
        Select Case calculation_mode
            Case "D"
                calculation = "Dollar Value"
            Case "P"
                calculation = "Percent Based"
            Case "U"
                calculation = "By Units"
        End Select
        Return calculation
    End Function


    Public Function weight_selection(ByVal entry_number As Long) As DataSet
        Dim ds As DataSet, dsvalues() As String, dsnames() As String
        ReDim dsnames(0) : ReDim dsvalues(0)
        dsnames(0) = "mentry_number" : dsvalues(0) = entry_number
        ds = generic_dataset(CommandType.StoredProcedure, "sp_weight_adjuster", dsnames, dsvalues)
        Return ds
    End Function

#End Region

#Region " Data Entry Body "
    Public Sub resequence_entry(ByVal entry_number As Long)
        Dim str_retrieve As String, str_updater As String
        Dim mdb_adapter As MySqlDataAdapter, mdb_adapter2 As MySqlDataAdapter, mdb_reader As MySqlDataReader
        Dim mdataset As DataSet, recnumber As Integer = 0
        Dim mdb_connector As MySqlConnection, mdb_connector2 As MySqlConnection
        str_retrieve = "select entry_no, record_number, line_number from data_entry_items " & _
                        "where entry_no = @mentry_number order by record_number"
        str_updater = "update data_entry_items set line_number = @mline_number where entry_no = @mentry_no " & _
                "and record_number = @mrecord_number"
        mdb_connector = New MySqlConnection(get_connection_string)
        ' A second connection is needed because the open DataReader holds the first one until it
        ' is closed, and MySQL will not run the updates on a connection that has an active reader.
        mdb_connector2 = New MySqlConnection(get_connection_string)
        mdataset = New DataSet
        mdb_adapter = New MySqlDataAdapter(str_retrieve, mdb_connector)
        mdb_adapter.SelectCommand.CommandType = CommandType.Text
        mdb_adapter.SelectCommand.Parameters.AddWithValue("@mentry_number", entry_number)
        mdb_connector.Open()
        ' The UPDATE text is held in the adapter's SelectCommand and run with ExecuteNonQuery, so
        ' the adapter only serves as a holder for the command.
        mdb_adapter2 = New MySqlDataAdapter(str_updater, mdb_connector2)
        mdb_adapter2.SelectCommand.CommandType = CommandType.Text
        mdb_connector2.Open()
        mdb_reader = mdb_adapter.SelectCommand.ExecuteReader
        Do While mdb_reader.Read
            recnumber += 1
            With mdb_reader
                ' Parameters are cleared on each pass, because the same command object is reused
                ' for every row and would otherwise keep the previous row's values.
                mdb_adapter2.SelectCommand.Parameters.Clear()
                mdb_adapter2.SelectCommand.Parameters.AddWithValue("@mline_number", recnumber)
                mdb_adapter2.SelectCommand.Parameters.AddWithValue("@mentry_no", entry_number)
                mdb_adapter2.SelectCommand.Parameters.AddWithValue("@mrecord_number", CLng(.Item("record_number").ToString))
            End With
            ' Each row is updated as it is read and nothing wraps the loop in a transaction. If
            ' one update fails, the rows before it keep their new numbers.
            mdb_adapter2.SelectCommand.ExecuteNonQuery()
        Loop
        ' Closing the first connection also releases the reader that was opened on it.
        mdb_connector.Close()
        mdb_connector2.Close()
        Dim str_header As String, dsnames() As String, dsvalues() As String
        str_header = "update data_entryheader set sequence_number = @mline_number where entry_no = @mentry_no"
        ReDim dsnames(1) : ReDim dsvalues(1)
        dsnames(0) = "@mentry_no" : dsvalues(0) = entry_number
        dsnames(1) = "@mline_number" : dsvalues(1) = recnumber
        ' The count left in recnumber after the loop is the number of items read, which becomes
        ' the header's sequence number.
        generic_updater(1, str_header, dsnames, dsvalues)
        dsnames = Nothing
        dsvalues = Nothing
    End Sub

    Public Function locate_entrybody_item(ByVal mentry_number As Long, ByVal mentry_code As String) As DataSet
        Dim ds As DataSet, dsnames() As String, dsvalues() As String
        ReDim dsnames(1) : ReDim dsvalues(1)
        dsnames(0) = "@mentry_no" : dsvalues(0) = mentry_number
        dsnames(1) = "@mentry_code" : dsvalues(1) = mentry_code
        ds = generic_dataset(CommandType.StoredProcedure, "sp_select_entry_body", dsnames, dsvalues)
        Return ds
    End Function

    ''' <summary>
    ''' Returns True when the view has at least one row for the entry and code pair.
    ''' </summary>
    Public Function entrybody_exists(ByVal mentry_number As Long, ByVal mentry_code As String) As Boolean
        Dim mds As DataSet, str_comm As String, dsnames() As String, dsvalues() As String
        Dim flag As Boolean = False
        str_comm = "select * from vw_entry_body b where b.entry_no = @mentry_no and b.entry_code = @mentry_code"
        ReDim dsnames(1) : ReDim dsvalues(1)
        dsnames(0) = "@mentry_no" : dsvalues(0) = mentry_number
        dsnames(1) = "@mentry_code" : dsvalues(1) = mentry_code
        mds = generic_dataset(CommandType.Text, str_comm, dsnames, dsvalues)
        If mds.Tables(0).Rows.Count > 0 Then flag = True
        Return flag
    End Function

    Public Function check_master_warehouse(ByVal mentry_number As Long) As Boolean
        Dim str_check As String, mdb_connector As New MySqlConnection(get_connection_string), mdb_adapter As MySqlDataAdapter
        Dim mdb_reader As MySqlDataReader, resFlag As Boolean = False
        str_check = "select entry_no from data_master_warehouse where entry_no = @mentry_no"
        mdb_adapter = New MySqlDataAdapter(str_check, mdb_connector)
        mdb_adapter.SelectCommand.CommandType = CommandType.Text
        mdb_adapter.SelectCommand.Parameters.AddWithValue("mentry_no", mentry_number)
        mdb_connector.Open()
        mdb_reader = mdb_adapter.SelectCommand.ExecuteReader
        ' Only whether a first row exists matters. The reader is closed before the connection.
        With mdb_reader
            If .Read Then
                resFlag = True
            End If
            .Close()
        End With
        mdb_connector.Close()
        Return resFlag
    End Function

    ''' <summary>
    ''' Builds a year-month-day string with month and day padded to two digits, so month 3 and day 5
    ''' become "03" and "05". The year is written as is, without padding.
    ''' </summary>
    Public Function date_converter(ByVal mdate As Date) As String
        Dim mmonth As String, mday As String, mdate_string As String
        mmonth = mdate.Month
        mday = mdate.Day
        If mmonth.Trim.Length = 1 Then mmonth = "0" & mmonth
        If mday.Trim.Length = 1 Then mday = "0" & mday
        mdate_string = CStr(mdate.Year) & "-" & mmonth & "-" & mday
        Return mdate_string
    End Function

#End Region

#Region " Smaller Reports "

    ''' <summary>
    ''' Passes the entry number and operation type to sp_summary_control. Clearing the arrays
    ''' afterwards only drops the local references.
    ''' </summary>
    Public Function select_invalid_tariff(ByVal mentry_number As String, ByVal mstatus_type As String) As DataSet
        Dim ds As DataSet, dsnames() As String, dsvalues() As String
        ReDim dsnames(1) : ReDim dsvalues(1)
        dsnames(0) = "mentry_no" : dsvalues(0) = mentry_number
        dsnames(1) = "moperation_type" : dsvalues(1) = mstatus_type
        ds = generic_dataset(CommandType.StoredProcedure, "sp_summary_control", dsnames, dsvalues)
        dsnames = Nothing
        dsvalues = Nothing
        Return ds
    End Function

#End Region

#Region "Update order_number for inventory "

    ''' <summary>
    ''' Every cat_inventory row whose stock_no matches gets the new reorder_number. A stock number
    ''' with no match changes nothing.
    ''' </summary>
    Public Sub update_order_number(ByVal mstock_no As String, ByVal morder_no As String)
        Dim mstring As String, dsnames() As String, dsvalues() As String
        mstring = "update cat_inventory set reorder_number = @morder_no where stock_no =  @mstock_no"
        ReDim dsnames(1) : ReDim dsvalues(1)
        dsnames(0) = "@morder_no" : dsvalues(0) = morder_no
        dsnames(1) = "@mstock_no" : dsvalues(1) = mstock_no
        generic_updater(1, mstring, dsnames, dsvalues)
        dsnames = Nothing
        dsvalues = Nothing
    End Sub

#End Region

End Module
