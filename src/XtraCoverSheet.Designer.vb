Imports System.Drawing
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCoverSheet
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
        Me.ReportHeader = New ReportHeaderBand With {.Name = "ReportHeader", .Height = 150}
        Me.Detail = New DetailBand With {.Name = "Detail", .Height = 18}
        Me.ReportFooter = New ReportFooterBand With {.Name = "ReportFooter", .Height = 25}
        Me.xrentrynumber = lbl("xrentrynumber", 130, 25, 150, "")
        Me.ReportHeader.Controls.AddRange({lbl("XrLabel1", 0, 0, 650, "ENTRY COVER SHEET"), lbl("XrLabel2", 0, 25, 130, "Entry #"), Me.xrentrynumber,
            lbl("XrLabel3", 0, 45, 130, "Importer"), col(130, 45, 400, "importer", "", Nothing),
            lbl("XrLabel4", 0, 65, 130, "Reference"), col(130, 65, 200, "reference_number", "", Nothing),
            lbl("XrLabel5", 0, 85, 130, "Vessel"), col(130, 85, 200, "vessel_name", "", Nothing),
            lbl("XrLabel6", 0, 105, 130, "Arrival Date"), col(130, 105, 200, "arrival_date", "{0:dd/MM/yyyy}", Nothing),
            lbl("XrLabel7", 0, 130, 150, "Invoice #"), lbl("XrLabel8", 150, 130, 250, "Supplier"), lbl("XrLabel9", 400, 130, 120, "CIF Value"),
            lbl("XrLabel10", 520, 130, 120, "Duties & Taxes")})
        Me.Detail.Controls.AddRange({col(0, 0, 150, "invoice_number", "", Nothing), col(150, 0, 250, "supplier", "", Nothing),
            col(400, 0, 120, "cif_value", "{0:n2}", Nothing), col(520, 0, 120, "total_taxes", "{0:n2}", Nothing)})
        Me.ReportFooter.Controls.AddRange({lbl("XrLabel11", 0, 5, 150, "Totals"), col(400, 5, 120, "cif_value", "{0:n2}", total()),
            col(520, 5, 120, "total_taxes", "{0:n2}", total())})
        Me.Bands.AddRange({Me.ReportHeader, Me.Detail, Me.ReportFooter})
    End Sub
    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents xrentrynumber As XRLabel
End Class
