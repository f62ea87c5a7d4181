Imports Entries
''' <summary>
''' Runs entries through the export and import paths and compares the resulting database rows.
''' </summary>
Public Class XmlExportTests
    ' Every column of the selection but the row ids and the creation time, one line per row.
    Private Shared Function entry_text(ByVal mentry As Integer) As String
        ' These columns take new values for a copied entry, so leaving them out lets an original
        ' and its copy compare equal.
        Dim mskip() As String = {"entry_no", "record_number", "attachment_id", "date_created"}
        ' Writes one line per row across all tables in order, as "table: col=value, …". A row with
        ' a=1 and b=x in table T becomes "T: a=1, b=x". Row order therefore matters in the
        ' comparison.
        Return String.Join(vbLf, utilities.sp_generic_xml_selection(mentry).Tables.Cast(Of DataTable).SelectMany(
            Function(t) t.Rows.Cast(Of DataRow).Select(Function(r) t.TableName & ": " & String.Join(", ",
                t.Columns.Cast(Of DataColumn).Where(Function(c) Not mskip.Contains(c.ColumnName)).Select(Function(c) c.ColumnName & "=" & r(c).ToString)))))
    End Function

    ' Utilities ▾ Alreno Entry Sharing, then Create Entry ▾ Alreno XML: the file read back gives the same entry (lines and their taxes) under a new number.
    <Fact>
    Public Sub Generic_xml_read_back_gives_the_same_entry()
        ' The exporter receives this user name below, and the seeded rows use the same value.
        main.musername = "XMLTEST"
        ' The next entry number is the first cell of the sequence procedure's first row.
        Dim mentry As Integer = DataAccessLayer.generic_selecter(4, "sp_sequence_entrynumber", {}, {}).Rows(0).Item(0)
        ' Seeds one header, two lines in different groups (1 and 2), and one attachment, all under
        ' @e.
        DataAccessLayer.generic_dataset(CommandType.Text, "insert into data_entryheader (entry_no, transaction_type, importer_code, supplier_code, default_currency," &
            " frt_xch_currency, ins_xch_currency, dra_xch_currency, oth_xch_currency, invoice_number, arrival_date, invoice_date, document_date, due_date," &
            " actual_dropoff, departure_date, fob_xch_rate, voyage, total_weight, created_by, used_by, line_count, total_fob, freight, frt_xch_rate)" &
            " values (@e, 'ORIGINAL', 'IMP1', 'SUP1', 'USD', 'USD', 'USD', 'USD', 'USD', 'INV-77', '2024-03-01', '2024-02-20', '2024-03-02', '2024-03-30'," &
            " '2024-03-03', '2024-02-25', 2.000000, 'V12', 120.500, 'XMLTEST', 'XMLTEST', 2, 1240, 60, 2);" &
            " insert into data_entry_items (entry_no, line_number, invoice_number, stock_no, tariff_no, quantity, description, invoice_amount," &
            " currency_code, exchange_rate, gross_weight, cpc_code, id_rate, gst_rate, cif_value, vin_number, created_by," &
            " id_taxes, rrd_taxes, excise_taxes, et_taxes, gst_taxes, social_fee, admin_fee, invoice_date, supplier_code, natl_status, entry_group) values" &
            " (@e, 1, 'INV-77', 'ST-1', '8471.30', 2, 'Laptop', 1000, 'USD', 2, 10.5, '4000', 0, 12.5, 2100, null, 'XMLTEST', 0, 0, 0, 0, 262.5, 0, 0, '2024-02-20', 'SUP1', 'MFN', 1)," &
            " (@e, 2, 'INV-78', 'ST-2', '6109.10', 12, 'T-shirts', 240, 'USD', 2, 3.25, '4000', 20, 12.5, 500, 'VIN9', 'XMLTEST', 100, 0, 0, 0, 75, 0, 0, '2024-02-21', 'SUP2', 'CAR', 2);" &
            " insert into data_entry_attachments (entry_no, entry_code, code, reference, document_date, created_by) values (@e, 1, 'INV', 'R-1', '2024-03-01', 'XMLTEST')",
            {"@e"}, {mentry})
        ' Each entry number gets its own temp folder. The delete at the end runs only if every
        ' assertion before it passes.
        Dim mdir As String = IO.Path.Combine(IO.Path.GetTempPath(), "xmlexport" & mentry)
        IO.Directory.CreateDirectory(mdir)

        AsycudaXmlExporter.Generic_XML_Exporter(mentry, utilities.sp_generic_xml_selection(mentry), main.musername, mdir & "\Entry_")
        ' The import returns the number of the newly created entry. The path is the prefix plus
        ' the entry number plus ".xml".
        Dim mcopy As Integer = AsycudaXmlExporter.import_generic_xml(mdir & "\Entry_" & mentry & ".xml")

        Assert.NotEqual(mentry, mcopy)
        Assert.Equal(entry_text(mentry), entry_text(mcopy))
        ' Utilities ▾ Export to XML (Waybill Format): the waybill and both goods lines.
        manifest_exporter.ManifestXMLExporter(mdir & "\waybills" & mentry & ".xml", mentry)
        ' ReadXml infers its tables from the element names, so "waybill" and "goods" must appear
        ' as elements.
        Dim mwaybill As New DataSet : mwaybill.ReadXml(mdir & "\waybills" & mentry & ".xml")
        ' The row count is turned into a string so both array elements compare as text. Two goods
        ' rows match the two seeded lines.
        Assert.Equal({"V12", "2"}, {mwaybill.Tables("waybill").Rows(0)("voyage"), mwaybill.Tables("goods").Rows.Count.ToString})
        ' Create Entry ▾ Import Asycuda XML, given the part's ASYCUDA XML (Export to XML after Build Entry Summary): each line's stock, invoice, supplier, agreement and group.
        utilities.select_entry_summary(mentry)
        ' The FrmMain instance exists only to reach its private sp_asycuda_selection for entry and
        ' part 1. It is disposed right after.
        Dim mform As New FrmMain
        AsycudaXmlExporter.AsycudaFile(mentry, 1, GetType(FrmMain).GetMethod("sp_asycuda_selection", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(mform, {mentry, 1}), mdir & "\ent" & mentry & "-1.xml")
        mform.Dispose()
        ' Sorting by entry_group lines up rows from the original and the copy in the same order.
        Dim mlines As String = "select stock_no, invoice_number, invoice_date, supplier_code, natl_status, entry_group from data_entry_items where entry_no = @e order by entry_group"
        Dim masycuda As Integer = AsycudaXmlExporter.import_generic_xml(mdir & "\ent" & mentry & "-1.xml")
        ' Each line's fields are joined with "|", and the two sequences must match element by
        ' element.
        Assert.Equal(DataAccessLayer.generic_dataset(CommandType.Text, mlines, {"@e"}, {mentry}).Tables(0).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)),
                     DataAccessLayer.generic_dataset(CommandType.Text, mlines, {"@e"}, {masycuda}).Tables(0).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
        IO.Directory.Delete(mdir, True)
    End Sub
End Class
