''' <summary>
''' Fills a two-line DataTable of item values, rates and taxes, binds it to the Xtraworksheet report
''' and renders it, then checks the text lines of all pages for the first item's line, its VIN on a
''' line of its own, a single RRD line and a totals line ending in 300.
''' </summary>
Public Class BuildGapsTests
    ' Reports ▾ Worksheet: each item line with its rates, the RRD/excise line where they apply, the VIN under a vehicle's description, and the US CIF total.
    <Fact>
    Public Sub Worksheet_prints_item_lines_rates_and_us_cif_total()
        Dim t As New DataTable
        For Each c In "line_number,tariff_no,description,vin_number,quantity,cif_value,calculation_mode,id_rate,id_taxes,rrd_mode,rrd_rate,rrd_taxes,rrd_description,et_rate,et_taxes,excise_mode,excise_rate,excise_taxes,excise_description,gst_rate,gst_taxes".Split(","c)
            t.Columns.Add(c, If(c Like "*_rate" OrElse c Like "*_taxes" OrElse c = "quantity" OrElse c = "cif_value", GetType(Decimal), GetType(String)))
        Next
        t.Rows.Add("1", "8703.23", "Toyota Corolla Sedan 1.8L", "JT123", 1D, 201.75D, "P", 0.45D, 90.79D, "P", 0.1D, 20.18D, "Env. levy", 0D, 0D, "P", 0D, 0D, "", 0.125D, 39.09D)
        t.Rows.Add("2", "6109.10", "T-shirts", "", 12D, 403.5D, "P", 0.2D, 80.7D, "P", 0D, 0D, "", 0.01D, 4.04D, "P", 0D, 0D, "", 0.125D, 61.03D)
        Dim r As New Entries.Xtraworksheet
        r.DataSource = t
        r.CreateDocument()
        Dim mlines = r.Pages.SelectMany(Function(p) p.Lines).ToList()
        ' Rates held as fractions, 0.45 and 0.125, must print as 45% and 12.5%, and the
        ' description must print without its "1.8L".
        Assert.Contains(mlines, Function(l) l.Contains("Toyota Corolla Sedan") AndAlso Not l.Contains("1.8L") AndAlso l.Contains("45%") AndAlso l.Contains("12.5%") AndAlso l Like "* 100*")
        Assert.Contains(mlines, Function(l) l.Trim() = "JT123")
        Assert.Equal(1, mlines.Where(Function(l) l.Contains("RRD: Env. levy")).Count())
        Assert.Contains(mlines, Function(l) l.StartsWith("Totals") AndAlso l Like "* 300")
    End Sub
End Class
