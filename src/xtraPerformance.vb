''' <summary>
''' Fills the detail rows of a performance report. Each BeforePrint handler copies one column of the
''' current row into its label. Four check-mark cells tick a row when its date falls inside the
''' period set by the public fields mstarting and mending, so a caller must set both before
''' printing. The entry-number handler also counts the rows it prints and adds each non-null
''' interval column into running totals kept in the class fields.
''' </summary>
Public Class xtraPerformance
    Dim mbiggest As Double = 0
    Dim msmallest As Double = 0
    Dim maverage As Double = 0
    ''' <summary>
    ''' Counts the rows that pass through the entry-number label, held as a Double like the totals
    ''' below.
    ''' </summary>
    Dim mcounter As Double = 0
    ''' <summary>
    ''' Running sums of the four interval columns. Only XrEntryNo_BeforePrint adds to them, and
    ''' nothing in this class resets them, so a second print from the same instance keeps adding on.
    ''' </summary>
    Dim mprocess As Double = 0
    Dim msubmission As Double = 0
    Dim mapproval As Double = 0
    Dim mdelivery As Double = 0

    ''' <summary>
    ''' Period bounds read by every check-mark handler on every row; both ends are inclusive.
    ''' </summary>
    Public mstarting As Date
    Public mending As Date

    Private Sub XrEntryNo_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrEntryNo.BeforePrint
        ' Joins entry_no and entry_code with a hyphen, so 15 and A print as "15-A"; a DBNull in
        ' either prints as an empty part because DBNull's ToString is an empty string.
        XrEntryNo.Text = GetCurrentColumnValue("entry_no").ToString + "-" + GetCurrentColumnValue("entry_code").ToString
        mcounter += 1

        ' Null intervals are skipped, so such a row still counts in mcounter but adds nothing to
        ' that total; for example, process intervals of 3 and null over two rows leave mprocess at
        ' 3 and mcounter at 2.
        If Not IsDBNull(GetCurrentColumnValue("interval_process")) Then mprocess += GetCurrentColumnValue("interval_process")
        If Not IsDBNull(GetCurrentColumnValue("interval_submission")) Then msubmission += GetCurrentColumnValue("interval_submission")
        If Not IsDBNull(GetCurrentColumnValue("interval_approval")) Then mapproval += GetCurrentColumnValue("interval_approval")
        If Not IsDBNull(GetCurrentColumnValue("interval_delivery")) Then mdelivery += GetCurrentColumnValue("interval_delivery")

    End Sub

    Private Sub xrsupplier_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrsupplier.BeforePrint
        Me.xrsupplier.Text = GetCurrentColumnValue("supplier")
    End Sub

    Private Sub xrdatearrived_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrdatearrived.BeforePrint
        ' The raw value goes straight into Text through implicit conversion, so the shown format
        ' is VB's default date-to-string form.
        Me.xrdatearrived.Text = GetCurrentColumnValue("arrival_date")


    End Sub

    Private Sub xrdatereceived_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrdatereceived.BeforePrint
        Me.xrdatereceived.Text = GetCurrentColumnValue("document_date")
    End Sub

    Private Sub xrdateprocessed_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrdateprocessed.BeforePrint
        Me.xrdateprocessed.Text = GetCurrentColumnValue("date_created")
    End Sub

    Private Sub xrdatesubmitted_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrdatesubmitted.BeforePrint
        Me.xrdatesubmitted.Text = GetCurrentColumnValue("actual_dropoff")


    End Sub

    Private Sub xrdateapproved_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrdateapproved.BeforePrint
        Me.xrdateapproved.Text = GetCurrentColumnValue("assessment_date")
    End Sub

    Private Sub xrarrival_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrarrival.BeforePrint
        ' For a March period, an arrival on 31 March gets a tick and one on 1 April gets an empty
        ' cell.
        If GetCurrentColumnValue("arrival_date") >= mstarting And GetCurrentColumnValue("arrival_date") <= mending Then
            Me.xrarrival.Text = "✓"
        Else
            Me.xrarrival.Text = ""

        End If
    End Sub

    Private Sub xrnew_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrnew.BeforePrint
        If GetCurrentColumnValue("date_created") >= mstarting And GetCurrentColumnValue("date_created") <= mending Then
            Me.xrnew.Text = "✓"
        Else
            Me.xrnew.Text = ""

        End If
    End Sub

    Private Sub xrsubmitted_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrsubmitted.BeforePrint
        ' AndAlso stops at the null test, so a row with no actual_dropoff gets an empty cell
        ' instead of comparing DBNull with the bounds.
        If Not IsDBNull(GetCurrentColumnValue("actual_dropoff")) AndAlso GetCurrentColumnValue("actual_dropoff") >= mstarting AndAlso GetCurrentColumnValue("actual_dropoff") <= mending Then
            Me.xrsubmitted.Text = "✓"
        Else
            Me.xrsubmitted.Text = ""

        End If
    End Sub

    Private Sub xrapproved_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrapproved.BeforePrint
        ' Same rule as the submitted cell, applied to assessment_date.
        If Not IsDBNull(GetCurrentColumnValue("assessment_date")) AndAlso GetCurrentColumnValue("assessment_date") >= mstarting AndAlso GetCurrentColumnValue("assessment_date") <= mending Then
            Me.xrapproved.Text = "✓"
        Else
            Me.xrapproved.Text = ""

        End If
    End Sub

    Private Sub xrintervalprocess_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrintervalprocess.BeforePrint
        ' Shows the same per-row value that XrEntryNo_BeforePrint adds into mprocess.
        Me.xrintervalprocess.Text = GetCurrentColumnValue("interval_process")
    End Sub

    Private Sub xrintervalsubmission_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrintervalsubmission.BeforePrint
        Me.xrintervalsubmission.Text = GetCurrentColumnValue("interval_submission")
    End Sub

    Private Sub xrintervalapproval_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrintervalapproval.BeforePrint
        Me.xrintervalapproval.Text = GetCurrentColumnValue("interval_approval")
    End Sub

    Private Sub xrintervaldelivery_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrintervaldelivery.BeforePrint
        Me.xrintervaldelivery.Text = GetCurrentColumnValue("interval_delivery")
    End Sub

    Private Sub xrdatedelivered_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrdatedelivered.BeforePrint
        ' cargo_delivery is only displayed; no check-mark cell or total in this class reads it.
        Me.xrdatedelivered.Text = GetCurrentColumnValue("cargo_delivery")

    End Sub

End Class
