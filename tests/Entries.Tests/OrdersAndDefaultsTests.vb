Imports System.Reflection
Public Class OrdersAndDefaultsTests
    Private Shared Function member(ByVal f As Object, ByVal n As String) As Object
        Return f.GetType().GetProperty(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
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
End Class
