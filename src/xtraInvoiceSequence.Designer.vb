Imports System.Drawing
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xtraInvoiceSequence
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
        Me.PageHeader.Controls.AddRange({lbl("XrLabel1", 0, 0, 700, "INVOICE SEQUENCE SHEET"), lbl("XrLabel2", 0, 25, 120, "Invoice #"),
            lbl("XrLabel3", 120, 25, 50, "Line"), lbl("XrLabel4", 170, 25, 100, "Stock #"), lbl("XrLabel5", 270, 25, 200, "Description"),
            lbl("XrLabel6", 470, 25, 60, "Qty"), lbl("XrLabel7", 530, 25, 90, "Amount"), lbl("XrLabel8", 620, 25, 90, "CIF Value")})
        Me.Detail.Controls.AddRange({col(0, 0, 120, "invoice_number", "", Nothing), col(120, 0, 50, "line_number", "", Nothing),
            col(170, 0, 100, "stock_no", "", Nothing), col(270, 0, 200, "description", "", Nothing), col(470, 0, 60, "quantity", "{0:n0}", Nothing),
            col(530, 0, 90, "invoice_amount", "{0:n2}", Nothing), col(620, 0, 90, "cif_value", "{0:n2}", Nothing)})
        Me.ReportFooter.Controls.AddRange({lbl("XrLabel9", 0, 5, 120, "Totals"), col(530, 5, 90, "invoice_amount", "{0:n2}", total()),
            col(620, 5, 90, "cif_value", "{0:n2}", total())})
        Me.Bands.AddRange({Me.PageHeader, Me.Detail, Me.ReportFooter})
    End Sub
    Friend WithEvents PageHeader As PageHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents ReportFooter As ReportFooterBand
End Class
