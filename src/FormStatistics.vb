' Lets the user pull customs payment and import statistics for a date range, then view or print
' them. On load, one startup call fills four lookup lists, and the check boxes unlock each lookup
' so it can act as a filter. Each date-mode button passes a mode name to compile_generic, which
' reads the date editors, check boxes and lookups, builds a two-statement SQL batch and returns a
' two-table DataSet; the button binds those tables to the two grids. The print buttons preview
' whichever grid they own, and the two bar buttons run separate queries that feed report classes
' instead of the grids.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Public Class FormStatistics
    Dim mselection_mode As String = ""

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub FormStatistics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Tables 1 to 4 of the startup result feed the supplier, importer, regime and tariff
        ' lookups in that order, so the stored procedure's result-set order must stay fixed; table
        ' 0 is not bound here.
        Dim dssearch As DataSet = utilities.sp_payment_statistics("STARTUP", Date.Today, Date.Today)

        ' Both date editors start at today, so running a query straight away covers a single day.
        datestarting.EditValue = Date.Today
        dateending.EditValue = Date.Today

        With Lookupsuppliers
            .Properties.DataSource = dssearch.Tables(1)
            .Properties.DisplayMember = "name"
            .Properties.ValueMember = "code"
            .Properties.NullText = ""
        End With

        With Lookupimporters
            .Properties.DataSource = dssearch.Tables(2)
            .Properties.DisplayMember = "name"
            .Properties.ValueMember = "code"
            .Properties.NullText = ""
        End With

        With Lookupregimes
            .Properties.DataSource = dssearch.Tables(3)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = ""
        End With

        With lookuptariff
            .Properties.DataSource = dssearch.Tables(4)
            .Properties.DisplayMember = "description"
            ' The tariff lookup keys on tariff_no rather than code, so its EditValue is the tariff
            ' number, which compile_generic shows next to the description.
            .Properties.ValueMember = "tariff_no"
            .Properties.NullText = ""
        End With

    End Sub

    ''' <summary>
    ''' Each filter check box only toggles whether its lookup can be edited; compile_generic reads
    ''' the check box itself, so an unchecked box ignores any value still selected in its lookup.
    ''' </summary>
    Private Sub checkimporters_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkimporters.CheckedChanged
        If checkimporters.Checked = True Then
            Lookupimporters.Properties.ReadOnly = False
        Else
            Lookupimporters.Properties.ReadOnly = True
        End If
    End Sub

    Private Sub checkregime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkregime.CheckedChanged
        If checkregime.Checked = True Then
            Lookupregimes.Properties.ReadOnly = False
        Else
            Lookupregimes.Properties.ReadOnly = True
        End If
    End Sub

    Private Sub checktariff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checktariff.CheckedChanged
        If checktariff.Checked = True Then
            lookuptariff.Properties.ReadOnly = False
        Else
            lookuptariff.Properties.ReadOnly = True
        End If
    End Sub
    ''' <summary>
    ''' Builds and runs the statistics query for one date mode. The mode name picks which date
    ''' column is range-filtered, compared case-insensitively through ToUpper, and each checked
    ''' filter adds a named-parameter condition to the first statement only. The result holds table
    ''' 0 from view_payment_statistics and table 1 from view_import_statistics.
    ''' </summary>
    Private Function compile_generic(ByVal mdate_selection_mode As String, _
      ByVal mscreen_output As Boolean) As DataSet

        Dim ds As DataSet
        Dim queryset1 As String = ""
        Dim extension As String
        Dim msupplier As String = ""
        Dim mimporter As String = ""
        Dim mregime As String = ""
        Dim mtariff As String = ""
        Dim paramfields() As String
        Dim paramvalues() As String  'value

        ' extension collects a readable description of the period and of every checked filter, in
        ' the same order the conditions are added.
        extension = "Details of imports for period where " & mdate_selection_mode & _
                   " falls between " & datestarting.Text & " to " & dateending.Text

        ' The fragment is held aside and appended after the date range, because the WHERE clause
        ' must start with the date condition for the leading "and" to be valid.
        If checksuppliers.Checked = True Then
            msupplier = " and supplier_code = @msupplier"
            extension += "  and Name of Supplier = " & Lookupsuppliers.Text
        End If

        If checkimporters.Checked = True Then
            mimporter = " and importer_code = @mimporter"
            extension += "  and Name of Importer = " & Lookupimporters.Text
        End If

        If checkregime.Checked = True Then
            mregime = " and regime_code = @mregime"
            extension += "  and Trade Regime = " & Lookupregimes.Text
        End If

        If checktariff.Checked = True Then
            mtariff = " and tariff_no = @mtariff"
            extension = extension & " and Tariff # and Description = " & lookuptariff.EditValue & " - " & lookuptariff.Text
        End If

        ' Dates are formatted by utilities.convert_date_to_string and spliced in as quoted
        ' literals; both ends of the range are inclusive (>= and <=).
        Dim startingdate, endingdate As String
        startingdate = utilities.convert_date_to_string(CDate(datestarting.EditValue))
        endingdate = utilities.convert_date_to_string(CDate(dateending.EditValue))
        ' Worked example: mode "Payment Date" with only suppliers checked gives "select * from
        ' view_payment_statistics where payment_date >= 'S' and payment_date <= 'E' and
        ' supplier_code = @msupplier;" followed by the import statement with the same payment_date
        ' range. Delivery maps to cargo_delivery and assessment to entry_assessed. Only these five
        ' mode names build a SELECT, and the buttons in this form pass exactly these.
        Select Case mdate_selection_mode.ToUpper
            Case "PAYMENT DATE"
                queryset1 = "select * from view_payment_statistics where payment_date >= '" & startingdate + "'"
                queryset1 = queryset1 & " and payment_date <=  '" & endingdate + "'"
            Case "DECLARATION DATE"
                queryset1 = "select * from view_payment_statistics where declaration_date >= '" & startingdate + "'"
                queryset1 = queryset1 & " and declaration_date <=  '" & endingdate + "'"
            Case "ARRIVAL DATE"
                queryset1 = "select * from view_payment_statistics where arrival_date >= '" & startingdate + "'"
                queryset1 = queryset1 & " and arrival_date <=  '" & endingdate + "'"
            Case "DELIVERY DATE"
                queryset1 = "select * from view_payment_statistics where cargo_delivery >= '" & startingdate + "'"
                queryset1 = queryset1 & " and cargo_delivery <=  '" & endingdate + "'"
            Case "ASSESSMENT DATE"
                queryset1 = "select * from view_payment_statistics where entry_assessed >= '" & startingdate + "'"
                queryset1 = queryset1 & " and entry_assessed <=  '" & endingdate + "'"
        End Select

        If checksuppliers.Checked = True Then
            queryset1 = queryset1 & msupplier
        End If
        If checkimporters.Checked = True Then
            queryset1 = queryset1 & mimporter
        End If
        If checkregime.Checked = True Then
            queryset1 = queryset1 & mregime
        End If

        If checktariff.Checked = True Then
            queryset1 = queryset1 & mtariff
        End If

        ' The semicolon separates the two statements, so the data layer returns one table per
        ' statement. The second statement repeats the date range but takes none of the supplier,
        ' importer, regime or tariff conditions.
        queryset1 = queryset1 & ";"
        Select Case mdate_selection_mode.ToUpper
            Case "PAYMENT DATE"
                queryset1 = queryset1 & "select * from view_import_statistics where payment_date >= '" & startingdate + "'"
                queryset1 = queryset1 & " and payment_date <=  '" & endingdate + "'"
            Case "DECLARATION DATE"
                queryset1 = queryset1 & "select * from view_import_statistics where declaration_date >= '" & startingdate + "'"
                queryset1 = queryset1 & " and declaration_date <=  '" & endingdate + "'"
            Case "ARRIVAL DATE"
                queryset1 = queryset1 & "select * from view_import_statistics where arrival_date >= '" & startingdate + "'"
                queryset1 = queryset1 & " and arrival_date <=  '" & endingdate + "'"
            Case "DELIVERY DATE"
                queryset1 = queryset1 & "select * from view_import_statistics where cargo_delivery >= '" & startingdate + "'"
                queryset1 = queryset1 & " and cargo_delivery <=  '" & endingdate + "'"
            Case "ASSESSMENT DATE"
                queryset1 = queryset1 & " select * from view_import_statistics where entry_assessed >= '" & startingdate + "'"
                queryset1 = queryset1 & " and entry_assessed <=  '" & endingdate + "'"
        End Select

        ' All four parameters are always sent, whether or not their condition is in the SQL, and
        ' names pair with values by position. Convert.ToString turns an empty lookup (Nothing)
        ' into an empty string.
        paramfields = {"msupplier", "mimporter", "mregime", "mtariff"}
        paramvalues = {Convert.ToString(Lookupsuppliers.EditValue), Convert.ToString(Lookupimporters.EditValue), Convert.ToString(Lookupregimes.EditValue), Convert.ToString(lookuptariff.EditValue)}
        ds = DataAccessLayer.generic_dataset(CommandType.Text, queryset1, paramfields, paramvalues)
        paramfields = Nothing
        paramvalues = Nothing
        Return ds

    End Function
    ''' <summary>
    ''' Table 0 decides the outcome. When the payment statement returns no rows, both grids are
    ''' cleared and both print buttons are disabled, even if the import statement found rows. The
    ''' same pattern repeats in the other date-mode buttons.
    ''' </summary>
    Private Sub btnpayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpayment.Click
        Dim ds As DataSet

        ds = compile_generic("PAYMENT DATE", checkdata.Checked)

        If ds.Tables(0).Rows.Count > 0 Then
            GridControl1.DataSource = ds.Tables(0)
            GridControl2.DataSource = ds.Tables(1)
            btnextract.Enabled = True
            btnexportimports.Enabled = True
        Else
            GridControl1.DataSource = Nothing
            GridControl2.DataSource = Nothing
            btnextract.Enabled = False
            btnexportimports.Enabled = False
        End If
    End Sub

    Private Sub btnarrival_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnarrival.Click
        Dim ds As DataSet

        ds = compile_generic("ARRIVAL DATE", checkdata.Checked)

        If ds.Tables(0).Rows.Count > 0 Then
            GridControl1.DataSource = ds.Tables(0)
            GridControl2.DataSource = ds.Tables(1)
            btnextract.Enabled = True
            btnexportimports.Enabled = True
        Else
            GridControl1.DataSource = Nothing
            GridControl2.DataSource = Nothing
            btnextract.Enabled = False
            btnexportimports.Enabled = False
        End If
    End Sub

    Private Sub checksuppliers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checksuppliers.CheckedChanged
        If checksuppliers.Checked = True Then
            Lookupsuppliers.Properties.ReadOnly = False
        Else
            Lookupsuppliers.Properties.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Previews GridControl1 on a landscape legal page. CreateDocument must run before
    ''' ShowPreviewDialog so the preview reflects the grid's current data. This button is enabled
    ''' only after a query returns payment rows.
    ''' </summary>
    Private Sub btnextract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnextract.Click
        PrintableComponentLink1.Component = Me.GridControl1
        PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.Legal
        PrintableComponentLink1.Landscape = True
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowPreviewDialog()
    End Sub

    ''' <summary>
    ''' Builds the data-entry performance report from one batch: a detail table and a four-row
    ''' summary drawn from the same filter, shown through xtraPerformance with an XtraSummary
    ''' subreport.
    ''' </summary>
    Private Sub performance_report()
        Dim ds As DataSet

        Dim dstart, dend, msql As String
        Dim paramfields() As String
        Dim paramvalues() As String

        dstart = utilities.convert_date_to_string(CDate(datestarting.EditValue))
        ' The end is pushed to the last second of the chosen day (end date plus one day minus one
        ' second), so timestamps during the final day still fall inside the range; an end of day D
        ' becomes D at 23:59:59, while the start stays at midnight.
        dend = utilities.convert_date_to_string(CDate(dateending.EditValue).Date.AddDays(1).AddSeconds(-1))

        msql = "select * from view_data_entry_performance "
        Dim dateselection As String = ""
        ' A row matches when any of four dates (drop-off, arrival, creation, assessment) lies in
        ' the range. The first pair is unbracketed, but AND binds tighter than OR, so it groups
        ' like the others.
        dateselection = " where actual_dropoff >= @mstarting_date and actual_dropoff <= @mending "
        dateselection &= " or (arrival_date >= @mstarting_date and arrival_date <= @mending) "
        dateselection &= " or (date_created >= @mstarting_date and date_created <= @mending) "
        dateselection &= " or (entry_assessed >= @mstarting_date and entry_assessed <= @mending) "
        msql = msql & dateselection & ";"
        ' The second statement stacks four aggregate rows with UNION ALL, one per interval column,
        ' each labelled by trans_type and computed over the same filter. Aggregates without GROUP
        ' BY give one row each, so the summary table always has four rows in this order.
        msql &= " SELECT 'Completion Time' as trans_type, max(interval_process) as maximum_rec, min(interval_process) as minimum_rec, "
        msql = msql & " avg(interval_process) as average_rec FROM(view_data_entry_performance) " & dateselection
        msql &= " union all "
        msql &= " SELECT 'Arrival to Submission Interval' as trans_type, max(interval_submission) as maximum_rec, min(interval_submission) as minimum_rec, "
        msql = msql & " avg(interval_submission) as average_rec FROM(view_data_entry_performance) " & dateselection
        msql &= " union all "
        msql &= " SELECT 'Submit/Approval Interval' as trans_type, max(interval_approval) as maximum_rec, min(interval_approval) as minimum_rec, "
        msql = msql & " avg(interval_approval) as average_rec FROM(view_data_entry_performance) " & dateselection
        msql &= " union all "
        msql &= " SELECT 'Submit/Delivery Date' as trans_type, max(interval_delivery) as maximum_rec, min(interval_delivery) as minimum_rec, "
        msql = msql & " avg(interval_delivery) as average_rec FROM view_data_entry_performance " & dateselection & ";"
        ' The two named parameters appear many times in the batch but are bound once by name.
        paramfields = {"mstarting_date", "mending"}
        paramvalues = {dstart, dend}
        ds = DataAccessLayer.generic_dataset(CommandType.Text, msql, paramfields, paramvalues)
        paramfields = Nothing
        paramvalues = Nothing
        'display report
        If ds.Tables(0).Rows.Count > 0 Then
            Dim xreport As New xtraPerformance
            xreport.xrreportperiod.Text = "Period Covered:" & datestarting.Text & " to " & dateending.Text
            ' The report receives the range back as dates parsed from the formatted strings, so
            ' mending carries the 23:59:59 end.
            xreport.mstarting = CDate(dstart)
            xreport.mending = CDate(dend)
            xreport.XrCustomer.Text = main.gcustomerName
            xreport.DataSource = ds.Tables(0)
            ' The subreport's own document is created before the main preview so that it is filled
            ' with the summary table.
            Dim xsummary As XtraSummary = CType(xreport.XrSubreport1.ReportSource, XtraSummary)
            xsummary.DataSource = ds.Tables(1)
            xsummary.CreateDocument()
            xreport.ShowPreviewDialog()
        Else
            MessageBox.Show("No Matching records were returned from this query.", "No Records", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub btndeclaration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndeclaration.Click
        Dim ds As DataSet

        ds = compile_generic("DECLARATION DATE", checkdata.Checked)

        If ds.Tables(0).Rows.Count > 0 Then
            GridControl1.DataSource = ds.Tables(0)
            GridControl2.DataSource = ds.Tables(1)
            btnextract.Enabled = True
            btnexportimports.Enabled = True
        Else
            GridControl1.DataSource = Nothing
            GridControl2.DataSource = Nothing
            btnextract.Enabled = False
            btnexportimports.Enabled = False
        End If

    End Sub

    Private Sub btndelivery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelivery.Click
        Dim ds As DataSet

        ds = compile_generic("DELIVERY DATE", checkdata.Checked)

        If ds.Tables(0).Rows.Count > 0 Then
            GridControl1.DataSource = ds.Tables(0)
            GridControl2.DataSource = ds.Tables(1)
            btnextract.Enabled = True
            btnexportimports.Enabled = True
        Else
            GridControl1.DataSource = Nothing
            GridControl2.DataSource = Nothing
            btnextract.Enabled = False
            btnexportimports.Enabled = False
        End If
    End Sub

    Private Sub btnassessment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnassessment.Click
        Dim ds As DataSet

        ds = compile_generic("ASSESSMENT DATE", checkdata.Checked)

        If ds.Tables(0).Rows.Count > 0 Then
            GridControl1.DataSource = ds.Tables(0)
            GridControl2.DataSource = ds.Tables(1)
            btnextract.Enabled = True
            btnexportimports.Enabled = True
        Else
            GridControl1.DataSource = Nothing
            GridControl2.DataSource = Nothing
            btnextract.Enabled = False
            btnexportimports.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same preview as btnextract, but for the import table in GridControl2.
    ''' </summary>
    Private Sub btnexportimports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexportimports.Click
        PrintableComponentLink1.Component = Me.GridControl2
        PrintableComponentLink1.PaperKind = System.Drawing.Printing.PaperKind.Legal
        PrintableComponentLink1.Landscape = True
        PrintableComponentLink1.CreateDocument()
        PrintableComponentLink1.ShowPreviewDialog()
    End Sub

    Private Sub BarButtonPerformance_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonPerformance.ItemClick
        performance_report()
    End Sub

    ''' <summary>
    ''' Previews the value of imports assessed in the range through XtraImports. This ignores the
    ''' filter check boxes and the grids.
    ''' </summary>
    Private Sub BarButtonImports_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonImports.ItemClick
        Dim ds As DataSet
        Dim dstart, dend, msql As String
        Dim paramfields() As String
        Dim paramvalues() As String

        Dim maxi As New XtraImports

        ' Dates are built as year-month-day without zero padding, so the fifth of March in year Y
        ' becomes "Y-3-5". They are compared against the date part of entry_assessed, which keeps
        ' the whole end day in range.
        dstart = CDate(datestarting.EditValue).Year & "-" & CDate(datestarting.EditValue).Month & "-" & CDate(datestarting.EditValue).Day

        dend = CDate(dateending.EditValue).Year & "-" & CDate(dateending.EditValue).Month & "-" & CDate(dateending.EditValue).Day
        msql = ""

        msql = msql & " select * from view_import_statistics where date(entry_assessed) >= '" & dstart + "'"
        msql = msql & " and date(entry_assessed) <=  '" & dend + "'"

        ' The query has no placeholders, so empty parameter arrays are passed.
        paramfields = {}
        paramvalues = {}
        ds = DataAccessLayer.generic_dataset(CommandType.Text, msql, paramfields, paramvalues)
        paramfields = Nothing
        paramvalues = Nothing
        maxi.Xrheading.Text = "Value of Imports Assessed for period " & datestarting.Text & " to " & dateending.Text
        ' The report is shown whatever the row count, since there is no empty-result check here.
        maxi.DataSource = ds.Tables(0)
        maxi.ShowPreviewDialog()
    End Sub
End Class
