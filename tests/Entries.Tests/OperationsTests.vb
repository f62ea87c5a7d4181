Imports System.Reflection
Imports System.Windows.Forms
Imports Entries
Public Class OperationsTests
    Private Shared Function member(ByVal f As Object, ByVal n As String) As Object
        Return f.GetType().GetProperty(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function
    Private Shared Sub handler(ByVal f As Object, ByVal n As String)
        f.GetType().GetMethod(n, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, Nothing})
    End Sub
    Private Shared Function sql(ByVal q As String, ParamArray v As Object()) As DataTable
        Return DataAccessLayer.generic_dataset(CommandType.Text, q, v.Select(Function(x, i) "@p" & i).ToArray, v.Select(Function(x) CStr(x)).ToArray).Tables.Cast(Of DataTable).FirstOrDefault
    End Function
    ' Mono reads application settings from the entry assembly's config (the runner's): the remote connection is taken from this test's config.
    Shared Sub New()
        Dim msettings As Configuration.ApplicationSettingsBase = GetType(FormAlreNoMain).Assembly.GetType("Entries.My.MySettings").GetProperty("Default").GetValue(Nothing)
        msettings("rotationConnectionString") = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/Entries.My.MySettings"), Configuration.ClientSettingsSection).Settings.Get("rotationConnectionString").Value.ValueXml.InnerText
    End Sub
    ' Closes every modal window (message boxes, print previews) as it opens, keeping its caption and texts in mtext where one is given;
    ' a confirmation so closed is not "No", so the job goes on.
    Private Shared Function answer_boxes(Optional ByVal mtext As Text.StringBuilder = Nothing) As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList
                                   mtext?.AppendLine(f.Text & vbLf & String.Join(vbLf, f.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                                   f.Close()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function
    ' An entry of two lines: CIF 100 and 300, gross weight 10 and 30, duties 10 + 12.50 and 30 + 37.50, paid today.
    Private Shared Function new_entry() As Integer
        Dim e As Integer = DataAccessLayer.generic_selecter(4, "sp_sequence_entrynumber", {}, {}).Rows(0).Item(0)
        sql("insert into data_entryheader (entry_no, transaction_type, importer_code, supplier_code, invoice_number, created_by, used_by, line_count, payment_date)" &
            " values (@p0, 'ORIGINAL', 'IMP1', 'SUP1', 'INV-OP', 'OPTEST', 'OPTEST', 2, curdate());" &
            " insert into data_entry_items (entry_no, line_number, invoice_number, stock_no, tariff_no, quantity, description, invoice_amount, currency_code," &
            " exchange_rate, gross_weight, cif_value, id_taxes, gst_taxes, created_by) values" &
            " (@p0, 1, 'INV-OP', 'STK001', '8471.3000', 1, 'Laptop', 100, 'BZD', 1, 10, 100, 10, 12.5, 'OPTEST')," &
            " (@p0, 2, 'INV-OP', 'STK001', '8471.3000', 3, 'Laptop', 300, 'BZD', 1, 30, 300, 30, 37.5, 'OPTEST')", e)
        Return e
    End Function

    ' Cost Sheet (Add Costs for the entry): 80 spread by CIF gives 20 and 60, the breakdown the cost list's row opens on (the grid level's
    ' relation); the cost sheet adds them to each line's CIF, duties and GST.
    ' Lines in US dollars at the catalogue's rate: each line's US CIF is its CIF / 2.0175, as on the worksheet.
    <Fact>
    Public Sub Entry_cost_is_spread_over_the_lines_by_cif()
        Dim e = new_entry(), t = answer_boxes()
        sql("update data_entry_items set currency_code = 'USD', exchange_rate = @p1 where entry_no = @p0", e, utilities.get_exchange_rate("USD"))
        Dim f As New FormEntryCostings
        f.textentrynumber.EditValue = e : f.textdocument.EditValue = e : f.textscope.EditValue = "ENTRY"
        f.Show()
        member(f, "lookupexpensetype").EditValue = "TRK"
        member(f, "btnnewcostings").PerformClick()
        member(f, "textcost").EditValue = 80D
        member(f, "btnsavecostings").PerformClick()
        t.Stop()
        Dim mcosts = member(f, "GridControl1")
        Dim mbreakdown = CType(mcosts.DataSource, DataTable).Rows(0).GetChildRows(CStr(mcosts.LevelTree.Nodes(0).RelationName))
        f.Close()
        Assert.Equal({20D, 60D}, mbreakdown.Select(Function(r) CDec(r("amount"))))
        Dim mrows = sql("select total_cost, us_cif from view_cost_sheet where entry_no = @p0 order by cif_local", e).Rows.Cast(Of DataRow)
        Assert.Equal({142.5D, 427.5D}, mrows.Select(Function(r) CDec(r(0))))
        Assert.Equal({Math.Round(100D / 2.0175D, 2), Math.Round(300D / 2.0175D, 2)}, mrows.Select(Function(r) CDec(r(1))))
    End Sub

    ' Statistics by payment date: the entry's taxes summed (10 + 12.50 + 30 + 37.50).
    <Fact>
    Public Sub Statistics_sum_the_taxes_of_an_entry_paid_today()
        Dim e = new_entry()
        Dim f As New FormStatistics
        f.Show()
        member(f, "btnpayment").PerformClick()
        Assert.Equal(90D, CDec(CType(member(f, "GridControl2").DataSource, DataTable).Select("entry_no = " & e)(0)("total_taxes")))
        f.Close()
    End Sub

    ' Client Invoices: the entry selected, two lines charged (a fee with GST 12.5% and one without), Issue Invoice: total and grand total with GST.
    <Fact>
    Public Sub Bill_for_an_entry_totals_its_lines_and_gst()
        Dim e = new_entry(), t = answer_boxes()
        sql("insert ignore into cat_fees_other (fee_code, fee_description, fee_amount, fee_status, apply_gst) values ('GSTT', 'HANDLING (GST)', 40, 'ACTIVE', 'Y')")
        Dim f As New FormBills
        f.Show()
        member(f, "btnnew").PerformClick()
        Dim mentries As DataTable = member(f, "mainsearchcontrolgrid").DataSource
        mentries.Select("entry_no = " & e)(0)("selected") = "Y"
        For Each mline In {({"GSTT", 2D}), ({"BRK", 1D})}
            member(f, "btncontinue").PerformClick()
            member(f, "lookupitems").EditValue = mline(0)
            member(f, "textquantity").EditValue = mline(1)
            member(f, "textcomments").Text = "OPTEST"
            member(f, "btnsave").PerformClick()
        Next
        member(f, "btnissue").PerformClick()
        t.Stop()
        Dim mbill As Integer = member(f, "textinvoice").EditValue
        f.Close()
        Dim mtotals = utilities.sp_view_data_bills("GET_VIEW", mbill, "", "", 0, 0, 0, "", 0, "", "", "", "", "", 0, Date.Today, Date.Today).Tables(1).Rows(0)
        Assert.Equal({1D, 10D, 190D}, {CDec(mtotals("entries")), CDec(mtotals("gst_taxes")), CDec(mtotals("grand_total"))})
    End Sub

    ' Warehouse Manager: New Item received (10 units), Conf. Receipt gives it a bonding number, Confirmed Items lists it with its balance; Warehouse Ledgers lists its search modes.
    <Fact>
    Public Sub Warehouse_item_is_received_confirmed_and_listed()
        Dim mstock As String = "WH" & (DateTime.Now.Ticks Mod 100000000).ToString
        Dim f As New FormWarehouseManager With {.mcalling_mode = "MENU"}
        f.Show()
        member(f, "btnnew").PerformClick()
        member(f, "textentryno").EditValue = 1001
        member(f, "textstocknumber").Text = mstock
        member(f, "textitemname").Text = "BONDED ITEM"
        member(f, "textinvoicequantity").EditValue = 10
        member(f, "btnsave").PerformClick()
        Dim mlist As DataTable = member(f, "griditems").DataSource
        member(f, "GridView1").FocusedRowHandle = mlist.Rows.IndexOf(mlist.Select("stock_no = '" & mstock & "'")(0))
        handler(f, "griditems_Click")
        member(f, "btnconfirmation").PerformClick()
        Dim mrow As DataRow = CType(member(f, "griditems").DataSource, DataTable).Select("stock_no = '" & mstock & "'")(0)
        Assert.True(mrow("bonding_number") > 0)
        Assert.Equal(10D, CDec(mrow("balance")))
        f.Close()
        Dim g As New FormAuditor
        g.Show()
        Assert.NotEmpty(CType(member(g, "lookupsearchmodes").Properties.DataSource, DataTable).Rows)
        g.Close()
    End Sub

    ' Upload to Remote Tariff reads a sheet (CSV through the Excel stand-in) into entries_support; Load from Remote Tariff brings it into the local book.
    <Fact>
    Public Sub Tariff_sheet_reaches_the_remote_tariff_and_back()
        Dim mtariff As String = "99" & (DateTime.Now.Ticks Mod 100000000).ToString("00000000")
        Dim mfile As String = IO.Path.Combine(IO.Path.GetTempPath(), "tariff" & mtariff & ".csv")
        IO.File.WriteAllText(mfile, "code,line,description,mfn,mfn_rate,car,epa,gua" & vbLf & """" & mtariff & """,1,""TEST GOODS"",,7.5,5,,2" & vbLf)
        main.musername = "OPTEST"
        utilities.import_tariff(mfile, "IMPORT_SADAC")
        Dim mrates = DataAccessLayer.remote_dataset(1, "select agreement_code, id_rate from cat_rates where tariff_no = @t order by agreement_code", {"@t"}, {mtariff}).Tables(0)
        Assert.Equal({"CAR:5.00", "EPA:0.00", "GUA:2.00", "MFN:7.50"}, mrates.Rows.Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1).ToString))
        Dim t = answer_boxes()
        main.gtariff_last_updated = Date.Today
        handler(New FormAlreNoMain, "barfromRemoteTariff_ItemClick")
        t.Stop()
        Assert.Equal("7.50", sql("select id_rate from cat_rates where tariff_no = @p0 and agreement_code = 'MFN'", mtariff).Rows(0)(0).ToString)
    End Sub

    ' Get Rotation reads the vessel rotation list of entries_support.
    <Fact>
    Public Sub Rotation_list_comes_from_entries_support()
        Dim ds = DataAccessLayer.download_rotation_numbers("STARTUP")
        Assert.Contains("ROT-0001", ds.Tables(2).Rows.Cast(Of DataRow).Select(Function(r) r("rotation_number").ToString))
    End Sub

    ' Port Over Data: the legacy database (tests/data/legacy_brokerage.sql) loaded afresh.
    Private Shared Sub load_legacy_database()
        Dim mscript As String = IO.Path.GetFullPath("../../../data/legacy_brokerage.sql")
        Process.Start("bash", "-c ""mysql -u root -e 'drop database if exists legacy_brokerage; create database legacy_brokerage;" &
            " grant all on legacy_brokerage.* to entries@localhost' && mysql -u root legacy_brokerage < '" & mscript & "'""").WaitForExit()
    End Sub
    ' Port Over Data connected to the legacy database: each preview button given shows its legacy table, and Import brings it over.
    Private Shared Sub port_over(ParamArray mpreviews As String())
        Dim t = answer_boxes()
        Dim f As New BrokerageDBImport
        f.Show()
        member(f, "textserveraddress").Text = "localhost" : member(f, "textdatabase").Text = "legacy_brokerage"
        member(f, "textusername").Text = "entries" : member(f, "textpassword").Text = "entries"
        member(f, "btnconnect").PerformClick()
        For Each mpreview In mpreviews
            member(f, mpreview).PerformClick()
            member(f, "btnImportTable").PerformClick()
        Next
        t.Stop() : f.Close()
    End Sub

    ' Port Over Data: connected to the legacy database, its importers and inventory are imported.
    <Fact>
    Public Sub Port_over_data_brings_legacy_importers_and_inventory()
        load_legacy_database()
        sql("delete from cat_importers where code = 'L-IMP1'; delete from cat_inventory where stock_no = 'L-100'")
        port_over("btmimporters", "btninventory")
        Assert.Equal("LEGACY IMPORTER LTD", sql("select name from cat_importers where code = 'L-IMP1'").Rows(0)(0))
        Assert.Equal("NOTEBOOK COMPUTER", sql("select item_name from cat_inventory where stock_no = 'L-100'").Rows(0)(0))
    End Sub

    ' Port Over Data, entry bodies then entry lines. Legacy entry 1003, with no approval, payment or delivery date, comes after 1001, which has
    ' all three: its body gets 1/1/1900 for each. The legacy lines are only the entry's two (placeorder is read as their quantity): its car
    ' (line 3) brings its vehicle, the spare parts after it (no vehicles row) bring none.
    <Fact>
    Public Sub Port_over_data_gives_entries_and_lines_no_dates_or_vehicle_of_the_one_before()
        Dim e = new_entry()
        load_legacy_database()
        sql("insert into legacy_brokerage.datafile (entry_no, vessel) values (@p0, 'SEA TRADER'); insert into legacy_brokerage.entries (entry_no, cust_id) values (@p0, 'L-IMP1');" &
            " delete from legacy_brokerage.ce; insert into legacy_brokerage.ce (entry_no, line_no, item_description, hsnum, placeorder, invoice_date) values" &
            " (@p1, 3, 'PORTED CAR', '8703.2300', '1', '2024-02-20'), (@p1, 4, 'PORTED SPARE PARTS', '8708.2900', '4', '2024-02-20');" &
            " insert into legacy_brokerage.vehicles (entry_no, line_no, vin, make, mileage) values (@p1, 3, 'JH4KA7650MC000001', 'ACURA', '30000')", 1003, e)
        port_over("btnBodies", "btnLines")
        Dim mdates = sql("select assessment_date, date_paid, date_delivered from data_entry_bodies where entry_no = @p0 and entry_code = 0", 1003).Rows(0).ItemArray
        sql("delete from data_entry_bodies where entry_no in (@p0, @p1) and entry_code = 0", 1001, 1003)
        Assert.Equal({#1/1/1900#, #1/1/1900#, #1/1/1900#}, mdates.Select(Function(x) CDate(x)))
        Dim mvehicles = sql("select description, concat(ifnull(vin_number, ''), vehicle_make) from data_entry_items where entry_no = @p0 and description like 'PORTED%' order by line_number", e)
        Assert.Equal({"PORTED CAR JH4KA7650MC000001ACURA", "PORTED SPARE PARTS "}, mvehicles.Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)))
    End Sub

    ' Client Invoices: two bills made one after the other in one window each show and save their own two lines, numbered 1 and 2.
    <Fact>
    Public Sub Second_bill_in_the_same_window_has_its_own_lines()
        Dim mentries = {new_entry(), new_entry()}, t = answer_boxes(), mseen As New List(Of Object)
        Dim f As New FormBills
        f.Show()
        For Each e In mentries
            member(f, "btnnew").PerformClick()
            CType(member(f, "mainsearchcontrolgrid").DataSource, DataTable).Select("entry_no = " & e)(0)("selected") = "Y"
            For k = 1 To 2
                member(f, "btncontinue").PerformClick()
                member(f, "lookupitems").EditValue = "BRK"
                member(f, "textcomments").Text = "BILL " & e
                member(f, "btnsave").PerformClick()
            Next
            mseen.AddRange(CType(member(f, "GridControl2").DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("line_number") & " " & r("comments")))
            member(f, "btnissue").PerformClick()
            mseen.AddRange(sql("select concat(line_number, ' ', comments) from data_bill_items where bill_no = @p0 order by line_number", member(f, "textinvoice").EditValue).Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Next
        t.Stop() : f.Close()
        Assert.Equal(mentries.SelectMany(Function(e) {"1 BILL " & e, "2 BILL " & e, "1 BILL " & e, "2 BILL " & e}), mseen)
    End Sub

    Private Shared Function entry_form(ByVal e As Integer) As FrmMain
        Dim f As New FrmMain
        f.Show()
        GetType(FrmMain).GetField("mentryNumber", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, e)
        Return f
    End Function

    ' Cost Sheet ▾ Print ▾ Cost Sheet (Old Format), lines declared at 2 and a rate of loss of 2.04, 20 of local cost on line 1: each line's stock number,
    ' CIF, exchange loss (2% of CIF), additional and adjusted cost and duties, and their totals.
    <Fact>
    Public Sub Old_format_cost_sheet_prints_each_line_and_the_totals()
        Dim e = new_entry()
        sql("update data_entryheader set loss_rate = 2.04, arrival_date = curdate() where entry_no = @p0;" &
            " update data_entry_items set exchange_rate = 2 where entry_no = @p0;" &
            " update data_entry_items set stock_no = 'STK002' where entry_no = @p0 and line_number = 2;" &
            " update data_entry_items set local_cost_item = 20 where entry_no = @p0 and line_number = 1", e)
        Dim f = entry_form(e), mtext As New Text.StringBuilder, t = answer_boxes(mtext)
        GetType(FrmMain).GetMethod("bbtncost3_ItemClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, Nothing})
        t.Stop() : f.Close()
        Assert.Matches("STK001 +Laptop +100\.00 +100\.00 +2\.00 +20\.00 +144\.50 +0\.0000 +10\.00 +0\.00 +0\.00 +12\.50 +0\.00 +142\.50 ", mtext.ToString)
        Assert.Matches("STK002 +Laptop +300\.00 +300\.00 +6\.00 +0\.00 +373\.50 +0\.0000 +30\.00 +0\.00 +0\.00 +37\.50 +0\.00 +367\.50 ", mtext.ToString)
        Assert.Matches("\n +400\.00 +400\.00 +8\.00 +20\.00 +518\.00 +40\.00 +0\.00 +0\.00 +50\.00 +0\.00 +510\.00", mtext.ToString)
    End Sub

    ' Declaration Header ▾ CMR Note ▾ Print Note: the saved note prints with the entry's FOB, insurance, freight, their currencies and the delivery term.
    <Fact>
    Public Sub Cmr_note_prints_the_values_of_the_entry()
        Dim e = new_entry()
        sql("update data_entryheader set total_fob = 400, default_currency = 'USD', insurance = 8, ins_xch_currency = 'EUR', freight = 25," &
            " frt_xch_currency = 'BZD', delivery_term = 'CIF' where entry_no = @p0", e)
        utilities.sp_data_consignment_note("ADDITION", e, "ROAD CARRIER", Today, "1 ROAD", "J DRIVER", "P-100", "CT", "AGENT", "LAPTOPS", "REF1", "VOY1",
                                           "MX", "BZ", "BZ", "PREPAID", "N", "N", "N", "OPTEST", "CARRIER AGENT")
        Dim f As New FormConsignmentNote With {.mentry_no = e}
        f.Show()
        Dim mtext As New Text.StringBuilder, t = answer_boxes(mtext)
        member(f, "btnprintnote").PerformClick()
        t.Stop() : f.Close()
        Assert.Matches("Invoice Value: +400\.00 +Currency: USD +Delivery Terms:\s+CIF", mtext.ToString)
        Assert.Matches("Freight: +25\.00 +Currency: BZD", mtext.ToString)
        Assert.Matches("Insurance: +8\.00 +Currency: EUR", mtext.ToString)
    End Sub

    ' Cost Sheet ▾ Export to POS ▾ Yes: CE_<entry>.TXT in the export folder holds each line: stock number, UPC, description, quantity,
    ' units per pack, CIF, shipment cost (CIF, duty and GST) and unit cost.
    <Fact>
    Public Sub Export_to_pos_writes_the_lines_of_the_entry()
        Dim e = new_entry()
        main.gexport_path = IO.Path.GetTempPath().TrimEnd("/"c)
        Dim f = entry_form(e), t = answer_boxes()
        handler(f, "btnPOS_Click")
        t.Stop() : f.Close()
        Assert.Equal({"STK001,,Laptop,1.000,1.000,100.00,122.50,122.5000", "STK001,,Laptop,3.000,1.000,300.00,367.50,122.5000"},
                     IO.File.ReadAllLines(IO.Path.Combine(main.gexport_path, "CE_" & e & ".TXT")))
    End Sub

    ' Ratio (entry workstation): the invoice's lines 100 (discount 50), 300 and 200 all selected, Additional 60 is spread by their gross amounts:
    ' 10, 30 and 20.
    <Fact>
    Public Sub Additional_charge_is_spread_over_the_selected_lines_by_their_amounts()
        Dim e = new_entry(), t = answer_boxes()
        sql("update data_entry_items set discount = 50 where entry_no = @p0 and line_number = 1;" &
            " insert into data_entry_items (entry_no, line_number, invoice_number, stock_no, tariff_no, quantity, description, invoice_amount, currency_code," &
            " exchange_rate, gross_weight, cif_value, created_by) values (@p0, 3, 'INV-OP', 'STK001', '8471.3000', 2, 'Laptop', 200, 'BZD', 1, 20, 200, 'OPTEST')", e)
        Dim f As New frmratio With {.mentry_number = e}
        f.Show()
        handler(f, "ratioView_Click")
        member(f, "btnselect").PerformClick()
        member(f, "textadditional").EditValue = 60D
        member(f, "btnadditional").PerformClick()
        t.Stop() : f.Close()
        Assert.Equal({10D, 30D, 20D}, sql("select additional_charge from data_entry_items where entry_no = @p0 order by line_number", e).Rows.Cast(Of DataRow).Select(Function(r) CDec(r(0))))
    End Sub

    ' Statistics ▾ Performance Report for March 2001: arrived on the 1st, begun on the 11th, submitted on the 13th, approved on the 14th,
    ' delivered on the 20th. Each summary row gives its own interval: 10, 12, 1 and 7 days.
    <Fact>
    Public Sub Performance_report_summarizes_each_interval_of_the_period()
        Dim e = new_entry()
        sql("update data_entryheader set arrival_date = '2001-03-01', date_created = '2001-03-11', actual_dropoff = '2001-03-13'," &
            " entry_assessed = '2001-03-14', cargo_delivery = '2001-03-20' where entry_no = @p0", e)
        Dim f As New FormStatistics, mtext As New Text.StringBuilder
        f.Show()
        member(f, "datestarting").EditValue = #3/1/2001# : member(f, "dateending").EditValue = #3/31/2001#
        Dim t = answer_boxes(mtext)
        f.GetType().GetMethod("performance_report", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
        t.Stop() : f.Close()
        Assert.Matches("Completion Time +10\.0000 +10 +10\s", mtext.ToString)
        Assert.Matches("Arrival to Submission Interval +12\.0000 +12 +12\s", mtext.ToString)
        Assert.Matches("Submit/Approval Interval +1\.0000 +1 +1\s", mtext.ToString)
        Assert.Matches("Submit/Delivery Date +7\.0000 +7 +7\s", mtext.ToString)
    End Sub

    ' Build Entry Summary on an entry whose part is approved: it is refused, and the approved part stays.
    <Fact>
    Public Sub Summary_of_an_approved_entry_is_refused_and_its_part_stays()
        Dim e = new_entry()
        sql("insert into data_entry_bodies (entry_no, entry_code, assessment_status) values (@p0, 1, 'APPROVED')", e)
        Dim f = entry_form(e), mtext As New Text.StringBuilder, t = answer_boxes(mtext)
        member(f, "cbogroupingmode").EditValue = "TARIFF GROUPING"
        member(f, "texttotalfob").EditValue = 400D
        handler(f, "btnsummarize_Click")
        t.Stop() : f.Close()
        Assert.StartsWith("Entry previously approved.", mtext.ToString)
        Assert.Equal("1", sql("select count(*) from data_entry_bodies where entry_no = @p0", e).Rows(0)(0).ToString)
    End Sub

    ' New entry (F2), its arrival date box left blank and saved with F3, then, filled in, an arrival the day before the invoice saved
    ' with Save: each is refused as falling before the invoice date, and the entry stays new.
    <Fact>
    Public Sub Entry_dates_before_the_invoice_date_are_refused_and_the_entry_stays_new()
        main.musergroup = "ADMINISTRATOR"
        Dim f As New FrmMain, mtext As New Text.StringBuilder
        f.Show()
        Dim t = answer_boxes(mtext)
        Dim key = Sub(k As Keys) GetType(FrmMain).GetMethod("FrmMain_KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, New KeyEventArgs(k)})
        Dim mode = Function() GetType(FrmMain).GetField("moperation_header", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
        key(Keys.F2)
        member(f, "DtArrival_Date").Text = ""
        key(Keys.F3)
        Assert.StartsWith("Invalid Date Information", mtext.ToString)
        For Each n In {"textmanifest_reference", "textInvoice_number", "textdocumentnumber", "textreference_number", "textdischargePlace"}
            member(f, n).Text = "T-" & n
        Next
        For Each n In {"lookupfreights", "lookuptypes", "lookupnatures"}
            Dim l = member(f, n)
            l.EditValue = CType(l.Properties.DataSource, DataTable).Rows(0)(l.Properties.ValueMember)
        Next
        member(f, "texttotal_packages").EditValue = 1
        member(f, "DtArrival_Date").EditValue = Today.AddDays(-1)
        mtext.Clear()
        member(f, "BtnSave").PerformClick()
        t.Stop() : f.Close()
        Assert.StartsWith("Invalid Date Information", mtext.ToString)
        Assert.Equal("ADDITION", mode())
    End Sub

    ' Entry ▾ Adjust Weights, 40 by weight: over lines that have no gross weight yet it is spread by their CIF, 10 and 30; where only
    ' line 1 has one (10), line 1 takes the 40.
    <Fact>
    Public Sub Weights_are_adjusted_over_lines_that_have_none_yet()
        Dim e = new_entry(), t = answer_boxes()
        Dim adjust = Function(mgross_weights As String)
                         sql("update data_entry_items set gross_weight = elt(line_number, " & mgross_weights & "), net_weight = gross_weight where entry_no = @p0", e)
                         Dim f As New frmWeightAdjuster With {.mentry_number = e}
                         f.Show()
                         member(f, "textweight").EditValue = 40D
                         member(f, "chkCIFValue").Checked = False
                         member(f, "btnweight").PerformClick()
                         f.Close()
                         Return sql("select gross_weight from data_entry_items where entry_no = @p0 order by line_number", e).Rows.Cast(Of DataRow).Select(Function(r) CDec(r(0))).ToArray
                     End Function
        Assert.Equal({10D, 30D}, adjust("0, 0"))
        Assert.Equal({40D, 0D}, adjust("10, 0"))
        t.Stop()
    End Sub
End Class
