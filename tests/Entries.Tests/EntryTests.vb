Imports System.Reflection
Imports System.Windows.Forms
Imports Entries
Public Class EntryTests
    Const B As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
    Private Shared Function member(ByVal f As Object, ByVal n As String) As Object
        Return f.GetType().GetProperty(n, B).GetValue(f)
    End Function
    Private Shared Function sql(ByVal q As String, ByVal mentry As Integer) As DataSet
        Return DataAccessLayer.generic_dataset(CommandType.Text, q, {"@e"}, {mentry})
    End Function

    ' A header in USD at 2 (ports USMIA / CNSHA), two lines with their tariff rates (line 2 half exempt from sales tax).
    Private Shared Function new_entry() As Integer
        Dim mentry As Integer = DataAccessLayer.generic_selecter(4, "sp_sequence_entrynumber", New String() {}, New String() {}).Rows(0)(0)
        sql("insert into data_entryheader (entry_no, transaction_type, default_currency, fob_xch_rate, last_port, loading_port) values (@e, 'ORIGINAL', 'USD', 2, 'USMIA', 'CNSHA');" &
            " insert into data_entry_items (entry_no, line_number, tariff_no, description, invoice_amount, currency_code, id_rate, gst_rate, gst_rate_exemption) values" &
            " (@e, 1, '8471.3000', 'LAPTOPS', 1000, 'USD', 5, 12.5, 0), (@e, 2, '0101.2100', 'HORSES', 500, 'USD', 0, 12.5, 50)", mentry)
        Return mentry
    End Function

    ' Build Entry Summary's steps: freight 100 and insurance 50 USD over the FOB, each line's CIF, its duties and taxes.
    Private Shared Function summarize(ByVal mentry As Integer) As DataSet
        Dim r = utilities.calculate_ratio(1500, 2, 100, 2, "USD", 50, 2, "USD", 0, 1, "USD", 0, 1, "USD", 0, 1, "USD", True, "USD", 2, mentry)
        DataAccessLayer.update_cif_value(r.BZ_Ratio, r.FRT_ratio, r.INS_ratio, r.DRA_ratio, r.OTH_ratio, mentry, "ENTRY")
        utilities.calculate_entry_taxes(mentry)
        Return utilities.select_entry_summary(mentry)
    End Function

    Private Shared Function entry_form(ByVal mentry As Integer) As FrmMain
        Dim f As New FrmMain
        f.Show()
        GetType(FrmMain).GetField("mentryNumber", B).SetValue(f, mentry)
        GetType(FrmMain).GetField("mentrytype", B).SetValue(f, "ORIGINAL")
        Return f
    End Function

    ' CIF 2200/1100; line 1 duty 5% 110, sales tax 12.5% of CIF + duty 288.75; line 2 sales tax 137.50 half exempt: 68.75.
    <Fact>
    Public Sub Build_summary_computes_duties_of_two_lines_from_their_rates()
        Dim mentry = new_entry()
        Dim msummary = summarize(mentry).Tables(0)
        Dim mlines = sql("select cif_value, id_taxes, gst_taxes from data_entry_items where entry_no = @e order by line_number", mentry).Tables(0)
        Assert.Equal({2200D, 110D, 288.75D}, mlines.Rows(0).ItemArray.Cast(Of Decimal))
        Assert.Equal({1100D, 0D, 68.75D}, mlines.Rows(1).ItemArray.Cast(Of Decimal))
        Assert.Equal({68.75D, 137.5D}, sql("select taxes, original_taxes from data_entry_duties where entry_no = @e and tax_code = 3", mentry).Tables(0).Rows(0).ItemArray.Cast(Of Decimal))
        Assert.Equal(2, msummary.Rows.Count)
        Assert.Equal({110D, 357.5D}, {msummary.Compute("sum(id_taxes)", ""), msummary.Compute("sum(gst_taxes)", "")})
    End Sub

    ' Reports ▾ Worksheet: each line with its rates in percent and its duties, and the entry's total duties and taxes.
    <Fact>
    Public Sub Worksheet_prints_the_rates_and_duties_of_the_entry()
        Dim mentry = new_entry()
        summarize(mentry)
        Dim f = entry_form(mentry)
        Dim mopen = Application.OpenForms.Cast(Of Form).ToList()
        GetType(FrmMain).GetMethod("generate_worksheet", B).Invoke(f, {"BZD", 0})
        Dim mpreview = Application.OpenForms.Cast(Of Form).Except(mopen).Single()
        Dim mtext = mpreview.Controls(0).Text
        mpreview.Close() : f.Close()
        Assert.Matches("LAPTOPS +8471\.3000 .* 5% +110\.00 .* 12\.5% +288\.75", mtext)
        Assert.Matches("Total Duties and Taxes +467\.50", mtext)
    End Sub

    ' Invoice Items: a line written from the item fields (not linked to inventory) opens again with its values.
    <Fact>
    Public Sub Item_line_is_saved_and_opens_again()
        Dim mentry = new_entry()
        Dim f = entry_form(mentry)
        member(f, "cbo_cat_currencies").EditValue = "USD" : member(f, "cbocurrency").EditValue = "USD" : member(f, "textexchrate").EditValue = 2D
        member(f, "cbo_cat_agreements").EditValue = "MFN" : member(f, "texttariffnumber").Text = "8471.3000"
        member(f, "textitemname").Text = "MONITORS" : member(f, "cbopackages").EditValue = "CT"
        member(f, "textinvoicequantity").EditValue = 1D : member(f, "textitemcost").EditValue = 80D : member(f, "textgstexemptrate").Text = "50"
        f.write_entry_items("ADDITION", "N", False)
        Dim mline = sql("select record_number, line_number, invoice_amount, id_rate, gst_rate_exemption from data_entry_items where entry_no = @e and description = 'MONITORS'", mentry).Tables(0).Rows(0)
        Assert.Equal({80D, 5D, 50D}, {mline("invoice_amount"), mline("id_rate"), mline("gst_rate_exemption")})
        GetType(FrmMain).GetMethod("load_selected_item", B).Invoke(f, {mline("record_number"), mline("line_number"), mentry})
        Assert.Equal("MONITORS", member(f, "textitemname").Text)
        Assert.Equal(50D, CDec(member(f, "textgstexemptrate").EditValue))
        f.Close()
    End Sub

    ' The header shows the names of its previous and loading ports, and dates FrmMain.LoadEntries.vb can read though none were given.
    <Fact>
    Public Sub Header_loader_names_the_ports()
        Dim mheader = utilities.sp_data_entryheader_loader("RELOAD", new_entry(), "X", 0).Tables(0).Rows(0)
        Assert.Equal(Today, CDate(mheader("arrival_date").ToString))
        Assert.Equal("MIAMI, UNITED STATES", mheader("previous_description") & ", " & mheader("previous_country"))
        Assert.Equal("SHANGHAI, CHINA", mheader("loading_description") & ", " & mheader("loading_country"))
    End Sub

    ' Import Items (frmEntryLines): the held lines of the entry are listed when the screen opens.
    <Fact>
    Public Sub Entry_lines_screen_lists_the_held_lines()
        Dim mentry = new_entry()
        sql("insert into temp_hofius_download (entry_no, packed) values (@e, 'CT')", mentry)
        Dim f As New frmEntryLines With {.mentry_number = mentry}
        f.Show()
        Assert.Equal(1, CInt(member(f, "textrecordcount").EditValue))
        f.Close()
    End Sub

    ' Manage Part Entries: double-clicking part 1 shows its summary lines, its document and certificate, and its totals.
    <Fact>
    Public Sub Part_entry_opens_with_its_summary_lines_documents_and_totals()
        Dim mentry = new_entry()
        summarize(mentry)
        sql("insert into data_entry_attachments (entry_no, entry_code, code, reference) values (@e, 1, 'INV', 'INV-1');" &
            " insert into data_entry_certificates (entry_no, entry_code, certificate_code, certificate) values (@e, 1, 'ORG', 'Origin')", mentry)
        Dim f = entry_form(mentry)
        GetType(FrmMain).GetMethod("build_entry_body", B).Invoke(f, {CLng(mentry)})
        GetType(FrmMain).GetMethod("load_entry_details", B).Invoke(f, {CLng(mentry), 1L})
        Dim msummary = CType(member(f, "GridSummaryItems").DataSource, DataTable)
        Assert.Equal({"HORSES", "LAPTOPS"}, msummary.Rows.Cast(Of DataRow).Select(Function(r) r("description").ToString))
        Assert.Equal("INV-1", CType(member(f, "GridControl5").DataSource, DataTable).Rows(0)("reference"))
        Assert.Equal("Origin", CType(member(f, "GridCertificate").DataSource, DataTable).Rows(0)("certificate"))
        Assert.Equal({2D, 110D}, {CDec(member(f, "textHLineItems").EditValue), CDec(member(f, "texthimportduty").EditValue)})
        f.Close()
    End Sub

    ' Utilities > Error Checker: the line whose duty rate differs from the tariff's is listed with the tariff's rate to change to.
    <Fact>
    Public Sub Error_checker_lists_the_line_whose_rate_differs_from_the_tariff()
        Dim mentry = new_entry()
        sql("update data_entry_items set natl_status = 'MFN', exchange_rate = 2.0175, id_rate = if(line_number = 1, 8, id_rate) where entry_no = @e", mentry)
        Dim f As New FormErrorChecker With {.mentrynumber = mentry}
        f.Show()
        Dim mrows = CType(member(f, "GridControl1").DataSource, DataTable).Rows
        f.Close()
        Assert.Single(mrows)
        Assert.Equal({1D, 8D, 5D}, {CDec(mrows(0)("line_number")), CDec(mrows(0)("id_rate")), CDec(mrows(0)("changed_id_rate"))})
    End Sub

    ' Build Entry Summary on lines whose duties and taxes are not yet worked out: the summary is still built, one row per group.
    <Fact>
    Public Sub Summary_is_built_before_the_taxes_are_worked_out()
        Assert.Equal(2, utilities.select_entry_summary(new_entry()).Tables(0).Rows.Count)
    End Sub

    ' Entry approval closes the header through close_entry; an entry without parts gets the cannot-locate message.
    <Fact>
    Public Sub Closing_an_entry_without_parts_says_it_cannot_be_located()
        Assert.Equal("Well this is embarassing - cannot locate selected entry header", utilities.close_entry(new_entry()))
    End Sub

    ' Find Entry from today to today: an entry created now is found and opens, and the status bar shows its number.
    <Fact>
    Public Sub Entry_created_now_is_found_by_dates_ending_today_and_opens()
        Dim mentry = new_entry()
        sql("update data_entryheader set reference_number = concat('T1-', @e), date_created = now() where entry_no = @e", mentry)
        Dim f = entry_form(mentry)
        member(f, "texttracking").EditValue = "T1-" & mentry
        member(f, "Datestartdate").EditValue = Today : member(f, "DateEndDate").EditValue = Today
        f.load_entries("MODIFY", True, "N", main.musername)
        Assert.Equal(CStr(mentry), member(f, "textentrynumber").Text)
        Assert.Equal(CStr(mentry), member(f, "BEISelectedEntry").EditValue)
        f.Close()
    End Sub
End Class
