Imports System.Drawing
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraExpenseSummary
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
        Me.ReportHeader = New ReportHeaderBand With {.Name = "ReportHeader", .Height = 20}
        Me.Detail = New DetailBand With {.Name = "Detail", .Height = 18}
        Me.ReportFooter = New ReportFooterBand With {.Name = "ReportFooter", .Height = 20}
        Me.ReportHeader.Controls.Add(lbl("XrLabel1", 0, 0, 350, "Summary of Expenses"))
        Me.Detail.Controls.AddRange({col(0, 0, 130, "description", "", Nothing), col(130, 0, 40, "currency", "", Nothing),
            col(170, 0, 90, "insurance", "{0:n2}", Nothing), col(260, 0, 90, "local_value", "{0:n2}", Nothing)})
        Me.ReportFooter.Controls.AddRange({lbl("XrLabel2", 0, 2, 170, "Total Expenses"),
            col(260, 2, 90, "local_value", "{0:n2}", New XRSummary With {.Running = SummaryRunning.Report})})
        Me.Bands.AddRange({Me.ReportHeader, Me.Detail, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
    End Sub
    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents ReportFooter As ReportFooterBand
End Class
