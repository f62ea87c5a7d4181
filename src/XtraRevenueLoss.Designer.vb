Imports System.Drawing
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraRevenueLoss
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub InitializeComponent()
        Dim XrSummary1 As New XRSummary With {.Running = SummaryRunning.Report, .FormatString = "{0:n2}"}
        Me.ReportHeader = New ReportHeaderBand With {.Name = "ReportHeader", .Height = 20}
        Me.Detail = New DetailBand With {.Name = "Detail", .Height = 18}
        Me.ReportFooter = New ReportFooterBand With {.Name = "ReportFooter", .Height = 20}
        Me.XrLabel1 = New XRLabel With {.Name = "XrLabel1", .Location = New Point(0, 0), .Size = New Size(250, 18), .Text = "Revenue Loss (Exemptions)"}
        Me.xrdescription = New XRLabel With {.Name = "xrdescription", .Location = New Point(0, 0), .Size = New Size(250, 18)}
        Me.xrdescription.DataBindings.Add(New XRBinding("Text", Nothing, "description", ""))
        Me.xramount = New XRLabel With {.Name = "xramount", .Location = New Point(250, 0), .Size = New Size(100, 18), .TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight}
        Me.xramount.DataBindings.Add(New XRBinding("Text", Nothing, "line_total", "{0:n2}"))
        Me.XrLabel2 = New XRLabel With {.Name = "XrLabel2", .Location = New Point(0, 2), .Size = New Size(250, 18), .Text = "Total Revenue Loss"}
        Me.xrtotal = New XRLabel With {.Name = "xrtotal", .Location = New Point(250, 2), .Size = New Size(100, 18), .TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight, .Summary = XrSummary1}
        Me.xrtotal.DataBindings.Add(New XRBinding("Text", Nothing, "line_total", "{0:n2}"))
        Me.ReportHeader.Controls.Add(Me.XrLabel1)
        Me.Detail.Controls.AddRange({Me.xrdescription, Me.xramount})
        Me.ReportFooter.Controls.AddRange({Me.XrLabel2, Me.xrtotal})
        Me.Bands.AddRange({Me.ReportHeader, Me.Detail, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
    End Sub
    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents XrLabel1 As XRLabel
    Friend WithEvents XrLabel2 As XRLabel
    Friend WithEvents xrdescription As XRLabel
    Friend WithEvents xramount As XRLabel
    Friend WithEvents xrtotal As XRLabel
End Class
