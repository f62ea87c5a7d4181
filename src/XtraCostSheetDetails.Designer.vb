Imports System.Drawing
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCostSheetDetails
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
        Me.PageHeader = New PageHeaderBand With {.Name = "PageHeader", .Height = 110}
        Me.Detail = New DetailBand With {.Name = "Detail", .Height = 18}
        Me.ReportFooter = New ReportFooterBand With {.Name = "ReportFooter", .Height = 60}
        Me.xrimporter = lbl("xrimporter", 90, 20, 350, "") : Me.xrsupplier = lbl("xrsupplier", 90, 40, 350, "")
        Me.xrvessel = lbl("xrvessel", 560, 20, 200, "") : Me.xrreference = lbl("xrreference", 560, 40, 200, "")
        Me.PageHeader.Controls.AddRange({lbl("XrLabel1", 0, 0, 700, "COST SHEET (DETAILS)"),
            lbl("XrLabel2", 0, 20, 90, "Importer"), Me.xrimporter, lbl("XrLabel3", 0, 40, 90, "Supplier"), Me.xrsupplier,
            lbl("XrLabel4", 470, 20, 90, "Vessel"), Me.xrvessel, lbl("XrLabel5", 470, 40, 90, "Reference"), Me.xrreference,
            lbl("XrLabel6", 0, 85, 90, "Stock #"), lbl("XrLabel7", 90, 85, 170, "Description"), lbl("XrLabel8", 260, 85, 50, "Qty"),
            lbl("XrLabel9", 310, 85, 80, "FOB"), lbl("XrLabel10", 390, 85, 70, "Freight"), lbl("XrLabel11", 460, 85, 70, "Insur."),
            lbl("XrLabel12", 530, 85, 80, "CIF"), lbl("XrLabel13", 610, 85, 70, "Duty"), lbl("XrLabel14", 680, 85, 70, "GST"),
            lbl("XrLabel15", 750, 85, 90, "Ship. Cost"), lbl("XrLabel16", 840, 85, 80, "Unit Cost")})
        Me.Detail.Controls.AddRange({col(0, 0, 90, "stock_no", "", Nothing), col(90, 0, 170, "description", "", Nothing),
            col(260, 0, 50, "quantity", "{0:n0}", Nothing), col(310, 0, 80, "fob_value", "{0:n2}", Nothing), col(390, 0, 70, "freight", "{0:n2}", Nothing),
            col(460, 0, 70, "insurance", "{0:n2}", Nothing), col(530, 0, 80, "cif_value", "{0:n2}", Nothing), col(610, 0, 70, "id_taxes", "{0:n2}", Nothing),
            col(680, 0, 70, "gst_taxes", "{0:n2}", Nothing), col(750, 0, 90, "shipment_cost", "{0:n2}", Nothing), col(840, 0, 80, "unit_cost", "{0:n2}", Nothing)})
        Me.XtraAdditionalSummary1 = New Entries.XtraAdditionalSummary
        Me.XrSubreport1 = New XRSubreport With {.Name = "XrSubreport1", .Location = New Point(0, 30), .Size = New Size(400, 20), .ReportSource = Me.XtraAdditionalSummary1}
        Me.ReportFooter.Controls.AddRange({lbl("XrLabel17", 0, 5, 90, "Totals"), col(310, 5, 80, "fob_value", "{0:n2}", total()),
            col(390, 5, 70, "freight", "{0:n2}", total()), col(460, 5, 70, "insurance", "{0:n2}", total()), col(530, 5, 80, "cif_value", "{0:n2}", total()),
            col(610, 5, 70, "id_taxes", "{0:n2}", total()), col(680, 5, 70, "gst_taxes", "{0:n2}", total()), col(750, 5, 90, "shipment_cost", "{0:n2}", total()),
            Me.XrSubreport1})
        Me.Bands.AddRange({Me.PageHeader, Me.Detail, Me.ReportFooter})
        Me.Landscape = True
    End Sub
    Friend WithEvents PageHeader As PageHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents xrimporter As XRLabel
    Friend WithEvents xrsupplier As XRLabel
    Friend WithEvents xrvessel As XRLabel
    Friend WithEvents xrreference As XRLabel
    Friend WithEvents XrSubreport1 As XRSubreport
    Private WithEvents XtraAdditionalSummary1 As Entries.XtraAdditionalSummary
End Class
