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
        Me.ReportHeader = New ReportHeaderBand With {.Name = "ReportHeader", .Height = 70}
        Me.Detail = New DetailBand With {.Name = "Detail", .Height = 18}
        Me.ReportFooter = New ReportFooterBand With {.Name = "ReportFooter", .Height = 25}
        Me.xrentrynumber = lbl("xrentrynumber", 130, 25, 150, "")
        Me.ReportHeader.Controls.AddRange({lbl("XrLabel1", 0, 0, 650, "ENTRY COVER SHEET"), lbl("XrLabel2", 0, 25, 130, "Entry #"), Me.xrentrynumber,
            lbl("XrLabel3", 0, 50, 90, "Section"), lbl("XrLabel4", 90, 50, 200, "Description"), lbl("XrLabel5", 290, 50, 50, "Curr."),
            lbl("XrLabel6", 340, 50, 110, "Amount"), lbl("XrLabel7", 450, 50, 80, "Rate"), lbl("XrLabel8", 530, 50, 120, "Local Value")})
        Me.Detail.Controls.AddRange({col(0, 0, 90, "section", "", Nothing), col(90, 0, 200, "description", "", Nothing),
            col(290, 0, 50, "currency", "", Nothing), col(340, 0, 110, "amount", "{0:n2}", Nothing), col(450, 0, 80, "exchange_rate", "{0:n4}", Nothing),
            col(530, 0, 120, "line_total", "{0:n2}", Nothing)})
        Me.ReportFooter.Controls.AddRange({lbl("XrLabel9", 0, 5, 290, "Total (value, charges and duties)"),
            col(530, 5, 120, "line_total", "{0:n2}", New XRSummary With {.Running = SummaryRunning.Report})})
        Me.Bands.AddRange({Me.ReportHeader, Me.Detail, Me.ReportFooter})
    End Sub
    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents xrentrynumber As XRLabel
End Class
