Imports System.Reflection
Imports System.Windows.Forms
Public Class ReportsTests
    ''' <summary>
    ''' Builds a DataTable from a comma list of column names and one array per row. Each column
    ''' takes its type from the value at the same position in the first row, so that row needs one
    ''' non-Nothing value per column, and later rows must hold matching types.
    ''' </summary>
    Private Shared Function rows(ByVal cols As String, ParamArray values As Object()()) As DataTable
        Dim t As New DataTable
        For Each c In cols.Split(","c)
            ' The column count before the add is the index of the column being added, e.g. 0 for
            ' the first name.
            t.Columns.Add(c, values(0)(t.Columns.Count).GetType())
        Next
        For Each v In values
            t.Rows.Add(v)
        Next
        Return t
    End Function

    ''' <summary>
    ''' Renders the report and joins every page's lines with line feeds, so the assertions can
    ''' search the printed output as plain text.
    ''' </summary>
    Private Shared Function text_of(ByVal r As DevExpress.XtraReports.UI.XtraReport) As String
        ' Pages is filled by CreateDocument, so it must run before Pages is read.
        r.CreateDocument()
        Return String.Join(vbLf, r.Pages.SelectMany(Function(p) p.Lines))
    End Function

    ' Reports ▾ Worksheet Summary: one line per tariff group of SUMMARIZE and the totals of each duty.
    <Fact>
    Public Sub Worksheet_summary_prints_each_group_and_the_totals()
        Dim r As New Entries.XtraWorksheetSummary
        Dim ds As New DataSet
        ' The expected totals are the column sums: cif_value 1100 + 550 = 1,650.00, id_taxes
        ' 110.00, et_taxes 5.50, gst_taxes 137.5 + 82.5 = 220.00.
        ds.Tables.Add(rows("tariff_no,description,cif_value,id_taxes,et_taxes,rrd_taxes,excise_taxes,gst_taxes",
            {"8471.30", "Computers", 1100D, 0D, 0D, 0D, 0D, 137.5D}, {"6109.10", "T-shirts", 550D, 110D, 5.5D, 0D, 0D, 82.5D}))
        r.DataSource = ds
        Dim mlines = text_of(r).Split(vbLf(0))
        Assert.Contains(mlines, Function(l) l.StartsWith("8471.30") AndAlso l.Contains("1,100.00") AndAlso l.Contains("137.50"))
        ' Splitting on spaces with empty entries removed makes the check ignore column spacing, so
        ' only the word and the six figures in column order must match.
        Dim mtotal = mlines.Single(Function(l) l.StartsWith("Totals")).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal({"Totals", "1,650.00", "110.00", "5.50", "0.00", "0.00", "220.00"}, mtotal)
    End Sub

    ' Reports ▾ Worksheet (EPZ): the expense and duties subreports print with their totals; revenue loss only once the caller shows it.
    <Fact>
    Public Sub Cmz_worksheet_prints_its_subreports()
        Dim r As New Entries.XtraCMZWorksheet
        Dim member = Function(n As String) r.GetType().GetProperty(n, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(r)
        r.DataSource = rows("line_number,tariff_no,description,quantity,line_fob,cif_value,id_taxes,gst_taxes", {1, "8471.30", "Laptop", 2D, 1000D, 1100D, 0D, 137.5D})
        ' Expected expense total 150.00 is local_value 120 + 30, not insurance.
        member("XrSubreport1").ReportSource.DataSource = rows("description,currency,insurance,local_value", {"FREIGHT", "USD", 60D, 120D}, {"INSURANCE", "USD", 15D, 30D})
        member("XrSubreport2").ReportSource.DataSource = rows("description,amount", {"Import Duty", 0D}, {"GST", 137.5D})
        member("XrSubreport3").ReportSource.DataSource = rows("line_total,original_taxes,taxes", {50D, 187.5D, 137.5D})
        Dim mtext = text_of(r)
        Assert.Matches("Total Expenses +150\.00", mtext)
        Assert.Matches("Total Duties and Taxes +137\.50", mtext)
        ' The third subreport prints nothing until it is made visible, which is the caller's part.
        Assert.DoesNotContain("Revenue Loss", mtext)
        member("XrSubreport3").Visible = True
        ' Rendering again rebuilds the document, so the now-visible subreport adds the line_total
        ' of 50.
        Assert.Matches("Total Revenue Loss +50\.00", text_of(r))
    End Sub

    ' Reports ▾ Out of Charge Note: the package count is printed in words on both copies of the note.
    <Fact>
    Public Sub Out_of_charge_note_prints_the_package_count_in_words()
        main.musergroup = "ADMINISTRATOR"
        Dim f As New Entries.FrmMain
        f.Show()
        Dim member = Function(n As String) f.GetType().GetProperty(n, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(f)
        member("LineItemGridControl").DataSource = rows("line_number", {1})
        For Each mcase In {({1000000, "one million"}), ({18, "eighteen"})}
            member("texttotal_packages").EditValue = mcase(0)
            ' Open forms are noted first, so the preview opened by the handler is the single new
            ' form left by Except.
            Dim mopen = Application.OpenForms.Cast(Of Form).ToList()
            f.GetType().GetMethod("BarButtonOutofCharge_ItemClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {Nothing, Nothing})
            Dim mpreview = Application.OpenForms.Cast(Of Form).Except(mopen).Single()
            Dim mtext = mpreview.Controls(0).Text
            mpreview.Close()
            ' (?m) lets $ match at each line end; the words must appear twice on one line, once
            ' per copy, the second at its end, with \r? allowing CRLF line ends.
            Assert.Matches("(?m)in words " & mcase(1) & " .* in words " & mcase(1) & "\r?$", mtext)
        Next
        f.Close()
    End Sub
End Class
