''' <summary>
''' Writes a DataSet's result sets to an XML file and reads such a file back as a new entry. On
''' export, write_records gives the DataSet and its tables the element names the callers pass, then
''' writes the file. On import, the header row is saved first through the wrappers, then the ratio
''' procedure runs, then each item with its tax line, then bodies and attachments. Every step uses
''' one entry number taken from the sequence procedure. The helper v turns a missing or NULL column
''' into Nothing, so a partial file can still be read.
''' </summary>
Module AsycudaXmlExporter

    ' One XML element per selected column, under a record element per row named after its result set.
    Sub write_records(ByVal mdataset As DataSet, ByVal mroot As String, ByVal mrecords() As String, ByVal mfilename As String)
        mdataset.DataSetName = mroot
        ' Only as many tables are renamed as there are both tables and names; for example 4 result
        ' sets with 5 names rename the first four and ignore "charge", while a fifth unnamed table
        ' would keep its default name.
        For i As Integer = 0 To Math.Min(mrecords.Length, mdataset.Tables.Count) - 1
            mdataset.Tables(i).TableName = mrecords(i)
            For Each mcolumn As DataColumn In mdataset.Tables(i).Columns
                ' Unspecified makes WriteXml write dates without a time-zone offset, so reading
                ' the file on a machine in another zone does not shift the value.
                If mcolumn.DataType Is GetType(DateTime) Then mcolumn.DateTimeMode = DataSetDateTime.Unspecified
            Next
        Next
        ' WriteXml with a file name writes data only, with no schema, and replaces an existing
        ' file; a DBNull column produces no element at all.
        mdataset.WriteXml(mfilename)
    End Sub

    ' sp_asycuda_selection of one part: header, body, summary lines with their taxes, attachments, charges.
    Public Sub AsycudaFile(ByVal mentry_number As Long, ByVal mentry_code As Integer, ByVal mdataset As DataSet, ByVal mfilename As String)
        ' Names are applied by position, so the result sets must come in this order: header first,
        ' charge last.
        write_records(mdataset, "entry", {"header", "body", "item", "attachment", "charge"}, mfilename)
    End Sub

    ' sp_generic_xml_selection to <purl><entry>.xml, read back by import_generic_xml.
    Public Sub Generic_XML_Exporter(ByVal mentry_number As Long, ByVal mdataset As DataSet, ByVal musername As String, ByVal purl As String)
        ' The name is plain concatenation, so purl must end in a separator; "C:\out\" and 1042
        ' give "C:\out\1042.xml". Item comes before body here, which is harmless because the
        ' import looks tables up by name.
        write_records(mdataset, "entry", {"header", "item", "body", "attachment"}, purl & mentry_number & ".xml")
    End Sub

    ' A column the file left out (a NULL) comes back as Nothing: "" / 0 / the empty date for the wrappers' arguments.
    Private Function v(ByVal mrow As DataRow, ByVal mcolumn As String) As Object
        ' Contains is checked first because indexing an absent column throws; OrElse stops before
        ' that happens.
        If Not mrow.Table.Columns.Contains(mcolumn) OrElse IsDBNull(mrow(mcolumn)) Then Return Nothing
        Return mrow(mcolumn)
    End Function

    ' Saves the file's header, lines, bodies and attachments as a new entry (status OPEN); returns its number.
    Public Function import_generic_xml(ByVal mfilename As String) As Integer
        ' With no schema in the file, ReadXml infers the tables and columns from the elements
        ' present and reads every value as text, so conversions are left to the wrappers' typed
        ' parameters.
        Dim mdataset As New DataSet
        mdataset.ReadXml(mfilename)
        ' A header table with at least one row is required; only its first row is used, and
        ' further header rows are ignored.
        Dim h As DataRow = mdataset.Tables("header").Rows(0)
        ' The new number comes from the sequence procedure before anything is saved. Any entry
        ' number inside the file is not reused.
        Dim mentry As Integer = DataAccessLayer.generic_selecter(4, "sp_sequence_entrynumber", New String() {}, New String() {}).Rows(0).Item(0)
        ' The current user fills every creator and modifier argument below.
        Dim muser As String = main.musername

        ' Arguments are positional and must keep the wrapper's parameter order. The entry is
        ' created with the fixed status "OPEN" and the current time.
        utilities.sp_data_entryheader("ADDITION", mentry, v(h, "transaction_type"), v(h, "country_origin"), v(h, "importer_code"), v(h, "supplier_code"),
            v(h, "default_currency"), v(h, "declaration_type"), v(h, "last_port"), v(h, "delivery_term"), v(h, "bank_branch"), v(h, "payment_term"),
            v(h, "goods_location"), v(h, "customs_office"), v(h, "declarant_code"), v(h, "loading_port"), v(h, "discharge_place"), v(h, "manifest_reference"),
            v(h, "invoice_number"), v(h, "reference_number"), v(h, "arrival_date"), v(h, "invoice_date"), v(h, "document_date"), v(h, "inventory_mode"),
            muser, Date.Now, muser, v(h, "vessel_code"), "OPEN", v(h, "fob_xch_rate"), v(h, "agreement_code"), v(h, "grouping_mode"),
            v(h, "document_type_code"), v(h, "document_number"), v(h, "container_number"), v(h, "due_date"), v(h, "cargo_description"),
            v(h, "representative"), v(h, "destination"), v(h, "financial_id"), muser, v(h, "loss_rate"), v(h, "comments"), v(h, "lan_xch_currency"),
            v(h, "lan_xch_rate"), v(h, "consignment_description"), v(h, "actual_dropoff"), v(h, "master_document"), v(h, "departure_date"),
            v(h, "bol_nature_code"), v(h, "bol_type_code"), v(h, "bol_freight_code"), v(h, "voyage"), v(h, "master_start_number"),
            v(h, "total_weight"), v(h, "total_packages"), v(h, "container_count"))
        ' The header's charges, their currencies and rates, and its ratios, as Calculate Ratio / Taxes saves them.
        Dim mcharges() As String = Split("freight frt_xch_currency frt_xch_rate insurance ins_xch_currency ins_xch_rate drayage dra_xch_currency dra_xch_rate other_charges " &
            "oth_xch_currency oth_xch_rate landing_charge lan_xch_currency lan_xch_rate total_fob freight_ratio bz_ratio default_currency insurance_ratio drayage_ratio other_ratio fob_xch_rate")
        ' The 25 parameter names pair with the values by position: "ENTRY", then the 23 header
        ' columns in mcharges order, then the new entry number. Both lists must change together.
        DataAccessLayer.generic_selecter(4, "sp_calculate_ratio", Split("moperation mfreight mfrt_xch_currency mfrt_xch_rate minsurance minsurance_xch_currency minsurance_xch_rate mdrayage " &
            "mdrayage_xch_currency mdrayage_xch_rate mother_charges mother_xch_currency mother_xch_rate mlanding_charges mlanding_xch_currency mlanding_xch_rate mtotal_fob " &
            "mfreight_ratio mbz_ratio mdefault_currency minsurance_ratio mdrayage_ratio mother_ratio mdefault_currency_xch_rate mentry_no"),
            {"ENTRY"}.Concat(mcharges.Select(Function(c) CStr(v(h, c)))).Concat({CStr(mentry)}).ToArray())

        ' Each child table is optional, so a file without items, bodies or attachments still
        ' yields a saved header.
        If mdataset.Tables.Contains("item") Then
            ' Each item is saved and its tax line written before the next row. The tax line is
            ' attached to the highest record_number for the entry, which is the row just added, so
            ' this order must hold. Rows with no id_taxes get no tax line.
            For Each r As DataRow In mdataset.Tables("item").Rows
                ' Besides the row's own columns, only the new entry number, the user and the
                ' header's transaction_type are shared by every line.
                utilities.update_entry_items("ADDITION", v(h, "transaction_type"), v(r, "stock_no"), v(r, "tariff_no"), v(r, "quantity"), v(r, "description"),
                    v(r, "gross_weight"), v(r, "net_weight"), v(r, "package_code"), v(r, "invoice_amount"), v(r, "additional_charge"), v(r, "discount"),
                    v(r, "currency_code"), v(r, "exchange_rate"), v(r, "regime_code"), v(r, "cpc_code"), v(r, "procedure_code"), v(r, "suppl_weight"),
                    v(r, "suppl_desc"), v(r, "entry_code"), v(r, "entry_group"), v(r, "country_code"), v(r, "rpt_unit"), v(r, "preceeding_code"),
                    v(r, "invoice_number"), v(r, "invoice_page"), v(r, "purchase_order"), v(r, "license_number"), v(r, "id_rate"), v(r, "gst_rate"),
                    v(r, "et_rate"), v(r, "rrd_rate"), v(r, "natl_status"), v(r, "rrd_unit"), v(r, "rrd_mode"), v(r, "suppl_weight_unit"), v(r, "packing_list"),
                    v(r, "id_rate_exemption"), v(r, "gst_rate_exemption"), v(r, "et_rate_exemption"), v(r, "rrd_rate_exemption"), v(r, "calculation_mode"),
                    v(r, "suppl_qty"), v(r, "vin_number"), v(r, "vehicle_year"), v(r, "vehicle_make"), v(r, "vehicle_color"), v(r, "vehicle_mileage"),
                    v(r, "vehicle_gvw"), v(r, "vehicle_enginecapacity"), v(r, "vehicle_class"), v(r, "vehicle_passengers"), v(r, "vehicle_license"),
                    v(r, "bill_of_sale"), v(r, "vehicle_price"), v(r, "vehicle_type"), v(r, "engine_size"), v(r, "bond"), mentry, 0, v(r, "packages"),
                    v(r, "stock_quantity"), v(r, "invoice_date"), "", muser, v(r, "supplier_code"), v(r, "bonding_number"), v(r, "excise_rate_exemption"),
                    v(r, "exciserate_id"), v(r, "rrdrate_id"), v(r, "cif_value"), v(r, "id_taxes"), v(r, "gst_taxes"), v(r, "rrd_taxes"), v(r, "et_taxes"),
                    v(r, "freight"), v(r, "local_cost"), v(r, "local_cost"), v(r, "line_number"), "", v(r, "excise_mode"), v(r, "excise_divisor"),
                    v(r, "excise_rate"), v(r, "supplier_fob"), v(r, "consolidator_id"), v(r, "upc_code"), v(r, "social_fee_code"), v(r, "admin_fee_code"))
                ' The line's taxes as the file gives them (the item procedure keeps none of them).
                If v(r, "id_taxes") IsNot Nothing Then utilities.write_tax_line(v(r, "id_taxes"), v(r, "rrd_taxes"), v(r, "excise_taxes"), v(r, "et_taxes"), v(r, "gst_taxes"),
                    v(r, "social_fee"), v(r, "admin_fee"), v(r, "gst_lc"), mentry, DataAccessLayer.generic_selecter(1, "select max(record_number) from data_entry_items where entry_no = @e", {"@e"}, {mentry}).Rows(0)(0))
            Next
        End If

        If mdataset.Tables.Contains("body") Then
            ' One maintain_entry_header call runs per body row, all under the same new entry
            ' number.
            For Each b As DataRow In mdataset.Tables("body").Rows
                DataAccessLayer.maintain_entry_header("ADDITION", v(b, "supplier_code"), v(b, "supplier"), v(b, "supplier_address"), v(b, "supplier_city"),
                    v(b, "consignee"), v(b, "consignee_address"), v(b, "consignee_city"), v(b, "payment_code"), v(b, "marks_numbers1"), v(b, "marks_numbers2"),
                    mentry, v(b, "regime_code"), v(b, "page_count"), v(b, "items_count"), v(b, "top_message"), v(b, "comments"), v(b, "entry_code"),
                    v(b, "package_count"), v(b, "customs_office"), v(b, "currency_code"), v(b, "exchange_rate"), v(b, "document_type"), v(b, "document_number"),
                    v(b, "country_code"), v(b, "container_number"), v(b, "transport_vessel"), v(b, "declarant_code"), v(b, "manifest_reference"),
                    v(b, "arrival_date"), v(b, "due_date"), v(b, "assessment_no"), v(b, "assessment_date"), v(b, "date_paid"), v(b, "date_delivered"),
                    v(b, "assessment_status"), v(b, "entry_status"))
            Next
        End If

        If mdataset.Tables.Contains("attachment") Then
            For Each a As DataRow In mdataset.Tables("attachment").Rows
                ' The document date is passed as text through convert_date_to_string, and mrowid 0
                ' goes with the ADDITION operation.
                DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_data_entry_attachments", {"moperation", "mentry_no", "mentry_code", "mcode", "mreference", "mdocument_date", "mattach_all", "mrowid", "musername"},
                    {"ADDITION", mentry, v(a, "entry_code"), v(a, "code"), v(a, "reference"), utilities.convert_date_to_string(v(a, "document_date")), v(a, "attach_all"), 0, muser})
            Next
        End If
        ' The caller gets the new sequence number, not the one the file was exported under.
        Return mentry
    End Function

End Module
