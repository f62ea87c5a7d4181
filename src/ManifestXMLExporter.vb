''' <summary>
''' Exports one entry's manifest data to an XML file. A two-statement query reads the entry's header
''' and then its item lines, and the resulting dataset is handed to the XML writer with "waybills"
''' as the root name and one record name per statement.
''' </summary>
Module manifest_exporter

    ' The entry's bill-of-lading (waybill) data and the goods lines it covers, one XML element per column.
    Public Sub ManifestXMLExporter(ByVal mfilename As String, ByVal mentry_number As Long)
        ' Both SELECTs share the single @mentry_no parameter and run as one batch, so the header
        ' comes first and the lines, ordered by line number, second. The left joins with ifnull
        ' keep the header row when no vessel or shipper matches, giving empty names instead.
        Dim mquery As String = "select h.entry_no, h.manifest_reference, h.master_document, h.master_start_number, h.bol_type_code, h.bol_nature_code," &
            " h.bol_freight_code, h.vessel_code, ifnull(v.vessel_name, '') as vessel_name, h.voyage, h.departure_date, h.arrival_date, h.last_port," &
            " h.loading_port, h.discharge_place, h.customs_office, h.goods_location, ifnull(s.name, '') as shipper, h.Consignee_name, h.Consignee_street," &
            " h.Consignee_City, h.container_number, h.container_count, h.total_packages, h.total_weight, h.cargo_description, h.consignment_description" &
            " from view_data_entryheader h left join cat_vessels v on v.vessel_code = h.vessel_code left join cat_suppliers s on s.code = h.supplier_code" &
            " where h.entry_no = @mentry_no;" &
            " select line_number, description, quantity, package_code, packages, gross_weight, net_weight from data_entry_items" &
            " where entry_no = @mentry_no order by line_number"
        Dim mdataset As DataSet = DataAccessLayer.generic_dataset(CommandType.Text, mquery, {"@mentry_no"}, {mentry_number})
        ' The record names "waybill" and "goods" follow the order of the two SELECTs.
        AsycudaXmlExporter.write_records(mdataset, "waybills", {"waybill", "goods"}, mfilename)
    End Sub

End Module
