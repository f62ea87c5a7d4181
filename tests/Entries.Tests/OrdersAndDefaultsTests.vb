Imports System.Reflection
Imports System.Windows.Forms
Imports Entries
Public Class OrdersAndDefaultsTests
    Private Shared Function member(ByVal f As Object, ByVal n As String) As Object
        Return f.GetType().GetProperty(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function
    Private Shared Sub handler(ByVal f As Object, ByVal n As String)
        f.GetType().GetMethod(n, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
    End Sub
    Private Shared Function sql(ByVal q As String, ParamArray v As Object()) As DataTable
        Return DataAccessLayer.generic_dataset(CommandType.Text, q, v.Select(Function(x, i) "@p" & i).ToArray, v.Select(Function(x) CStr(x)).ToArray).Tables.Cast(Of DataTable).FirstOrDefault
    End Function

    ' Purchase Orders: Create Order, Save Order, two items added, and the order shows again (header and items) in a new window; its total is 2 x 3 x 12.50.
    <Fact>
    Public Sub Purchase_order_is_saved_with_two_items_and_reopens()
        Dim mreference As String = "PO" & (DateTime.Now.Ticks Mod 100000000).ToString
        Dim f As New Entries.FormPurchaseOrders
        f.Show()
        member(f, "btnneworder").PerformClick()
        member(f, "textreference").Text = mreference
        member(f, "btnsaveorder").PerformClick()
        Dim morder As Integer = member(f, "textordernumber").EditValue
        Assert.True(morder > 0)
        For Each mstock As String In {"STK001", "STK002"}
            member(f, "textstocknumber").Text = mstock
            member(f, "textquantity").EditValue = 3
            member(f, "textprice").EditValue = 12.5D
            f.save_order_item("ADDITION")
        Next
        f.Close()
        Dim g As New Entries.FormPurchaseOrders
        g.Show()
        Dim mlist As DataTable = member(g, "GridControl2").DataSource
        member(g, "GridView3").FocusedRowHandle = mlist.Rows.IndexOf(mlist.Select("order_number = " & morder)(0))
        g.GetType().GetMethod("GridControl2_DoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {g, EventArgs.Empty})
        Assert.Equal(mreference, member(g, "textreference").Text)
        Assert.Equal(2, CType(member(g, "GridControl1").DataSource, DataTable).Rows.Count)
        Assert.Equal(75D, CDec(Entries.DataAccessLayer.get_total_purchase_order(morder).Tables(0).Rows(0)("total_purchases")))
        g.Close()
    End Sub

    ' Default Values: a changed value is saved (sp_cat_default_values MODIFY) and read back by the next load of the settings.
    <Fact>
    Public Sub Default_values_are_saved_and_read_back()
        Dim mcity As String = "CITY" & (DateTime.Now.Ticks Mod 100000000).ToString
        Dim f As New Entries.FrmDefaultValues
        f.Show()
        Dim mold As String = member(f, "textcity").Text
        member(f, "textcity").Text = mcity
        member(f, "btnSave").PerformClick()
        f.Close()
        Dim g As New Entries.FrmDefaultValues
        g.Show()
        Assert.Equal(mcity, member(g, "textcity").Text)
        member(g, "textcity").Text = mold
        member(g, "btnSave").PerformClick()
        g.Close()
    End Sub

    ' Purchase Orders: a line added under CAR, then one under MFN; the order saved again lists both; the first line opened
    ' (MFN still showing in the agreement box) shows and saves again under its own CAR.
    <Fact>
    Public Sub Purchase_order_line_keeps_its_agreement_when_saved_again()
        Dim f As New FormPurchaseOrders
        f.Show()
        member(f, "btnneworder").PerformClick()
        member(f, "btnsaveorder").PerformClick()
        Dim morder As Integer = member(f, "textordernumber").EditValue
        For Each mline In {({"STK001", "CAR"}), ({"STK002", "MFN"})}
            member(f, "textstocknumber").Text = mline(0)
            member(f, "textquantity").EditValue = 1
            member(f, "cbo_cat_agreements").EditValue = mline(1)
            f.save_order_item("ADDITION")
        Next
        member(f, "btnsaveorder").PerformClick()
        member(f, "GridView1").FocusedRowHandle = 0
        handler(f, "GridControl1_DoubleClick")
        Assert.Equal("CAR", member(f, "cbo_cat_agreements").EditValue)
        member(f, "btnsaveitem").PerformClick()
        f.Close()
        Assert.Equal("CAR", sql("select agreement_code from data_purchase_orders_items where order_number = @p0 and stock_no = @p1", morder, "STK001").Rows(0)(0))
    End Sub

    ' Entry > Purchase Orders: an order line received (2 x 10.00 of STK001) and included, Attach: Cancel in the invoice box keeps
    ' the order open and adds no line to the entry; Continue with invoice INV-PO adds the line to the entry and closes the order.
    <Fact>
    Public Sub Attaching_an_order_to_an_entry_waits_for_the_invoice_number()
        main.musergroup = "ADMINISTRATOR"
        Dim mentry As Integer = DataAccessLayer.generic_selecter(4, "sp_sequence_entrynumber", {}, {}).Rows(0)(0)
        sql("insert into data_entryheader (entry_no, transaction_type) values (@p0, @p1)", mentry, "ORIGINAL")
        Dim mmain As New FrmMain
        mmain.Show()
        GetType(FrmMain).GetField("mentryNumber", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(mmain, mentry)
        Dim f As New FormPurchaseOrders With {.mcalled_by = "ENTRY", .mentry_number = mentry}
        mmain.AddOwnedForm(f)
        f.Show()
        member(f, "btnneworder").PerformClick()
        member(f, "cboagreement").EditValue = "MFN"
        member(f, "btnsaveorder").PerformClick()
        member(f, "textstocknumber").Text = "STK001" : member(f, "texttariffnumber").Text = "8471.3000"
        member(f, "textquantity").EditValue = 2 : member(f, "textreceived").EditValue = 2 : member(f, "textprice").EditValue = 10D
        f.save_order_item("ADDITION")
        member(f, "btnsaveorder").PerformClick()
        handler(f, "btninclude_Click")
        ' Answers the invoice box with the button named in manswer (and the invoice number for Continue); closes any other box.
        Dim manswer As String = "btncancel", t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each x In Application.OpenForms.Cast(Of Form).Where(Function(y) y.Modal).ToList
                                   If TypeOf x Is FormGetInvoice Then
                                       If manswer = "btncontinue" Then member(x, "textinvoicenumber").Text = "INV-PO"
                                       member(x, manswer).PerformClick()
                                   Else
                                       x.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            handler(f, "BtnAttach_Click")
            Assert.False(f.IsDisposed)
            Assert.Empty(sql("select line_number from data_entry_items where entry_no = @p0", mentry).Rows)
            manswer = "btncontinue"
            handler(f, "BtnAttach_Click")
            Assert.True(f.IsDisposed)
        Finally
            t.Stop() : f.Close() : mmain.Close()
        End Try
        Assert.Equal({"STK001", "INV-PO"}, sql("select stock_no, invoice_number from data_entry_items where entry_no = @p0", mentry).Rows.Cast(Of DataRow).Single().ItemArray)
    End Sub

    ' Default Values with no settings row stored (a new installation): the form still loads and opens.
    <Fact>
    Public Sub Default_values_open_when_none_are_stored()
        sql("create table saved_default_values as select * from cat_default_values; delete from cat_default_values")
        Dim f As New FrmDefaultValues
        Try
            f.Show()
            Assert.True(f.Visible)
        Finally
            ' Disposed and its messages handled, so a form whose Load failed leaves no trace for the dialogs of later tests.
            f.Dispose() : Application.DoEvents()
            sql("insert into cat_default_values select * from saved_default_values; drop table saved_default_values")
        End Try
    End Sub
End Class
