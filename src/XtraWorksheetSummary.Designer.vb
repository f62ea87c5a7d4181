Imports System.Drawing
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraWorksheetSummary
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
        Me.PageHeader.Controls.AddRange({lbl("XrLabel1", 0, 0, 700, "WORKSHEET SUMMARY"), lbl("XrLabel2", 0, 25, 100, "Tariff #"),
            lbl("XrLabel3", 100, 25, 200, "Description"), lbl("XrLabel4", 300, 25, 90, "CIF Value"), lbl("XrLabel5", 390, 25, 80, "Import Duty"),
            lbl("XrLabel6", 470, 25, 70, "ET"), lbl("XrLabel7", 540, 25, 70, "RRD"), lbl("XrLabel8", 610, 25, 70, "Excise"), lbl("XrLabel9", 680, 25, 80, "GST")})
        Me.Detail.Controls.AddRange({col(0, 0, 100, "tariff_no", "", Nothing), col(100, 0, 200, "description", "", Nothing),
            col(300, 0, 90, "cif_value", "{0:n2}", Nothing), col(390, 0, 80, "id_taxes", "{0:n2}", Nothing), col(470, 0, 70, "et_taxes", "{0:n2}", Nothing),
            col(540, 0, 70, "rrd_taxes", "{0:n2}", Nothing), col(610, 0, 70, "excise_taxes", "{0:n2}", Nothing), col(680, 0, 80, "gst_taxes", "{0:n2}", Nothing)})
        Me.ReportFooter.Controls.AddRange({lbl("XrLabel10", 0, 5, 100, "Totals"), col(300, 5, 90, "cif_value", "{0:n2}", total()),
            col(390, 5, 80, "id_taxes", "{0:n2}", total()), col(470, 5, 70, "et_taxes", "{0:n2}", total()), col(540, 5, 70, "rrd_taxes", "{0:n2}", total()),
            col(610, 5, 70, "excise_taxes", "{0:n2}", total()), col(680, 5, 80, "gst_taxes", "{0:n2}", total())})
        Me.Bands.AddRange({Me.PageHeader, Me.Detail, Me.ReportFooter})
    End Sub
    Friend WithEvents PageHeader As PageHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents ReportFooter As ReportFooterBand
End Class
