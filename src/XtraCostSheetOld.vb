' Fills a cost-sheet report one detail row at a time and keeps running sums for a totals row. The
' quantity label's BeforePrint handler copies each column of the current data row into its label
' and adds the money columns into the class-level sum fields. The totals handler then writes those
' sums out, so it only shows complete figures once every detail row has printed.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Public Class XtraCostSheetOld

    ' For Sums
    Dim mfob_value As Decimal = 0
    Dim mcif_value As Decimal = 0
    Dim madditional_cost As Decimal = 0
    Dim mexchange_rate As Decimal = 0
    Dim madjusted_cost As Decimal = 0
    Dim mid_duties As Decimal = 0
    Dim mrrd_duties As Decimal = 0
    Dim menv_duties As Decimal = 0
    Dim mgst_duties As Decimal = 0
    Dim mexc_duties As Decimal = 0
    Dim mshipment_cost As Decimal = 0

    ''' <summary>
    ''' Runs for every detail row, so it handles both the display of the row and the summing for it.
    ''' </summary>
    Private Sub xrquantity_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrquantity.BeforePrint
        ' Joining with an empty string turns a missing value into blank text.
        xrquantity.Text = GetCurrentColumnValue("quantity") & ""
        xrstocknumber.Text = GetCurrentColumnValue("stock_number") & ""
        xritemname.Text = GetCurrentColumnValue("item_name") & ""
        xrvaluefob.Text = CStr(GetCurrentColumnValue("value_fob"))
        xrvaluecif.Text = CStr(GetCurrentColumnValue("value_cif"))
        xraddl.Text = CStr(GetCurrentColumnValue("additional_cost"))
        xrlossofexchange.Text = CStr(GetCurrentColumnValue("exchange_rate"))
        xradjusted.Text = CStr(GetCurrentColumnValue("adjusted_cost"))
        xridrate.Text = CStr(GetCurrentColumnValue("id_rate"))
        xridtaxes.Text = CStr(GetCurrentColumnValue("id_duties"))
        xrrrdtaxes.Text = CStr(GetCurrentColumnValue("rrd_duties"))
        xrettaxes.Text = CStr(GetCurrentColumnValue("env_duties"))
        xrgsttaxes.Text = CStr(GetCurrentColumnValue("gst_duties"))
        xrexcisetaxes.Text = CStr(GetCurrentColumnValue("exc_duties"))
        xrshipmentcost.Text = CStr(GetCurrentColumnValue("shipment_cost"))
        xrunitcost.Text = CStr(GetCurrentColumnValue("unit_cost"))
        xrsuggested.Text = CStr(GetCurrentColumnValue("suggested_wholesale"))
        xrinbond.Text = CStr(GetCurrentColumnValue("inbond_cost"))
        xrpreviouscost.Text = CStr(GetCurrentColumnValue("local_cost"))

        ' The Object column values are converted to Decimal implicitly, e.g. value_fob of 100.50
        ' then 20 makes mfob_value 120.50.
        mfob_value += GetCurrentColumnValue("value_fob")
        mcif_value += GetCurrentColumnValue("value_cif")
        madditional_cost += GetCurrentColumnValue("additional_cost")
        mexchange_rate += GetCurrentColumnValue("exchange_rate")
        madjusted_cost += GetCurrentColumnValue("adjusted_cost")
        mid_duties += GetCurrentColumnValue("id_duties")
        mrrd_duties += GetCurrentColumnValue("rrd_duties")
        menv_duties += GetCurrentColumnValue("env_duties")
        mgst_duties += GetCurrentColumnValue("gst_duties")
        mexc_duties += GetCurrentColumnValue("exc_duties")
        mshipment_cost += GetCurrentColumnValue("shipment_cost")
    End Sub

    ''' <summary>
    ''' Decimal sums are converted to text implicitly, using the current culture's number format.
    ''' </summary>
    Private Sub xrtotalfob_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrtotalfob.BeforePrint
        xrtotalfob.Text = mfob_value
        xrtotalcif.Text = mcif_value
        xrtotalexchange.Text = mexchange_rate
        xrtotaladditional.Text = madditional_cost
        xrtotaladjusted.Text = madjusted_cost
        xrtotal_id.Text = mid_duties
        xrtotal_rrd.Text = mrrd_duties
        xrtotal_et.Text = menv_duties
        xrtotal_gst.Text = mgst_duties
        xrtotal_ex.Text = mexc_duties
        xrtotal_shipment.Text = mshipment_cost
    End Sub
End Class
