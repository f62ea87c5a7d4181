' Computes each item's customs taxes for an entry and records them, writes one exemption row per
' exempted tax, builds a grouped summary of an entry's items, and runs small fee-catalog,
' default-fee-code and invoice-attachment queries. All database work goes through generic_dataset
' or generic_selecter, which take a parameter-name array and a string-value array paired by
' position. calculate_entry_taxes reads the entry's items through a stored procedure, gets each
' item's figures from calculate_customs_duties, then passes them to write_tax_line and, for each
' tax that has exemptions, to write_exemption_line. select_entry_summary inserts one
' data_entry_summary row per item group through build_entry_summary before reading the summary
' back through select_summary.
Imports System.Data.SqlClient
Imports System.Data
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraPrinting


Partial Module utilities

    ''' <summary>
    ''' Works item by item: each row of result table 0 is priced and written on its own, with no
    ''' totals kept across items apart from the landing GST share taken from result table 1.
    ''' </summary>
    Sub calculate_entry_taxes(ByVal mentrynumber As Integer)
        Dim mimport_duty_due As Decimal
        Dim mgross_sales_tax_due As Decimal
        Dim mrevenue_replacement_due, menvironmental_tax_due, mexcise_duties_due As Decimal
        Dim mempty_entries As String = ""
        Dim mgst_due_on_landing As Decimal
        ' mgrand_total_taxes is declared outside this routine and is shared module state; it is
        ' reset to zero at the start of each entry's calculation.
        mgrand_total_taxes = 0.0
        mimport_duty_due = 0
        mrevenue_replacement_due = 0
        mexcise_duties_due = 0
        mgross_sales_tax_due = 0
        menvironmental_tax_due = 0.0

        Dim mdatarow As DataRow

        ' Each item's results are written to slot 0 and read back through k, which is set to 0 on
        ' every pass.
        Dim marray(1) As duties_array

        Dim minvoice_number As String = ""

        ' Stored-procedure parameter names are given without the leading '@' used by the text
        ' queries in this module; mvalue_array receives the Integer entry number converted to a
        ' String.
        Dim mstring_array(0) As String
        mstring_array(0) = "mentry_no"
        Dim mvalue_array(0) As String
        mvalue_array(0) = mentrynumber

        ' The procedure must return at least two tables: table 0 with one row per item, and table
        ' 1 whose first row carries total_cif and landing_gst.
        Dim mdatasetx = generic_dataset(CommandType.StoredProcedure, "sp_entry_items_selection", mstring_array, mvalue_array)
        minvoice_number = ""
        Dim mgst_paid_percentage As Decimal = 0

        Dim madmin_fee_total, msocial_fee_total As Decimal

        ' Rows(0) is read without a check, so an empty table 1 raises an error before any item is
        ' processed.
        With mdatasetx.Tables(1).Rows(0)
            ' The guard prevents division by zero; when total_cif is zero or negative the share
            ' stays 0. Example: landing_gst 150 and total_cif 1000 give a share of 0.15.
            If .Item("total_cif") > 0 Then
                mgst_paid_percentage = .Item("landing_gst") / .Item("total_cif")

            End If
        End With

        For Each mdatarow In mdatasetx.Tables(0).Rows
            marray(0) = calculate_customs_duties(mdatarow)
            Dim k As Integer = 0
            ' Math.Round on Decimal with two places uses banker's rounding by default, so 2.345
            ' becomes 2.34 and 2.355 becomes 2.36.
            mimport_duty_due = Math.Round(marray(k).mimport_duty_due, 2)
            menvironmental_tax_due = Math.Round(marray(k).menvironmental_tax_due, 2)
            mexcise_duties_due = Math.Round(marray(k).mexcise_duties_due, 2)
            mrevenue_replacement_due = Math.Round(marray(k).mrevenue_replacement_due, 2)
            mgross_sales_tax_due = Math.Round(marray(k).mgross_sales_tax_due, 2)
            msocial_fee_total = Math.Round(marray(k).msocial_fee, 2)
            madmin_fee_total = Math.Round(marray(k).madmin_fee, 2)
            ' The item's own cif_value and the entry-wide landing GST share go to
            ' calculate_gst_landing, so every item uses the same share.
            mgst_due_on_landing = calculate_gst_landing(mdatarow("cif_value"), mgst_paid_percentage)

            ' One tax line per item, keyed by the item's record_number, is written whether or not
            ' any exemption applies.
            write_tax_line(mimport_duty_due, mrevenue_replacement_due, mexcise_duties_due, menvironmental_tax_due, mgross_sales_tax_due, msocial_fee_total, madmin_fee_total, mgst_due_on_landing, mentrynumber, mdatarow("record_number"))

            ' Tax codes passed to write_exemption_line are 0 for import duty, 1 environmental tax,
            ' 2 excise, 3 gross sales tax and 4 revenue replacement. The rounded amount due goes
            ' to taxes and the rounded pre-exemption figure goes to original_taxes;
            ' calculation_unit is always passed as 0.
            If marray(k).mimport_duty_exemptions > 0 Then
                write_exemption_line(mentrynumber, mdatarow("line_number"), 0, mdatarow("id_rate"),
                mdatarow("id_rate_exemption"), mdatarow("calculation_mode"), 0, mimport_duty_due, Math.Round(marray(k).mimport_duty, 2), mdatarow("entry_code"))

            End If
            If marray(k).menvironmental_tax_exemptions > 0 Then
                write_exemption_line(mentrynumber, mdatarow("line_number"), 1, mdatarow("et_rate"),
                mdatarow("et_rate_exemption"), mdatarow("calculation_mode"), 0, menvironmental_tax_due, Math.Round(marray(k).menvironmental_tax, 2), mdatarow("entry_code"))

            End If
            If marray(k).mexcise_duties_exemptions > 0 Then
                write_exemption_line(mentrynumber, mdatarow("line_number"), 2, mdatarow("excise_rate"),
                mdatarow("excise_rate_exemption"), mdatarow("calculation_mode"), 0, mexcise_duties_due, Math.Round(marray(k).mexcise_duties, 2), mdatarow("entry_code"))

            End If
            If marray(k).mgross_sales_tax_exemptions > 0 Then
                write_exemption_line(mentrynumber, mdatarow("line_number"), 3, mdatarow("gst_rate"),
                mdatarow("gst_rate_exemption"), mdatarow("calculation_mode"), 0, mgross_sales_tax_due, Math.Round(marray(k).mgross_sales_tax, 2), mdatarow("entry_code"))

            End If
            If marray(k).mrevenue_replacement_exemptions > 0 Then
                write_exemption_line(mentrynumber, mdatarow("line_number"), 4, mdatarow("rrd_rate"),
                mdatarow("rrd_rate_exemption"), mdatarow("calculation_mode"), 0, mrevenue_replacement_due, Math.Round(marray(k).mrevenue_replacement_duties, 2), mdatarow("entry_code"))

            End If

        Next


    End Sub
    ''' <summary>
    ''' mtax_code is a String, so the integer codes from calculate_entry_taxes arrive as "0" to "4".
    ''' </summary>
    Sub write_exemption_line(ByVal mentry_number As Integer, ByVal mline_no As Integer, ByVal mtax_code As String, ByVal mtax_percentage As Decimal,
                             ByVal mexemption_rate As Decimal, ByVal mcalculation_mode As String, ByVal mcalculation_unit As String,
                             ByVal mtaxes As Decimal, ByVal moriginal_taxes As Decimal, ByVal mentry_code As Integer)
        Dim msql As String = ""

        Dim mparameters() As String
        msql = "insert into data_entry_duties (entry_no, line_number, tax_code, tax_percentage, exemption_rate,"
        msql += " calculation_mode, calculation_unit, taxes, original_taxes, entry_code)"
        msql += " values (@mentry_no, @mline_no, @mtax_code, @mtax_percentage, @mexemption_rate, "
        msql += " @mcalculation_mode, @mcalculation_unit, @mtaxes, @moriginal_taxes, @mentry_code);"
        ' Names and values are matched by position only, so these two arrays must keep the same
        ' order as each other; the column-to-parameter mapping in the SQL text above is by name.
        mparameters = {"@mentry_no", "@mline_no", "@mtax_code", "@mtax_percentage", "@mexemption_rate",
          "@mcalculation_mode", "@mcalculation_unit", "@mtaxes", "@moriginal_taxes", "@mentry_code"}
        Dim mvalues() As String = {mentry_number, mline_no, mtax_code, mtax_percentage,
          mexemption_rate, mcalculation_mode, mcalculation_unit, mtaxes, moriginal_taxes, mentry_code}
        ' The returned dataset is not used; the call is made only for its insert.
        Dim mres = generic_dataset(CommandType.Text, msql, mparameters, mvalues)

    End Sub

    ''' <summary>
    ''' Collapses an entry's items into one row per distinct combination of codes, rates and
    ''' exemptions, summing the quantity, weight, value and tax columns, then stores those rows and
    ''' returns the stored summary.
    ''' </summary>
    Function select_entry_summary(ByVal mentry_number As Integer) As DataSet

        Dim msql As String = ""
        Dim mtable As DataTable

        msql = " SELECT entry_no, entry_code,  country_code, tariff_no, entry_group as invoice_group, currency_code, exchange_rate,"
        msql += " regime_code, cpc_code, procedure_code, ec_code, package_code,preceeding_code,"
        msql += " rpt_unit, license_number, id_rate, gst_rate, et_rate, rrd_rate, rrd_mode,"
        msql += " suppl_desc,suppl_weight_unit ,sum(quantity) as quantity, sum(packages) as packages,"
        msql += " sum(gross_weight) as gross_weight,  sum(net_weight) as net_weight, sum(invoice_amount) as invoice_amount,"
        msql += " sum(additional_charge) as additional_charge, sum(discount) as discount, sum(insurance) as insurance,"
        msql += " sum(suppl_weight) as suppl_weight, sum(suppl_qty) as suppl_qty, sum(packing_list) as packing_list,"
        msql += " sum(id_taxes) as id_taxes, sum(gst_taxes) as gst_taxes,"
        msql += " sum(et_taxes) as et_taxes, sum(rrd_taxes) as rrd_taxes, sum(cif_value) as cif_value,"
        ' group_concat joins the distinct trimmed descriptions of the group, and substring keeps
        ' only the first 300 characters of the joined text.
        msql += " sum(freight) as freight, substring(group_concat(distinct(trim(description))),1,300) as description, natl_status as agreement_code, sum(excise_taxes) as excise_taxes, "
        msql += " rrdrate_id, exciserate_id, vin_number, id_rate_exemption, excise_rate, excise_rate_exemption, excise_mode,"
        msql += " excise_divisor, rrd_rate_exemption, rrd_unit, consolidator_id, et_rate_exemption, gst_rate_exemption, sum(social_fee) as social_fee, sum(admin_fee) as admin_fee "
        msql += " FROM data_entry_items  where  entry_no = @mentry_number"
        ' alternate_group is grouped on but not selected, so items that differ only in
        ' alternate_group produce separate summary rows that look identical apart from their sums.
        msql += " GROUP BY entry_no, entry_code, country_code, alternate_group, natl_status, tariff_no, entry_group, currency_code, exchange_rate, regime_code,"
        msql += " cpc_code, procedure_code, ec_code, package_code,preceeding_code,"
        msql += " rpt_unit, license_number, id_rate, gst_rate, et_rate, rrd_rate, rrd_mode, suppl_desc, "
        msql += " suppl_weight_unit , rrdrate_id, exciserate_id, vin_number, "
        msql += " id_rate_exemption, excise_rate, excise_rate_exemption, excise_mode, excise_divisor, "
        msql += "   rrd_rate_exemption, rrd_unit, consolidator_id, et_rate_exemption, gst_rate_exemption"
        msql += " order by entry_code, entry_group;"
        Dim mparameters() As String = {"@mentry_number"}
        Dim mvalue() As String = {mentry_number}

        mtable = generic_selecter(1, msql, mparameters, mvalue)
        ' Each grouped row is inserted before select_summary runs, so the returned dataset
        ' includes whatever data_entry_summary already held for this entry as well as the new
        ' rows.
        For Each mdatarow As DataRow In mtable.Rows
            build_entry_summary(mdatarow)
        Next
        Dim mdataset = select_summary(mentry_number)
        Return mdataset

    End Function
    ''' <summary>
    ''' The column list, the parameter list and the item list below must name the same fields in the
    ''' same order, because values are paired with parameter names by position.
    ''' </summary>
    Sub build_entry_summary(ByVal mdata_row As DataRow)
        Dim msql As String = ""
        Dim mparameters() As String
        Dim mvalues() As String
        With mdata_row


            msql = "insert into data_entry_summary(entry_no, entry_code, country_code, tariff_no, invoice_group, currency_code, exchange_rate, regime_code,"
            msql += " cpc_code, procedure_code, ec_code, package_code,preceeding_code, rpt_unit, license_number, id_rate, gst_rate, et_rate, rrd_rate,"
            msql += " rrd_mode, suppl_desc, suppl_weight_unit, quantity, packages, gross_weight, net_weight, invoice_amount, additional_charge,"
            msql += " discount, insurance, suppl_weight, suppl_qty, packing_list, id_taxes,"
            msql += " gst_taxes, et_taxes, rrd_taxes, cif_value, freight, description, agreement_code, excise_taxes, rrdrate_id, exciserate_id, vin_number,"
            msql += " id_rate_exemption, excise_rate, excise_rate_exemption, excise_mode, excise_divisor, rrd_rate_exemption, rrd_unit, consolidator_id,"
            msql += " et_rate_exemption, gst_rate_exemption, social_fee, admin_fee) values "
            msql += " (@mentry_no, @mentry_code, @mcountry_code, @mtariff_no, @minvoice_group, @mcurrency_code, @mexchange_rate, @mregime_code,"
            msql += " @mcpc_code, @mprocedure_code, @mec_code, @mpackage_code,@mpreceeding_code, @mrpt_unit, @mlicense_number, @mid_rate, @mgst_rate, @met_rate, @mrrd_rate,"
            msql += " @mrrd_mode, @msuppl_desc, @msuppl_weight_unit, @mquantity, @mpackages, @mgross_weight, @mnet_weight, @minvoice_amount, @madditional_charge,"
            msql += " @mdiscount, @minsurance, @msuppl_weight, @msuppl_qty, @mpacking_list, @mid_taxes,"
            msql += " @mgst_taxes, @met_taxes, @mrrd_taxes, @mcif_value, @mfreight, @mdescription, @magreement_code, @mexcise_taxes, @mrrdrate_id, @mexciserate_id, @mvin_number,"
            msql += " @mid_rate_exemption, @mexcise_rate, @mexcise_rate_exemption, @mexcise_mode, @mexcise_divisor, @mrrd_rate_exemption, @mrrd_unit, @mconsolidator_id,"
            msql += " @met_rate_exemption, @mgst_rate_exemption, @msocial_fee, @madmin_fee)"
            mparameters = {"@mentry_no", "@mentry_code", "@mcountry_code", "@mtariff_no", "@minvoice_group", "@mcurrency_code", "@mexchange_rate", "@mregime_code",
            "@mcpc_code", "@mprocedure_code", "@mec_code", "@mpackage_code", "@mpreceeding_code", "@mrpt_unit", "@mlicense_number", "@mid_rate", "@mgst_rate", "@met_rate", "@mrrd_rate",
            "@mrrd_mode", "@msuppl_desc", "@msuppl_weight_unit", "@mquantity", "@mpackages", "@mgross_weight", "@mnet_weight", "@minvoice_amount", "@madditional_charge",
            "@mdiscount", "@minsurance", "@msuppl_weight", "@msuppl_qty", "@mpacking_list", "@mid_taxes",
            "@mgst_taxes", "@met_taxes", "@mrrd_taxes", "@mcif_value", "@mfreight", "@mdescription", "@magreement_code", "@mexcise_taxes", "@mrrdrate_id", "@mexciserate_id", "@mvin_number",
            "@mid_rate_exemption", "@mexcise_rate", "@mexcise_rate_exemption", "@mexcise_mode", "@mexcise_divisor", "@mrrd_rate_exemption", "@mrrd_unit", "@mconsolidator_id",
            "@met_rate_exemption", "@mgst_rate_exemption", "@msocial_fee", "@madmin_fee"}

            ' Appending "" to vin_number turns a database null into an empty string, so it is
            ' stored as empty text rather than null, unlike the other columns.
            Dim mitems() As Object = {.Item("entry_no"), .Item("entry_code"), .Item("country_code"), .Item("tariff_no"), .Item("invoice_group"), .Item("currency_code"),
                       .Item("exchange_rate"), .Item("regime_code"), .Item("cpc_code"), .Item("procedure_code"), .Item("ec_code"), .Item("package_code"), .Item("preceeding_code"),
                       .Item("rpt_unit"), .Item("license_number"), .Item("id_rate"), .Item("gst_rate"), .Item("et_rate"), .Item("rrd_rate"),
            .Item("rrd_mode"), .Item("suppl_desc"), .Item("suppl_weight_unit"), .Item("quantity"), .Item("packages"), .Item("gross_weight"),
            .Item("net_weight"), .Item("invoice_amount"), .Item("additional_charge"), .Item("discount"), .Item("insurance"), .Item("suppl_weight"),
            .Item("suppl_qty"), .Item("packing_list"), .Item("id_taxes"), .Item("gst_taxes"), .Item("et_taxes"), .Item("rrd_taxes"),
            .Item("cif_value"), .Item("freight"), .Item("description"), .Item("agreement_code"), .Item("excise_taxes"), .Item("rrdrate_id"), .Item("exciserate_id"), .Item("vin_number") & "",
            .Item("id_rate_exemption"), .Item("excise_rate"), .Item("excise_rate_exemption"), .Item("excise_mode"), .Item("excise_divisor"), .Item("rrd_rate_exemption"), .Item("rrd_unit"), .Item("consolidator_id"),
            .Item("et_rate_exemption"), .Item("gst_rate_exemption"), .Item("social_fee"), .Item("admin_fee")}
            ' Each database null becomes Nothing and every other value becomes its string form,
            ' since the data layer accepts string values only.
            mvalues = Array.ConvertAll(Of Object, String)(mitems, Function(x) If(IsDBNull(x), Nothing, CStr(x)))

            ' The insert result is discarded.
            Dim mres = generic_dataset(CommandType.Text, msql, mparameters, mvalues)
        End With

    End Sub
    ''' <summary>
    ''' Returns two tables: table 0 holds the entry's summary rows ordered by entry_code and
    ''' invoice_group, and table 1 holds vehicle details for the entry's items that have a
    ''' vin_number.
    ''' </summary>
    Function select_summary(ByVal mentry_number As Integer) As DataSet
        Dim msql As String = ""
        Dim mparameters() As String = {"@mentry_number"}
        Dim mvalues() As String = {mentry_number}
        msql = " select * from data_entry_summary where entry_no = @mentry_number order by entry_code, invoice_group;"
        msql += " select vin_number, vehicle_year, vehicle_make, vehicle_color, vehicle_mileage,"
        msql += " vehicle_gvw, vehicle_enginecapacity, vehicle_class, vehicle_passengers, vehicle_license,"
        msql += " bill_of_sale, vehicle_price, vehicle_type, engine_size from data_entry_items where entry_no = @mentry_number "
        msql += " and vin_number is not null;"
        Dim mdataset As DataSet
        mdataset = generic_dataset(CommandType.Text, msql, mparameters, mvalues)
        Return mdataset

    End Function
    ''' <summary>
    ''' Passes every argument to the stored procedure as a string; mrate and mcoefficient are
    ''' converted from Decimal, and the procedure's behavior depends on moperation.
    ''' </summary>
    Function sp_cat_fees_additional(ByVal moperation As String, ByVal mfee_code As String, ByVal mrate As Decimal, ByVal munit As String,
                                    ByVal mcif As String, ByVal mdescription As String, ByVal mcoefficient As Decimal, ByVal mextension_mode As String,
                                    ByVal musername As String) As DataSet

        Dim mstringkeys() As String = {"moperation", "mfee_code", "mrate", "munit", "mcif",
                                       "mdescription", "mcoefficient", "mextension_mode", "musername"}
        Dim mstringvalues() As String = {moperation, mfee_code, mrate, munit, mcif, mdescription, mcoefficient, mextension_mode, musername}
        Dim mdataset As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_cat_fees_additional", mstringkeys, mstringvalues)
        Return mdataset
    End Function
    ''' <summary>
    ''' This variant sends no user name, takes mcoefficient as a String and has no declared return
    ''' type, so it returns the dataset typed as Object.
    ''' </summary>
    Function sp_cat_fees_admin(ByVal moperation As String, ByVal mfee_code As String, ByVal mrate As Decimal, ByVal munit As String,
                               ByVal mcif As String, ByVal mdescription As String, ByVal mcoefficient As String, ByVal mextension_mode As String)

        Dim mstringkeys() As String = {"moperation", "mfee_code", "mrate", "munit", "mcif",
                                       "mdescription", "mcoefficient", "mextension_mode"}
        Dim mstringvalues() As String = {moperation, mfee_code, mrate, munit, mcif,
                                         mdescription, mcoefficient, mextension_mode}
        Dim mdataset As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_cat_fees_admin", mstringkeys, mstringvalues)
        Return mdataset
    End Function
    ''' <summary>
    ''' Starts from the global default gdefault_social_fee_code and scans every row without
    ''' stopping, so when several rows match regime and code the last one wins; with no match or an
    ''' empty table the global default is returned.
    ''' </summary>
    Function get_default_social_fee_code(ByVal mregime As String, ByVal mcpc As String, ByVal mtable As DataTable) As String
        Dim mreturn_value As String
        mreturn_value = gdefault_social_fee_code
        For Each mdatarow As DataRow In mtable.Rows
            If (mdatarow("regime") = mregime And mdatarow("code") = mcpc) Then
                mreturn_value = mdatarow("default_social_fee_code")


            End If
        Next
        Return mreturn_value
    End Function
    ''' <summary>
    ''' Same lookup as get_default_social_fee_code, falling back to gdefault_admin_fee_code and
    ''' taking default_admin_fee_code from the last matching row.
    ''' </summary>
    Function get_default_admin_fee_code(ByVal mregime As String, ByVal mcpc As String, ByVal mtable As DataTable) As String
        Dim mreturn_value As String
        mreturn_value = gdefault_admin_fee_code
        For Each mdatarow As DataRow In mtable.Rows
            If (mdatarow("regime") = mregime And mdatarow("code") = mcpc) Then
                mreturn_value = mdatarow("default_admin_fee_code")


            End If
        Next
        Return mreturn_value
    End Function
    ''' <summary>
    ''' mcurrent_mode picks one of three statements: BUILD_LIST lists each invoice number and entry
    ''' code of the entry with the header's invoice date, CHECK_INVOICE returns record_count for
    ''' attachments matching document code, entry code and reference, and INSERT_INVOICE adds an
    ''' attachment row.
    ''' </summary>
    Function manage_invoice_listing(ByVal mentry_number As Integer, ByVal mentry_code As String, ByVal minvoice_number As String,
                                    ByVal mcurrent_mode As String, ByVal mdocument_type As String, ByVal mdocument_date As Date) As DataSet
        Dim msql As String = ""
        If mcurrent_mode = "BUILD_LIST" Then
            msql = " SELECT  i.invoice_number, i.entry_code, h.invoice_date from data_entry_items i, data_entryheader h"
            msql += " where i.entry_no = @mentry_number  and i.entry_no = h.entry_no group by i.invoice_number,"
            msql += " i.entry_code, h.invoice_date"

        End If
        If mcurrent_mode = "CHECK_INVOICE" Then
            msql = "SELECT count(entry_no) as record_count FROM  data_entry_attachments where entry_no = @mentry_number and "
            msql += " code = @mdocument_code and entry_code = @mentry_code and reference = @minvoice_number"


        End If
        If mcurrent_mode = "INSERT_INVOICE" Then
            msql = "insert into data_entry_attachments (entry_no, entry_code, code, reference, document_date, attach_all) values"
            ' New attachment rows are created with attach_all set to 'N'.
            msql += " (@mentry_number, @mentry_code, @mdocument_code, @minvoice_number, @mdocument_date, 'N')"
        End If
        ' The same five parameters are supplied in every mode, including those a given statement
        ' does not reference.
        Dim mparameters() As String = {"@mentry_number", "@mentry_code", "@mdocument_code", "@minvoice_number", "@mdocument_date"}

        ' The document date is converted to text with convert_date_to_string because the value
        ' array holds strings only.
        Dim mvalues() As String = {mentry_number, mentry_code, mdocument_type, minvoice_number, convert_date_to_string(mdocument_date)}

        Dim mdataset = generic_dataset(CommandType.Text, msql, mparameters, mvalues)
        Return mdataset
    End Function

End Module
