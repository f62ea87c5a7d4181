Imports System.Drawing
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCMZWorksheet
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
        Me.PageHeader = New PageHeaderBand With {.Name = "PageHeader", .Height = 150}
        Me.Detail = New DetailBand With {.Name = "Detail", .Height = 18}
        Me.ReportFooter = New ReportFooterBand With {.Name = "ReportFooter", .Height = 100}
        Me.xrimporter = lbl("xrimporter", 90, 20, 300, "") : Me.xrsupplier = lbl("xrsupplier", 90, 40, 300, "")
        Me.xrpaymenttype = lbl("xrpaymenttype", 90, 60, 300, "") : Me.xrvessel = lbl("xrvessel", 90, 80, 300, "")
        Me.XrContainNo = lbl("XrContainNo", 90, 100, 300, "")
        Me.xrreference = lbl("xrreference", 520, 20, 150, "") : Me.xrdocument = lbl("xrdocument", 520, 40, 150, "")
        Me.xrrotation = lbl("xrrotation", 520, 60, 150, "") : Me.xrarrivaldate = lbl("xrarrivaldate", 520, 80, 150, "")
        Me.xrxchrate = lbl("xrxchrate", 520, 100, 70, "") : Me.xrratio = lbl("xrratio", 640, 100, 80, "")
        Me.xroriginate = lbl("xroriginate", 90, 120, 100, "")
        Me.PageHeader.Controls.AddRange({lbl("XrLabel1", 0, 0, 700, "EPZ / CMZ WORKSHEET"),
            lbl("XrLabel2", 0, 20, 90, "Importer"), Me.xrimporter, lbl("XrLabel3", 0, 40, 90, "Supplier"), Me.xrsupplier,
            lbl("XrLabel4", 0, 60, 90, "Payment"), Me.xrpaymenttype, lbl("XrLabel5", 0, 80, 90, "Vessel"), Me.xrvessel,
            lbl("XrLabel6", 0, 100, 90, "Container"), Me.XrContainNo, lbl("XrLabel7", 0, 120, 90, "Origin"), Me.xroriginate,
            lbl("XrLabel8", 420, 20, 100, "Reference"), Me.xrreference, lbl("XrLabel9", 420, 40, 100, "B/L / AWB"), Me.xrdocument,
            lbl("XrLabel10", 420, 60, 100, "Rotation #"), Me.xrrotation, lbl("XrLabel11", 420, 80, 100, "Arrival"), Me.xrarrivaldate,
            lbl("XrLabel12", 420, 100, 100, "Exch. Rate"), Me.xrxchrate, lbl("XrLabel13", 590, 100, 50, "Ratio"), Me.xrratio,
            lbl("XrLabel14", 0, 140, 40, "Line"), lbl("XrLabel15", 40, 140, 100, "Tariff"), lbl("XrLabel16", 140, 140, 200, "Description"),
            lbl("XrLabel17", 340, 140, 70, "Qty"), lbl("XrLabel18", 410, 140, 100, "FOB"), lbl("XrLabel19", 510, 140, 100, "CIF"),
            lbl("XrLabel20", 610, 140, 90, "Duties"), lbl("XrLabel21", 700, 140, 90, "GST")})
        Me.Detail.Controls.AddRange({col(0, 0, 40, "line_number", "", Nothing), col(40, 0, 100, "tariff_no", "", Nothing),
            col(140, 0, 200, "description", "", Nothing), col(340, 0, 70, "quantity", "{0:n2}", Nothing),
            col(410, 0, 100, "line_fob", "{0:n2}", Nothing), col(510, 0, 100, "cif_value", "{0:n2}", Nothing),
            col(610, 0, 90, "id_taxes", "{0:n2}", Nothing), col(700, 0, 90, "gst_taxes", "{0:n2}", Nothing)})
        Me.XtraExpenseSummary1 = New Entries.XtraExpenseSummary
        Me.XtraDutiesSummary1 = New Entries.xtradutiesSummary
        Me.XtraRevenueLoss1 = New Entries.XtraRevenueLoss
        Me.XrSubreport1 = New XRSubreport With {.Name = "XrSubreport1", .Location = New Point(0, 30), .Size = New Size(350, 20), .ReportSource = Me.XtraExpenseSummary1}
        Me.XrSubreport2 = New XRSubreport With {.Name = "XrSubreport2", .Location = New Point(400, 30), .Size = New Size(350, 20), .ReportSource = Me.XtraDutiesSummary1}
        Me.XrSubreport3 = New XRSubreport With {.Name = "XrSubreport3", .Location = New Point(0, 70), .Size = New Size(350, 20), .ReportSource = Me.XtraRevenueLoss1, .Visible = False}
        Me.ReportFooter.Controls.AddRange({lbl("XrLabel22", 0, 5, 140, "Totals"), col(410, 5, 100, "line_fob", "{0:n2}", total()),
            col(510, 5, 100, "cif_value", "{0:n2}", total()), col(610, 5, 90, "id_taxes", "{0:n2}", total()), col(700, 5, 90, "gst_taxes", "{0:n2}", total()),
            Me.XrSubreport1, Me.XrSubreport2, Me.XrSubreport3})
        Me.Bands.AddRange({Me.PageHeader, Me.Detail, Me.ReportFooter})
        Me.Landscape = True
    End Sub
    Friend WithEvents PageHeader As PageHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents ReportFooter As ReportFooterBand
    Friend WithEvents xrimporter As XRLabel
    Friend WithEvents xrsupplier As XRLabel
    Friend WithEvents xrpaymenttype As XRLabel
    Friend WithEvents xrvessel As XRLabel
    Friend WithEvents xrreference As XRLabel
    Friend WithEvents xrdocument As XRLabel
    Friend WithEvents xrratio As XRLabel
    Friend WithEvents xrrotation As XRLabel
    Friend WithEvents xrarrivaldate As XRLabel
    Friend WithEvents xrxchrate As XRLabel
    Friend WithEvents XrContainNo As XRLabel
    Friend WithEvents xroriginate As XRLabel
    Friend WithEvents XrSubreport1 As XRSubreport
    Friend WithEvents XrSubreport2 As XRSubreport
    Friend WithEvents XrSubreport3 As XRSubreport
    Private WithEvents XtraExpenseSummary1 As Entries.XtraExpenseSummary
    Private WithEvents XtraDutiesSummary1 As Entries.xtradutiesSummary
    Private WithEvents XtraRevenueLoss1 As Entries.XtraRevenueLoss
End Class
