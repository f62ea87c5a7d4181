Imports System.Drawing
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCostSheetSummary
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub InitializeComponent()
        Dim lbl = Function(n As String, x As Integer, y As Integer, w As Integer, t As String) New DevExpress.XtraReports.UI.XRLabel With {.Name = n, .Location = New Point(x, y), .Size = New Size(w, 18), .Text = t}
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
        Me.ReportFooter = New ReportFooterBand With {.Name = "ReportFooter", .Height = 60}
        Me.xrlabel = lbl("xrlabel", 0, 0, 700, "")
        Me.PageHeader.Controls.AddRange({Me.xrlabel, lbl("XrLabel1", 0, 25, 100, "Stock #"), lbl("XrLabel2", 100, 25, 190, "Description"),
            lbl("XrLabel3", 290, 25, 60, "Qty"), lbl("XrLabel4", 350, 25, 90, "US CIF"), lbl("XrLabel5", 440, 25, 90, "Local CIF"),
            lbl("XrLabel6", 530, 25, 90, "Taxes"), lbl("XrLabel7", 620, 25, 90, "Local Cost"), lbl("XrLabel8", 710, 25, 90, "Total Cost"),
            lbl("XrLabel9", 800, 25, 80, "Unit Cost")})
        Me.Detail.Controls.AddRange({col(0, 0, 100, "stock_no", "", Nothing), col(100, 0, 190, "description", "", Nothing),
            col(290, 0, 60, "quantity", "{0:n0}", Nothing), col(350, 0, 90, "us_cif", "{0:n2}", Nothing), col(440, 0, 90, "cif_local", "{0:n2}", Nothing),
            col(530, 0, 90, "taxes", "{0:n2}", Nothing), col(620, 0, 90, "local_cost", "{0:n2}", Nothing), col(710, 0, 90, "total_cost", "{0:n2}", Nothing),
            col(800, 0, 80, "unit_cost", "{0:n2}", Nothing)})
        Me.XtraAdditionalSummary1 = New Entries.XtraAdditionalSummary
        Me.XrSubreport1 = New XRSubreport With {.Name = "XrSubreport1", .Location = New Point(0, 30), .Size = New Size(400, 20), .ReportSource = Me.XtraAdditionalSummary1}
        Me.ReportFooter.Controls.AddRange({lbl("XrLabel10", 0, 5, 100, "Totals"), col(350, 5, 90, "us_cif", "{0:n2}", total()),
            col(440, 5, 90, "cif_local", "{0:n2}", total()), col(530, 5, 90, "taxes", "{0:n2}", total()), col(620, 5, 90, "local_cost", "{0:n2}", total()),
            col(710, 5, 90, "total_cost", "{0:n2}", total()), Me.XrSubreport1})
        Me.Bands.AddRange({Me.PageHeader, Me.Detail, Me.ReportFooter})
        Me.Landscape = True
    End Sub
    Friend WithEvents PageHeader As PageHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents xrlabel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrSubreport1 As XRSubreport
    Private WithEvents XtraAdditionalSummary1 As Entries.XtraAdditionalSummary
End Class
