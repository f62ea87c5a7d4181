Imports System.Reflection
Imports System.Windows.Forms
Imports Entries
Public Class InventoryTests
    ''' <summary>
    ''' Public is included with NonPublic so member and click find a control whatever its access
    ''' level.
    ''' </summary>
    Const B As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
    Private Shared Function member(ByVal f As Object, ByVal n As String) As Object
        ' An unknown name makes GetProperty return Nothing, and the GetValue call then throws.
        Return f.GetType().GetProperty(n, B).GetValue(f)
    End Function
    Private Shared Sub click(ByVal f As Object, ByVal n As String)
        ' PerformClick is looked up on the control's runtime type, so any control exposing that
        ' method can be clicked; member is read twice and returns the same control.
        CType(member(f, n), Control).GetType().GetMethod("PerformClick").Invoke(member(f, n), Nothing)
    End Sub
    Private Shared Function sql(ByVal q As String, ParamArray v As Object()) As DataTable
        ' Values are bound by position as @p0, @p1 and so on, each converted with CStr, so a query
        ' must name them in argument order; sql("... @p0 ... @p1", mentry, mstock) binds the entry
        ' to @p0 and the stock number to @p1. The first table is returned, or Nothing when the
        ' statements return none.
        Return DataAccessLayer.generic_dataset(CommandType.Text, q, v.Select(Function(x, i) "@p" & i).ToArray, v.Select(Function(x) CStr(x)).ToArray).Tables.Cast(Of DataTable).FirstOrDefault
    End Function
    ' Closes each modal box as it opens (the "Record has been Saved" message; any other fails the test instead of hanging it).
    Private Shared Function boxes() As Timer
        ' A Windows Forms timer ticks on the UI thread, so the modal box's own message loop runs
        ' these ticks, every 100 ms, while the form's code waits on it.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' ToList takes a snapshot first, because closing a form changes
                               ' OpenForms during the loop.
                               For Each x In Application.OpenForms.Cast(Of Form).Where(Function(y) y.Modal).ToList
                                   x.Close()
                               Next
                           End Sub
        t.Start()
        ' The caller must Stop the timer, or it keeps closing every later modal window.
        Return t
    End Function
    ' Locate (F2) twice: the first click turns the form to SEARCH, the second finds the stock number.
    Private Shared Sub locate(ByVal f As FrmInventory, ByVal mstock As String)
        ' Click, type, click: the stock number is typed only after the first click has switched
        ' the form.
        click(f, "btnLocate") : member(f, "textstocknumber").Text = mstock : click(f, "btnLocate")
    End Sub

    ' Control Tables > Inventory: New Product, its tariff attached by Tariff Lookup, Save; Locate finds it again.
    <Fact>
    Public Sub Inventory_item_is_saved_with_its_tariff_and_found()
        ' musergroup is shared, so it is set before each form is built rather than relying on
        ' another test having set it.
        main.musergroup = "ADMINISTRATOR"
        ' The low eight digits of the clock ticks make a stock number that is unlikely to repeat
        ' between runs against the same database.
        Dim mstock = "IT" & (DateTime.Now.Ticks Mod 100000000).ToString
        Dim f As New FrmInventory : f.Show()
        click(f, "btnNew")
        member(f, "textstocknumber").Text = mstock : member(f, "textitemname").Text = "GARDEN HOSE"
        member(f, "textgrossweight").Text = "2.5" : member(f, "textnetweight").Text = "1.5"
        ' Each pair is split at "=" into a control name and its EditValue, so "cbo_cat_regime=IM4"
        ' sets cbo_cat_regime to "IM4"; a value must not itself contain "=".
        For Each mpick In {"cbo_cat_regime=IM4", "cbo_Cat_packagetype=CT", "cbo_cat_departments=GEN", "cbo_cat_category=GEN", "cbo_cat_warehouses=WH1", "cbo_cat_country=US", "lookupsupplier=SUP001"}
            member(f, mpick.Split("="c)(0)).EditValue = mpick.Split("="c)(1)
        Next
        ' The tariff form is owned by the inventory form in INVENTORY mode; load_selected_item
        ' stands in for picking the tariff, and btnattach then carries it to the owner, whose save
        ' stores 8471.3000.
        Dim t As New frmTariff With {.mmode = "INVENTORY"}
        f.AddOwnedForm(t) : t.Show()
        GetType(frmTariff).GetMethod("load_selected_item", B).Invoke(t, {"8471.3000"}) : click(t, "btnattach")
        ' The box closer starts just before Save, so the save message cannot block, and stops only
        ' after Locate has run.
        Dim mclose = boxes() : click(f, "btnSave") : locate(f, mstock) : mclose.Stop()
        Dim mgrid As DataTable = member(f, "GridControl1").DataSource
        ' The "2.5" typed as gross weight comes back with three decimals, "2.500".
        Assert.Equal({mstock, "8471.3000", "2.500"}, {mgrid.Rows(0)("stock_no"), mgrid.Rows(0)("tariff_no"), mgrid.Rows(0)("gross_weight").ToString})
        f.Close()
    End Sub

    ' Invoice Items: the inventory picker (ENTRY mode, owned by the entry) adds a located item as a line with its tariff rates and weights.
    <Fact>
    Public Sub Picker_adds_a_located_item_to_the_entry()
        main.musergroup = "ADMINISTRATOR"
        ' The next entry number comes from sp_sequence_entrynumber, so the inserted header does
        ' not collide with existing entries.
        Dim mentry As Integer = DataAccessLayer.generic_selecter(4, "sp_sequence_entrynumber", {}, {}).Rows(0)(0)
        Dim mstock = "IP" & (DateTime.Now.Ticks Mod 100000000).ToString
        sql("insert into data_entryheader (entry_no, transaction_type, default_currency, fob_xch_rate) values (@p0, 'ORIGINAL', 'USD', 2);" &
            " insert into cat_inventory (stock_no, item_name, package_code, tariff_no, gross_weight, net_weight, regime_code, cpc_code) values (@p1, 'HORSE', 'CT', '0101.2100', 500, 450, 'IM4', '4000')", mentry, mstock)
        Dim e As New FrmMain : e.Show()
        ' The private mentryNumber field is set so the entry form works on the header inserted
        ' above.
        GetType(FrmMain).GetField("mentryNumber", B).SetValue(e, mentry)
        member(e, "cbo_cat_currencies").EditValue = "USD" : member(e, "cbocurrency").EditValue = "USD" : member(e, "textexchrate").EditValue = 2D
        member(e, "textentrynumber").Text = mentry : member(e, "textregime").Text = "IM4" : member(e, "textcpc").Text = "4000"
        ' ENTRY mode with the entry form as owner is what makes BtnAttach add a line to that entry
        ' instead of editing the catalogue.
        Dim f As New FrmInventory With {.mcalling_mode = "ENTRY", .mshowEntryQtyInvoiced = True, .mlast_invoice = "INV-IP"}
        e.AddOwnedForm(f) : f.Show()
        member(f, "cbo_cat_currencies").EditValue = "USD"
        locate(f, mstock)
        member(f, "textinvoicequantity").EditValue = 2D : member(f, "textfobvalue").EditValue = 800D
        Dim mclose = boxes() : click(f, "BtnAttach") : mclose.Stop()
        Dim mline = sql("select stock_no, tariff_no, invoice_amount, gross_weight from data_entry_items where entry_no = @p0", mentry).Rows(0)
        ' The line's gross weight is quantity 2 × the item's 500 = 1000.000, and its invoice
        ' amount is the FOB 800 typed, not a value worked from the item.
        Assert.Equal({mstock, "0101.2100", "800.00", "1000.000"}, {mline(0), mline(1), mline(2).ToString, mline(3).ToString})
        e.Close()
    End Sub

    ' Product Editor: New Product saved, then saved again after its tariff is attached from the lookup: one row, with the second save's values.
    <Fact>
    Public Sub New_product_saved_twice_is_one_row_with_the_second_values()
        main.musergroup = "ADMINISTRATOR"
        Dim mstock = "IS" & (DateTime.Now.Ticks Mod 100000000).ToString
        Dim f As New FrmInventory : f.Show()
        click(f, "btnNew")
        member(f, "textstocknumber").Text = mstock : member(f, "textitemname").Text = "HORSE" : member(f, "texttariff_no").Text = "0101.2100"
        For Each mpick In {"cbo_cat_regime=IM4", "cbo_Cat_packagetype=CT", "cbo_cat_departments=GEN", "cbo_cat_category=GEN", "cbo_cat_warehouses=WH1", "cbo_cat_country=US", "lookupsupplier=SUP001"}
            member(f, mpick.Split("="c)(0)).EditValue = mpick.Split("="c)(1)
        Next
        ' The box closer runs through both saves and the tariff attach between them.
        Dim mclose = boxes() : click(f, "btnSave")
        member(f, "textitemname").Text = "LAPTOP"
        Dim t As New frmTariff With {.mmode = "INVENTORY"}
        f.AddOwnedForm(t) : t.Show()
        GetType(frmTariff).GetMethod("load_selected_item", B).Invoke(t, {"8471.3000"}) : click(t, "btnattach")
        click(f, "btnSave") : mclose.Stop()
        Dim mrows = sql("select item_name, tariff_no from cat_inventory where stock_no = @p0", mstock)
        ' A count of "1" shows the second save updated the row saved first; its name is the new
        ' LAPTOP and its tariff the attached 8471.3000 replacing 0101.2100.
        Assert.Equal({"1", "LAPTOP", "8471.3000"}, {mrows.Rows.Count.ToString, mrows.Rows(0)(0), mrows.Rows(0)(1)})
        f.Close()
    End Sub
End Class
