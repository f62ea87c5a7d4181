''' <summary>
''' Builds a worksheet report that numbers each printed row, fills its labels from the current row's
''' columns, and adds the row's five amounts into a CIF value. The three BeforePrint handlers share
''' the counter and running totals held in fields. The report-level handler zeroes them, each detail
''' row adds to them, and the totals handler writes them out. The totals are complete only if the
''' totals label prints after every row.
''' </summary>
Public Class XtraPOWorkSheet

    Private mcounter As Integer = 0
    ''' <summary>
    ''' Holds only the latest row's CIF sum, which feeds both that row's label and mtotalcif.
    ''' </summary>
    Private mcif_value As Decimal = 0
    Private mtotalfob As Decimal = 0
    Private mtotalimport As Decimal = 0
    Private mtotalgst As Decimal = 0
    Private mtotalet As Decimal = 0
    Private mtotalrrd As Decimal = 0
    Private mtotalcif As Decimal = 0

    ''' <summary>
    ''' Runs once per row as it prints, so the item number and totals count each printed row exactly
    ''' once.
    ''' </summary>
    Private Sub xritemnumber_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xritemnumber.BeforePrint

        'Item Number
        mcounter += 1
        xritemnumber.Text = CStr(mcounter)

        'Stock Number
        xrstocknumber.Text = CStr(GetCurrentColumnValue("stock_no"))

        'Quantity
        xrquantity.Text = CStr(GetCurrentColumnValue("quantity"))

        'Description of Item
        xrdescription.Text = CStr(GetCurrentColumnValue("item_name"))

        'FOB Value
        xrfobvalue.Text = CStr(GetCurrentColumnValue("extended"))

        'Import Duty
        xrimportduty.Text = CStr(GetCurrentColumnValue("import_duty"))

        'GST
        xrgst.Text = CStr(GetCurrentColumnValue("gst"))

        'ET
        xret.Text = CStr(GetCurrentColumnValue("et"))

        'RRD
        xrrrd.Text = CStr(GetCurrentColumnValue("rrd"))

        'CIF Value
        mcif_value = GetCurrentColumnValue("extended") + GetCurrentColumnValue("import_duty") + GetCurrentColumnValue("gst") + GetCurrentColumnValue("et") + GetCurrentColumnValue("rrd")
        ' For example, extended 100, import_duty 10, gst 5, et 2 and rrd 3 give a CIF value of
        ' 120.
        xrcifvalue.Text = CStr(mcif_value)

        'Workout the totals.
        mtotalfob = mtotalfob + GetCurrentColumnValue("extended")
        mtotalimport = mtotalimport + GetCurrentColumnValue("import_duty")
        mtotalgst = mtotalgst + GetCurrentColumnValue("gst")
        mtotalet = mtotalet + GetCurrentColumnValue("et")
        mtotalrrd = mtotalrrd + GetCurrentColumnValue("rrd")
        mtotalcif = mtotalcif + mcif_value
    End Sub

    ''' <summary>
    ''' Fills all six totals labels from this one event, showing whatever the detail rows have
    ''' summed by the time this label prints.
    ''' </summary>
    Private Sub xrtotalfob_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrtotalfob.BeforePrint
        xrtotalfob.Text = CStr(mtotalfob)
        xrtotalimport.Text = CStr(mtotalimport)
        xrtotalet.Text = CStr(mtotalet)
        xrtotalgst.Text = CStr(mtotalgst)
        xrtotalcif.Text = CStr(mtotalcif)
        xrtotalrrd.Text = CStr(mtotalrrd)
    End Sub

    ''' <summary>
    ''' The report prints before any band each time the document is built, so the numbering and
    ''' running totals start again from zero.
    ''' </summary>
    Private Sub XtraPOWorkSheet_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        mcounter = 0
        mcif_value = 0
        mtotalfob = 0
        mtotalimport = 0
        mtotalgst = 0
        mtotalet = 0
        mtotalrrd = 0
        mtotalcif = 0
    End Sub
End Class
