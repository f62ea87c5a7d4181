' Spells out whole numbers in English words, computes the customs taxes and fees for an entry's
' line items, stores them and totals them, and relinks item lines to warehouse ledger rows. The
' tax path starts in calculate_customs_duties, which reads one DataRow. It calls one function per
' tax; each returns a calculated_taxes value with full tax, rounded exemption and amount due. It
' then gathers them into a duties_array. write_tax_line stores a line's amounts in
' data_entry_items, and calculate_tax_totals sums the stored columns, so lines must be written
' before their totals are read.
Partial Module utilities
    Function IntegerToWords(ByVal minteger As Integer) As String
        ' Int leaves an Integer unchanged. A negative input never enters the loop below, so the
        ' function returns an empty string rather than words.
        Dim iNum As Integer = Int(minteger)
        If iNum = 0 Then
            Return "zero"
        Else
            ' Static, so the array is built once and reused by every call. The scale word is
            ' chosen by how many groups of three digits have been consumed. An Integer tops out in
            ' the billions, so the entries after "billion" are never reached.
            Static multipliers() As String = {"", "thousand", _
                "million", "billion", "trillion", "quadrillion", _
                "?", "??", "???", "????"}
            Dim result As String = ""
            Dim multipler As Integer = 0
            ' Peels off three digits at a time from the low end and prepends each group's words.
            ' For 1,234,005 the groups are 5, then 234, then 1, giving "one million, two hundred
            ' thirty four thousand, five , " before cleanup.
            Do While iNum > 0
                ' The quotient goes through a Double and Int to truncate it. Subtracting group *
                ' 1000 then leaves the low three digits, always 0 to 999.
                Dim group As Double = Int(iNum / 1000)
                Dim [rem] As Integer = iNum - group * 1000
                iNum = group
                ' Zero groups are skipped, but the multiplier still advances, so 1,000,005 reads
                ' "one million, five" with no "thousand".
                If [rem] > 0 Then
                    result = GroupToWords([rem]) & " " & _
                        multipliers(multipler) & ", " & result
                End If
                ' Advances for every group, including empty ones, so the scale word always matches
                ' the group's position.
                multipler = multipler + 1
            Loop
            ' Remove a trailing ", " if present.
            If result.EndsWith(", ") Then
                ' The lowest group adds ", " after an empty scale word, so the final separator is
                ' always trailing. Trim then removes the leftover space before it.
                result = result.Substring(0, result.Length - 2)
            End If
            Return result.Trim
        End If
    End Function
    ''' <summary>
    ''' Turns a value of 0 to 999 into words, without hyphens or "and". For example, 215 gives "two
    ''' hundred fifteen", 340 gives "three hundred forty", and 0 gives an empty string.
    ''' </summary>
    Private Function GroupToWords( _
    ByVal num As Integer) As String
        ' This gets used a lot so speed up a little
        ' by making it static.
        Static dig0to19() As String = {"zero", "one", "two", _
            "three", "four", "five", "six", "seven", "eight", "nine", _
            "ten", "eleven", "twelve", "thirteen", "fourteen", _
            "fifteen", "sixteen", "seventeen", "eighteen", "nineteen"}
        ' Starts at twenty, so a tens digit d is looked up at index d - 2.
        Static tens() As String = {"twenty", "thirty", "forty", _
            "fifty", "sixty", "seventy", "eighty", "ninety"}

        Dim hundreds As Integer
        If num = 0 Then Return ""
        ' Hundreds.
        Dim word As String = ""
        If num > 99 Then
            ' The caller passes at most 999, so the hundreds digit is 1 to 9 and indexes the ones
            ' table directly.
            hundreds = num \ 100
            num = num Mod 100
            word = dig0to19(hundreds) & " hundred"
        End If
        ' Round hundreds such as 300 stop here, giving "three hundred" with no trailing "zero".
        If num = 0 Then Return word.Trim
        If num < 20 Then
            ' Less than 20.
            word = word & " " & dig0to19(num)
        Else
            ' From 20 to 99.
            Dim tensDigit As Integer = num \ 10
            num = num Mod 10
            ' For 47, tensDigit is 4, so index 2 is "forty", and the remainder 7 adds "seven".
            word = word & " " & tens(tensDigit - 2)
            If num > 0 Then
                word = word & " " & dig0to19(num)
            End If
        End If
        Return word.Trim
    End Function
    ''' <summary>
    ''' Walks every item of one entry in record order and, for each item that has a preceeding code,
    ''' hands the parsed reference to relink_line. That call copies the bonding number and source
    ''' entry from the matching ledger row.
    ''' </summary>
    Public Sub relink_bonding_entry(ByVal mentry_number As Long)
        Dim mdata As DataTable
        Dim mline As DataRow
        Dim mSysgen_number As Int32 = 0
        Dim myear As Integer = 0
        Dim massessment_number As String = ""
        Dim malternate_index As Integer = 0
        Dim malternate_array() As String
        Dim mRecord_number As Integer = 0
        Dim y As String() ' Parts of the preceeding code string

        '----Create database table based on the current item
        Dim query As String = "select entry_no, description, stock_no, entry_group, record_number, preceeding_code, " & _
                          "bonding_number from data_entry_items where entry_no =  @mentry_number order by record_number"
        Dim param_fields() As String = {"@mentry_number"}
        ' The Long entry number is converted to a string to fit the string-typed value array.
        Dim field_values() As String = {mentry_number}
        mdata = DataAccessLayer.generic_dataset(CommandType.Text, query, param_fields, field_values).Tables(0)
        '------------------------------Cycle through each item preceeding code field
        For Each mline In mdata.Rows
            ' Items with an empty preceeding code are left untouched.
            If mline.Item("preceeding_code") <> "" Then
                '--------------If the item has a preceeding code then find the assessment number and alternate group
                mRecord_number = (mline.Item("record_number"))
                ' The code is split on single spaces. Only codes with exactly four parts are
                ' relinked; any other shape is skipped silently.
                y = mline.Item("preceeding_code").Split(" ")
                If y.Length = 4 Then
                    ' The third part is taken as the assessment number.
                    massessment_number = y(2)
                    Dim x() = y(3).Split(".")
                    ' The fourth part is split on "." and its second piece is converted to an
                    ' Integer. For "a b 123 x.2" that gives assessment "123" and alternate 2. A
                    ' fourth part without a "." or with a non-numeric second piece throws here.
                    malternate_index = x(1)
                    relink_line(massessment_number, malternate_index, mRecord_number)
                End If


            End If
        Next
    End Sub
    ''' <summary>
    ''' Looks up the ledger row for the assessment number and alternate group. It then writes that
    ''' row's bonding number and entry number onto the item with the given record number.
    ''' </summary>
    Private Sub relink_line(ByVal massessment_number As String, ByVal malternate_number As Int32, ByVal mrecord_number As Int32)
        Dim mdata As DataTable
        Dim sysgen_code As String
        Dim mbonding_number As Integer
        Dim masycuda_number As Integer = 0
        Dim myear As Integer = 0
        Dim mentry_no As Integer = 0
        Dim mbonding_code As Integer = 0
        Dim mbate_number As Integer = 0
        Dim myear_char As String
        Dim mMonth_char As String
        Dim x() As String
        Dim y() As String

        '----Create database table based on the current item
        Dim query As String = "select entry_no, bonding_number from data_warehouse_ledger where assessment_number = @massessment_number " & _
                         "and alternate_group = @malternate_number"
        Dim param_fields() As String = {"@massessment_number", "malternate_number", "mrecord_number"}
        Dim field_values() As String = {massessment_number, malternate_number, mrecord_number}
        mdata = DataAccessLayer.generic_dataset(CommandType.Text, query, param_fields, field_values).Tables(0)
        ' With no ledger match nothing is written. With several matches only the first row
        ' returned is used.
        If mdata.Rows.Count > 0 Then
            mentry_no = mdata.Rows(0).Item("entry_no")
            mbonding_number = mdata.Rows(0).Item("bonding_number")
            ' This update is built by concatenating the numeric values into the SQL text, so the
            ' parameter arrays passed along with it supply none of its values.
            query = "update data_entry_items set bonding_number = " & mbonding_number & ", "
            query = query & " source_entry = " & mentry_no
            query = query & " where record_number = " & mrecord_number
            DataAccessLayer.generic_dataset(CommandType.Text, query, param_fields, field_values)
        End If

    End Sub
    ''' <summary>
    ''' Returns every row of view_entry_searches for entries still marked OPEN, grouped by
    ''' transaction type and newest entry number first within each type.
    ''' </summary>
    Function view_entry_searches() As DataTable

        '----Create database table based on the current item
        Dim query As String = "select * from view_entry_searches where entry_status = 'OPEN' " & _
                              "order by transaction_type, entry_no desc"
        Dim param_fields() As String = {}
        Dim field_values() As String = {}
        Dim mdata As DataTable = DataAccessLayer.generic_selecter(1, query, param_fields, field_values)

        Return mdata
    End Function
    Function check_invalid_tariff(ByVal mentry_number As Integer) As Integer
        '-------This function checks whether this entry has invalid tariffs which are not
        '---accepted for importation.
        Dim mdata As DataTable
        ' Counts the entry's items whose tariff number appears in cat_default_values. A tariff
        ' that matches several rows there is counted once per match, because of the join.
        Dim query As String = "SELECT count(entry_no) as invalid_number " & _
                             " FROM  data_entry_items i, cat_default_values d "
        query += " where i.tariff_no = d.tariff_number " & _
                " and entry_no = @mentry_number"
        Dim param_fields() As String = {"@mentry_number"}
        Dim field_values() As String = {mentry_number}
        mdata = DataAccessLayer.generic_selecter(1, query, param_fields, field_values)
        ' A COUNT without GROUP BY always yields exactly one row, so Rows(0) exists. The result is
        ' 0 when nothing matches.
        Return mdata.Rows(0).Item("invalid_number")
    End Function
    ''' <summary>
    ''' Computes every tax for one line item and returns them together. Fee lines get only admin and
    ''' social fees. All other lines get import duty, environmental tax, excise, revenue replacement
    ''' and GST, each with its exemption and amount due.
    ''' </summary>
    Function calculate_customs_duties(ByVal entry_line_item As DataRow) As utilities.duties_array
        Dim mtax_due_array As duties_array
        Dim mGST_BASE As Double = 0
        Dim mtax_struct As calculated_taxes
        mtax_due_array.mimport_duty = 0
        mtax_due_array.menvironmental_tax = 0
        mtax_due_array.mexcise_duties = 0
        mtax_due_array.mrevenue_replacement_duties = 0
        mtax_due_array.mgross_sales_tax = 0
        mtax_due_array.madmin_fee = 0
        mtax_due_array.msocial_fee = 0
        mtax_due_array.mimport_duty_exemptions = 0
        mtax_due_array.menvironmental_tax_exemptions = 0
        '**************************************************************
        ' CALCULATE CUSTOMS DUTIES
        '*************************************************************
        With entry_line_item
            ' A line flagged for either fee takes only the fee branch. Its import, environmental,
            ' excise, revenue replacement and GST figures then stay at the zeros set above. Both
            ' fees can apply to the same line.
            If .Item("apply_admin_fee") = "Y" Or _
                .Item("apply_social_fee") = "Y" Then
                If .Item("apply_admin_fee") = "Y" Then
                    ' The item's suppl_qty is passed as the fee quantity and its quantity column
                    ' as the carton count.
                    mtax_struct = calculate_admin_fee(.Item("admin_fee_code"), .Item("admin_cif"), _
                                            .Item("cif_value"), .Item("admin_rate"), .Item("admin_unit"), _
                                            .Item("suppl_qty"), .Item("quantity"))
                    mtax_due_array.madmin_fee = mtax_struct.full_tax
                End If
                If .Item("apply_social_fee") = "Y" Then
                    mtax_struct = calculate_social_fee(.Item("social_fee_code"), .Item("social_cif"), _
                                            .Item("cif_value"), .Item("social_rate"), .Item("social_unit"), _
                                            .Item("suppl_qty"))
                    mtax_due_array.msocial_fee = mtax_struct.full_tax
                End If
            Else

                '*****************************************************************
                ' CALCULATE IMPORT DUTIES
                '*****************************************************************
                mtax_struct = calculate_import_duties(entry_line_item)
                mtax_due_array.mimport_duty = mtax_struct.full_tax
                mtax_due_array.mimport_duty_exemptions = mtax_struct.exemption
                mtax_due_array.mimport_duty_due = mtax_struct.full_tax - mtax_struct.exemption
                '*****************************************************************
                'CALCUALTE ENVIRIONMENTAL TAXES
                '*****************************************************************
                mtax_struct = calculate_environmental_taxes(entry_line_item)
                mtax_due_array.menvironmental_tax = mtax_struct.full_tax
                mtax_due_array.menvironmental_tax_exemptions = mtax_struct.exemption
                mtax_due_array.menvironmental_tax_due = mtax_struct.full_tax - mtax_struct.exemption
                '*****************************************************************
                'CALCUALTE EXCISE DUTIES TAXES
                '*****************************************************************
                mtax_struct = calculate_excise_taxes(entry_line_item)
                mtax_due_array.mexcise_duties = mtax_struct.full_tax
                mtax_due_array.mexcise_duties_exemptions = mtax_struct.exemption
                mtax_due_array.mexcise_duties_due = mtax_struct.full_tax - mtax_struct.exemption
                '*****************************************************************
                'CALCUALTE REVENUE REPLACEMENT DUTIES
                '*****************************************************************
                mtax_struct = calculate_revenue_replacement(entry_line_item, mtax_due_array.mimport_duty)
                mtax_due_array.mrevenue_replacement_duties = mtax_struct.full_tax
                mtax_due_array.mrevenue_replacement_exemptions = mtax_struct.exemption
                mtax_due_array.mrevenue_replacement_due = mtax_struct.full_tax - mtax_struct.exemption
                ' The letter picks which computed taxes are added to CIF to form the GST base.
                ' With CIF 1000, import 200, environmental 10, excise 50 and revenue replacement
                ' 30, "A" gives 1290, "C" gives 1200 and "F" gives 1210. Any other value,
                ' including "Y", leaves the base at 0.
                Select Case entry_line_item.Item("apply_alternate")
                    Case "A"
                        mGST_BASE = entry_line_item.Item("cif_value") + _
                                              mtax_due_array.mimport_duty + _
                                              mtax_due_array.menvironmental_tax + _
                                              mtax_due_array.mexcise_duties + _
                                             mtax_due_array.mrevenue_replacement_duties
                    Case "B"
                        mGST_BASE = entry_line_item.Item("cif_value")
                    Case "C"
                        mGST_BASE = entry_line_item.Item("cif_value") + _
                                              mtax_due_array.mimport_duty
                    Case "D"
                        mGST_BASE = entry_line_item.Item("cif_value") + _
                                            mtax_due_array.menvironmental_tax
                    Case "E"
                        mGST_BASE = entry_line_item.Item("cif_value") + _
                                          mtax_due_array.mrevenue_replacement_duties
                    Case "F"
                        mGST_BASE = entry_line_item.Item("cif_value") + _
                                          mtax_due_array.mimport_duty + _
                                          mtax_due_array.menvironmental_tax
                    Case "G"
                        mGST_BASE = entry_line_item.Item("cif_value") + _
                                          mtax_due_array.mimport_duty + _
                                          mtax_due_array.mexcise_duties
                    Case "H"
                        mGST_BASE = entry_line_item.Item("cif_value") + _
                                          mtax_due_array.mimport_duty + _
                                          mtax_due_array.mexcise_duties + _
                                        mtax_due_array.mrevenue_replacement_duties
                    Case "I"
                        mGST_BASE = entry_line_item.Item("cif_value") + _
                                          mtax_due_array.mimport_duty + _
                                          mtax_due_array.mexcise_duties + _
                                          mtax_due_array.mexcise_duties + _
                                            mtax_due_array.mrevenue_replacement_duties
                End Select

                '*****************************************************************
                'CALCUALTE GROSS SALES TAX
                '*****************************************************************
                mtax_struct = calculate_Gross_Sales_Tax(entry_line_item, mGST_BASE)
                mtax_due_array.mgross_sales_tax = mtax_struct.full_tax
                mtax_due_array.mgross_sales_tax_exemptions = mtax_struct.exemption
                mtax_due_array.mgross_sales_tax_due = mtax_struct.full_tax - mtax_struct.exemption
            End If
        End With
        Return mtax_due_array
    End Function
    ''' <summary>
    ''' Percentage mode "P" charges id_rate percent of CIF; any other mode charges id_rate per unit
    ''' of suppl_qty. With CIF 1000, rate 20 and a 25% exemption, the full tax is 200, the exemption
    ''' 50 and the amount due 150.
    ''' </summary>
    Function calculate_import_duties(ByVal entry_line_item As DataRow) As calculated_taxes
        Dim mtax_due As Double = 0
        Dim mexemption_tax As Double = 0
        With entry_line_item
            If .Item("calculation_mode") = "P" Then
                mtax_due = (.Item("cif_value") * .Item("id_rate") / 100)
            Else
                mtax_due = .Item("suppl_qty") * .Item("id_rate")
            End If
            ' Only the exemption is rounded to two decimals; the full tax keeps its unrounded
            ' value.
            mexemption_tax = Math.Round(mtax_due * .Item("id_rate_exemption") / 100, 2)
        End With
        calculate_import_duties.tax_type = 1
        calculate_import_duties.full_tax = mtax_due
        calculate_import_duties.exemption = mexemption_tax
        calculate_import_duties.taxes_due = mtax_due - mexemption_tax
    End Function
    ''' <summary>
    ''' Always a percentage of CIF, with no per-unit mode. For example, CIF 1000 at rate 1 gives 10.
    ''' </summary>
    Function calculate_environmental_taxes(ByVal entry_line_item As DataRow) As calculated_taxes
        Dim mtax_due As Double = 0
        Dim mexemption_tax As Double = 0
        With entry_line_item
            mtax_due = (.Item("cif_value") * .Item("et_rate")) / 100
            mexemption_tax = Math.Round((mtax_due * .Item("et_rate_exemption")) / 100, 2)
        End With
        calculate_environmental_taxes.tax_type = 1
        calculate_environmental_taxes.full_tax = mtax_due
        calculate_environmental_taxes.exemption = mexemption_tax
        calculate_environmental_taxes.taxes_due = mtax_due - mexemption_tax
    End Function
    ''' <summary>
    ''' Mirrors the import duty rules: "P" means a percentage of CIF, and any other excise mode
    ''' means a per-unit rate on suppl_qty.
    ''' </summary>
    Function calculate_excise_taxes(ByVal entry_line_item As DataRow) As calculated_taxes
        Dim mtax_due As Double = 0
        Dim mexemption_tax As Double = 0
        With entry_line_item
            If .Item("excise_mode") = "P" Then
                mtax_due = (.Item("cif_value") * .Item("excise_rate")) / 100
            Else
                mtax_due = .Item("suppl_qty") * .Item("excise_rate")
            End If
            mexemption_tax = Math.Round((mtax_due * .Item("excise_rate_exemption")) / 100, 2)
        End With
        calculate_excise_taxes.tax_type = 1
        calculate_excise_taxes.full_tax = mtax_due
        calculate_excise_taxes.exemption = mexemption_tax
        calculate_excise_taxes.taxes_due = mtax_due - mexemption_tax
    End Function
    ''' <summary>
    ''' In percentage mode the base is CIF plus the import duty passed in. With CIF 1000, import
    ''' duty 200 and rate 5, the charge is 60. The per-unit mode ignores the import duty.
    ''' </summary>
    Function calculate_revenue_replacement(ByVal entry_line_item As DataRow, ByVal mimport_duties As Double) As calculated_taxes
        Dim mtax_due As Double = 0
        Dim mexemption_tax As Double = 0
        With entry_line_item
            If .Item("rrd_mode") = "P" Then
                mtax_due = ((.Item("cif_value") + mimport_duties) * .Item("rrd_rate")) / 100
            Else
                mtax_due = .Item("suppl_qty") * .Item("rrd_rate")
            End If
            mexemption_tax = Math.Round(((mtax_due * .Item("rrd_rate_exemption")) / 100), 2)
        End With
        calculate_revenue_replacement.tax_type = 1
        calculate_revenue_replacement.full_tax = mtax_due
        calculate_revenue_replacement.exemption = mexemption_tax
        calculate_revenue_replacement.taxes_due = mtax_due - mexemption_tax
    End Function
    Function calculate_Gross_Sales_Tax(ByVal entry_line_item As DataRow, ByVal mtax_base As Double) As calculated_taxes
        ' ******************************************************************************************************
        '-------------THIS FUNCTION CALCUALTES THE GST TAX
        '*************************************************************************************************
        Dim mtax_due As Double = 0
        Dim mexemption_tax As Double = 0
        With entry_line_item
            ' A rate of zero or below leaves both the tax and its exemption at zero.
            If .Item("gst_rate") > 0 Then
                ' "Y" taxes CIF alone and ignores the base chosen by the caller. Otherwise a base
                ' of 1290 at rate 15 gives 193.5.
                If .Item("apply_alternate") = "Y" Then
                    mtax_due = (.Item("cif_value") * .Item("gst_rate")) / 100
                Else
                    mtax_due = (mtax_base * .Item("gst_rate")) / 100
                End If

            End If
            mexemption_tax = Math.Round((mtax_due * .Item("gst_rate_exemption")) / 100, 2)
        End With
        calculate_Gross_Sales_Tax.tax_type = 1
        calculate_Gross_Sales_Tax.full_tax = mtax_due
        calculate_Gross_Sales_Tax.exemption = mexemption_tax
        calculate_Gross_Sales_Tax.taxes_due = mtax_due - mexemption_tax
    End Function
    ''' <summary>
    ''' Charged either as a rounded percentage of CIF or at a flat rate per unit for the "GAL" and
    ''' "1000" units. Any other unit yields zero. Only full_tax is set on the result, and no
    ''' exemption is computed.
    ''' </summary>
    Function calculate_social_fee(ByVal mfee_code As String, _
                                    ByVal mcharge_by_cif As String, ByVal mcif_value As Decimal, _
                                    ByVal mrate As Decimal, ByVal munits As String, _
                                    ByVal mquantity As Decimal) As Object

        '****************************************************************************************************
        ' Calculate the social fee
        '****************************************************************************************************
        Dim mresult As calculated_taxes
        Dim mtax_due As Double = 0
        Dim mexemption_tax As Double = 0
        If mcharge_by_cif = "Y" Then
            ' Rounded to two decimals here, whereas the per-unit amounts below are not rounded.
            mtax_due = Math.Round(mcif_value * (mrate / 100), 2)
        Else
            If munits = "GAL" Then mtax_due = (mquantity * mrate)
            If munits = "1000" Then mtax_due = (mquantity * mrate)
        End If
        mexemption_tax = 0
        mresult = New calculated_taxes
        mresult.full_tax = mtax_due
        Return mresult
    End Function
    ''' <summary>
    ''' Same rules as the social fee, with one more unit: "CTN" multiplies the rate by the carton
    ''' count instead of the quantity. As there, only full_tax is filled in.
    ''' </summary>
    Function calculate_admin_fee(ByVal mfee_code As String, _
                                    ByVal mcharge_by_cif As String, ByVal mcif_value As Decimal, _
                                    ByVal mrate As Decimal, ByVal munits As String, _
                                    ByVal mquantity As Decimal, ByVal mcartons As Decimal) As calculated_taxes
        '****************************************************************************************************
        ' Calculate the admin fee
        '****************************************************************************************************
        Dim mtax_due As Double = 0
        Dim mexemption_tax As Double = 0

        If mcharge_by_cif = "Y" Then
            mtax_due = Math.Round(mcif_value * (mrate / 100), 2)
        Else
            If munits = "GAL" Then mtax_due = (mquantity * mrate)
            If munits = "1000" Then mtax_due = (mquantity * mrate)
            If munits = "CTN" Then mtax_due = (mcartons * mrate)

        End If
        mexemption_tax = 0
        calculate_admin_fee = New calculated_taxes
        calculate_admin_fee.full_tax = mtax_due
    End Function
    ''' <summary>
    ''' Multiplies CIF by the landing ratio in Decimal arithmetic. For example, CIF 1000 with ratio
    ''' 0.1 gives 100.
    ''' </summary>
    Function calculate_gst_landing(ByVal mcif_value As Decimal, ByVal mlanding_ratio As Decimal) As Decimal
        Return mcif_value * mlanding_ratio
    End Function
    ''' <summary>
    ''' Overwrites the stored tax amounts of the one item matched by entry number and record number.
    ''' The landing GST argument goes into the gst_lc column that calculate_tax_totals later sums.
    ''' </summary>
    Sub write_tax_line(ByVal mid_taxes As Decimal, ByVal mrrd_taxes As Decimal, _
                        ByVal mexcise_taxes As Decimal, ByVal met_taxes As Decimal, _
                        ByVal mgst_taxes As Decimal, ByVal msocial_taxes As Decimal, _
                        ByVal madmin_taxes As Decimal, ByVal mlanding_gst As Decimal, ByVal mentry_no As Integer, _
                        ByVal mrecord_number As Integer)
        '****************************************************************
        'UPDATE  THE DATA_ENTRY LINE FOR THESE ITEMS WITH THE NEW TAX RATES
        '****************************************************************
        Dim mconn As MySql.Data.MySqlClient.MySqlConnection
        Dim mcomm As MySql.Data.MySqlClient.MySqlCommand
        Dim mquery As String = ""
        mquery = "update data_entry_items set id_taxes = @mid_taxes, rrd_taxes = @mrrd_taxes, excise_taxes = @mexcise_taxes, "
        mquery += " et_taxes = @met_taxes, gst_taxes = @mgst_taxes, gst_lc = @mlanding_gst, social_fee = @msocial_taxes,"
        mquery += " admin_fee = @madmin_taxes where entry_no = @mentry_no and record_number = @mrecord_number;"
        ' A new connection is opened for each call and is not shared with DataAccessLayer.
        mconn = New MySql.Data.MySqlClient.MySqlConnection(utilities.get_connection_string)
        mcomm = New MySql.Data.MySqlClient.MySqlCommand(mquery, mconn)
        mcomm.CommandType = CommandType.Text
        mcomm.Parameters.AddWithValue("@mid_taxes", mid_taxes)
        mcomm.Parameters.AddWithValue("@mrrd_taxes", mrrd_taxes)
        mcomm.Parameters.AddWithValue("@mexcise_taxes", mexcise_taxes)
        mcomm.Parameters.AddWithValue("@met_taxes", met_taxes)
        mcomm.Parameters.AddWithValue("@mgst_taxes", mgst_taxes)
        mcomm.Parameters.AddWithValue("@msocial_taxes", msocial_taxes)
        mcomm.Parameters.AddWithValue("@madmin_taxes", madmin_taxes)
        mcomm.Parameters.AddWithValue("@mlanding_gst", mlanding_gst)
        mcomm.Parameters.AddWithValue("@mentry_no", mentry_no)
        mcomm.Parameters.AddWithValue("@mrecord_number", mrecord_number)
        ' Opened before the Try, so a failed Open skips the Finally. Once open, the Finally closes
        ' the connection even if the update throws.
        mconn.Open()
        Try
            mcomm.ExecuteNonQuery()
        Finally
            mconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns one row of column sums for the entry, named import_duties, gst, environmental_fee,
    ''' rrd, excise, social_fee, admin_fee and gst_lc. It reflects only what write_tax_line has
    ''' already stored.
    ''' </summary>
    Function calculate_tax_totals(ByVal mentry_number As Integer) As DataTable
        '------------------------------------------------------------------
        'THIS FUNCTION CALCULATES THE TAX TOTALS FOR ALL LINES IN THE ENTRY
        '------------------------------------------------------------------

        Dim mdata As DataTable
        '-------Sum the taxes of all lines of the entry------------------------
        Dim query As String = "SELECT entry_no, sum(id_taxes) as import_duties, sum(gst_taxes) as gst, "
        query += " sum(et_taxes) as environmental_fee , sum(rrd_taxes) as rrd,  "
        query += " sum(excise_taxes) as excise, sum(social_fee) as social_fee, "
        query += " sum(admin_fee) as admin_fee, sum(gst_lc) as gst_lc "
        ' An aggregate without GROUP BY returns a single row. For an entry with no items, the sums
        ' come back as NULL rather than zero.
        query += " FROM data_entry_items where entry_no = @mentry_number"
        Dim param_fields() As String = {"@mentry_number"}
        Dim field_values() As String = {mentry_number}
        mdata = DataAccessLayer.generic_selecter(1, query, param_fields, field_values)

        Return mdata
    End Function
End Module
