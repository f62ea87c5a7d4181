Imports System.Drawing
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraImports
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub InitializeComponent()
        Dim lbl = Function(n As String, x As Integer, y As Integer, w As Integer, t As String) New XRLabel With {.Name = n, .Location = New Point(x, y), .Size = New Size(w, 18), .Text = t}
        Dim col = Function(x As Integer, y As Integer, w As Integer, m As String, f As String, s As XRSummary)
                      Dim l = lbl("xr" & m & If(s Is Nothing, "", "_total"), x, y, w, "")
                      l.DataBindings.Add(New XRBinding("Text", Nothing, m, f))
                      l.Summary = s
                      If f.Contains(":n") Then l.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
                      Return l
                  End Function
        Dim total = Function() New XRSummary With {.Running = SummaryRunning.Report}
        Me.PageHeader = New PageHeaderBand With {.Name = "PageHeader", .Height = 50}
        Me.Detail = New DetailBand With {.Name = "Detail", .Height = 18}
        Me.ReportFooter = New ReportFooterBand With {.Name = "ReportFooter", .Height = 25}
        Me.Xrheading = lbl("Xrheading", 0, 0, 800, "")
        Me.PageHeader.Controls.AddRange({Me.Xrheading, lbl("XrLabel1", 0, 25, 70, "Entry #"), lbl("XrLabel2", 70, 25, 50, "Part"),
            lbl("XrLabel3", 120, 25, 180, "Supplier"), lbl("XrLabel4", 300, 25, 110, "Invoice #"), lbl("XrLabel5", 410, 25, 70, "Regime"),
            lbl("XrLabel6", 480, 25, 100, "CIF Value"), lbl("XrLabel7", 580, 25, 100, "Total Taxes"), lbl("XrLabel8", 680, 25, 90, "Assessed")})
        Me.Detail.Controls.AddRange({col(0, 0, 70, "entry_no", "", Nothing), col(70, 0, 50, "entry_code", "", Nothing),
            col(120, 0, 180, "supplier", "", Nothing), col(300, 0, 110, "invoice_number", "", Nothing), col(410, 0, 70, "regime", "", Nothing),
            col(480, 0, 100, "cif_value", "{0:n2}", Nothing), col(580, 0, 100, "total_taxes", "{0:n2}", Nothing),
            col(680, 0, 90, "entry_assessed", "{0:dd/MM/yyyy}", Nothing)})
        Me.ReportFooter.Controls.AddRange({lbl("XrLabel9", 0, 5, 120, "Totals"), col(480, 5, 100, "cif_value", "{0:n2}", total()),
            col(580, 5, 100, "total_taxes", "{0:n2}", total())})
        Me.Bands.AddRange({Me.PageHeader, Me.Detail, Me.ReportFooter})
        Me.Landscape = True
    End Sub
    Friend WithEvents PageHeader As PageHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents Xrheading As XRLabel
End Class
