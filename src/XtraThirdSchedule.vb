''' <summary>
''' Fills the report's cells one data row at a time: just before each cell prints, its handler reads
''' one named column from the row being rendered and writes that value as the cell's text. The
''' handlers share no state, and each one depends only on the current row, so the order in which the
''' engine prints the cells does not matter.
''' </summary>
Public Class XtraThirdSchedule

    Private Sub XrQuantity_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrQuantity.BeforePrint
        ' CStr turns Nothing into Nothing, which leaves the cell blank, but a database null
        ' (DBNull) makes the conversion throw; every handler below behaves the same way.
        Me.XrQuantity.Text = CStr(Me.GetCurrentColumnValue("quantity"))
    End Sub

    Private Sub xrdescription_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrdescription.BeforePrint
        Me.xrdescription.Text = CStr(Me.GetCurrentColumnValue("description"))
    End Sub

    Private Sub xramount_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xramount.BeforePrint
        Me.xramount.Text = CStr(Me.GetCurrentColumnValue("amount"))
    End Sub

    Private Sub xrtruelanded_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrtruelanded.BeforePrint
        Me.xrtruelanded.Text = CStr(Me.GetCurrentColumnValue("true_landed"))
    End Sub

    Private Sub Xrwholesale_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Xrwholesale.BeforePrint
        ' This cell shows the control_wholesale column, while Xrwholesaleprice shows
        ' max_wholesale.
        Me.Xrwholesale.Text = CStr(Me.GetCurrentColumnValue("control_wholesale"))
    End Sub

    Private Sub xrretail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrretail.BeforePrint
        Me.xrretail.Text = CStr(Me.GetCurrentColumnValue("control_retail"))
    End Sub

    Private Sub xrretailprice_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrretailprice.BeforePrint
        ' The column read here is max_retail, not control_retail, which xrretail shows.
        Me.xrretailprice.Text = CStr(Me.GetCurrentColumnValue("max_retail"))
    End Sub

    Private Sub xrlandedcost_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrlandedcost.BeforePrint
        ' The landed_cost column is separate from true_landed, which xrtruelanded prints.
        Me.xrlandedcost.Text = CStr(Me.GetCurrentColumnValue("landed_cost"))
    End Sub

    Private Sub Xrwholesaleprice_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Xrwholesaleprice.BeforePrint
        Me.Xrwholesaleprice.Text = CStr(Me.GetCurrentColumnValue("max_wholesale"))
    End Sub
End Class
