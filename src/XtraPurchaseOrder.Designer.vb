Imports System.Drawing
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraPurchaseOrder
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
        Me.ReportHeader = New ReportHeaderBand With {.Name = "ReportHeader", .Height = 170}
        Me.PageHeader = New PageHeaderBand With {.Name = "PageHeader", .Height = 20}
        Me.Detail = New DetailBand With {.Name = "Detail", .Height = 18}
        Me.ReportFooter = New ReportFooterBand With {.Name = "ReportFooter", .Height = 25}
        Me.xrcompanyname = lbl("xrcompanyname", 0, 0, 400, "") : Me.xraddress = lbl("xraddress", 0, 20, 400, "") : Me.xrcity = lbl("xrcity", 0, 40, 400, "")
        Me.xrorder = lbl("xrorder", 110, 90, 150, "") : Me.xrreference = lbl("xrreference", 110, 110, 150, "") : Me.xrsupplier = lbl("xrsupplier", 110, 130, 300, "")
        Me.xrcountry = lbl("xrcountry", 110, 150, 200, "") : Me.xrdateissued = lbl("xrdateissued", 540, 90, 150, "")
        Me.xrdateexpected = lbl("xrdateexpected", 540, 110, 150, "") : Me.xrcurrency = lbl("xrcurrency", 540, 130, 150, "")
        Me.ReportHeader.Controls.AddRange({Me.xrcompanyname, Me.xraddress, Me.xrcity, lbl("XrLabel1", 0, 65, 700, "PURCHASE ORDER"),
            lbl("XrLabel2", 0, 90, 110, "Order #"), Me.xrorder, lbl("XrLabel3", 0, 110, 110, "Reference"), Me.xrreference,
            lbl("XrLabel4", 0, 130, 110, "Supplier"), Me.xrsupplier, lbl("XrLabel5", 0, 150, 110, "Country"), Me.xrcountry,
            lbl("XrLabel6", 420, 90, 120, "Date Issued"), Me.xrdateissued, lbl("XrLabel7", 420, 110, 120, "Expected"), Me.xrdateexpected,
            lbl("XrLabel8", 420, 130, 120, "Currency"), Me.xrcurrency})
        Me.PageHeader.Controls.AddRange({lbl("XrLabel9", 0, 0, 100, "Stock #"), lbl("XrLabel10", 100, 0, 250, "Item"),
            lbl("XrLabel11", 350, 0, 100, "Tariff #"), lbl("XrLabel12", 450, 0, 70, "Qty"), lbl("XrLabel13", 520, 0, 80, "Price"), lbl("XrLabel14", 600, 0, 100, "Extended")})
        Me.Detail.Controls.AddRange({col(0, 0, 100, "stock_no", "", Nothing), col(100, 0, 250, "item_name", "", Nothing),
            col(350, 0, 100, "tariff_no", "", Nothing), col(450, 0, 70, "quantity", "{0:n0}", Nothing), col(520, 0, 80, "price", "{0:n2}", Nothing),
            col(600, 0, 100, "extended", "{0:n2}", Nothing)})
        Me.ReportFooter.Controls.AddRange({lbl("XrLabel15", 0, 5, 100, "Order Total"), col(450, 5, 70, "quantity", "{0:n0}", total()),
            col(600, 5, 100, "extended", "{0:n2}", total())})
        Me.Bands.AddRange({Me.ReportHeader, Me.PageHeader, Me.Detail, Me.ReportFooter})
    End Sub
    Friend WithEvents ReportHeader As ReportHeaderBand
    Friend WithEvents PageHeader As PageHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents xrcompanyname As XRLabel
    Friend WithEvents xraddress As XRLabel
    Friend WithEvents xrcity As XRLabel
    Friend WithEvents xrorder As XRLabel
    Friend WithEvents xrreference As XRLabel
    Friend WithEvents xrsupplier As XRLabel
    Friend WithEvents xrcountry As XRLabel
    Friend WithEvents xrcurrency As XRLabel
    Friend WithEvents xrdateexpected As XRLabel
    Friend WithEvents xrdateissued As XRLabel
End Class
