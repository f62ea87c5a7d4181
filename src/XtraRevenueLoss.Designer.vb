Imports System.Drawing
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraRevenueLoss
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub InitializeComponent()
        Dim lbl = Function(n As String, x As Integer, y As Integer, w As Integer, t As String) New XRLabel With {.Name = n, .Location = New Point(x, y), .Size = New Size(w, 18), .Text = t}
        Dim col = Function(y As Integer, m As String)
                      Dim l = lbl("xr" & m, 250, y, 100, "")
                      l.DataBindings.Add(New XRBinding("Text", Nothing, m, "{0:n2}"))
                      l.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
                      Return l
                  End Function
        Me.ReportHeader = New ReportHeaderBand With {.Name = "ReportHeader", .Height = 20}
        Me.Detail = New DetailBand With {.Name = "Detail", .Height = 60}
        Me.ReportHeader.Controls.Add(lbl("XrLabel1", 0, 0, 350, "Revenue Loss (Exemptions)"))
        Me.Detail.Controls.AddRange({lbl("XrLabel2", 0, 0, 250, "Duties before exemptions"), col(0, "original_taxes"),
            lbl("XrLabel3", 0, 20, 250, "Duties payable"), col(20, "taxes"), lbl("XrLabel4", 0, 40, 250, "Total Revenue Loss"), col(40, "line_total")})
        Me.Bands.AddRange({Me.ReportHeader, Me.Detail})
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
    End Sub
    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents Detail As DetailBand
End Class
