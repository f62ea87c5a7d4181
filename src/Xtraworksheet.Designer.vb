Imports System.Drawing
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Xtraworksheet
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub InitializeComponent()
        Dim lbl = Function(n As String, x As Integer, y As Integer, w As Integer, t As String) New XRLabel With {.Name = n, .Location = New Point(x, y), .Size = New Size(w, 18), .Text = t}
        Dim col = Function(l As XRLabel, m As String, f As String, s As XRSummary)
                      l.DataBindings.Add(New XRBinding("Text", Nothing, m, f))
                      l.Summary = s
                      If f <> "" Then l.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
                      Return l
                  End Function
        Dim total = Function() New XRSummary With {.Running = SummaryRunning.Report}
        Me.PageHeader = New PageHeaderBand With {.Name = "PageHeader", .Height = 190}
        Me.Detail = New DetailBand With {.Name = "Detail", .Height = 36}
        Me.ReportFooter = New ReportFooterBand With {.Name = "ReportFooter", .Height = 120}
        Me.XrControlStyle1 = New XRControlStyle
        Me.XrLabel60 = lbl("XrLabel60", 0, 20, 90, "Importer") : Me.xrimporter = lbl("xrimporter", 90, 20, 330, "")
        Me.XrLabel61 = lbl("XrLabel61", 0, 40, 90, "Supplier") : Me.xrsupplier = lbl("xrsupplier", 90, 40, 330, "")
        Me.XrLabel62 = lbl("XrLabel62", 0, 60, 90, "Payment") : Me.xrpaymenttype = lbl("xrpaymenttype", 90, 60, 330, "")
        Me.XrLabel63 = lbl("XrLabel63", 0, 80, 90, "Vessel") : Me.xrvessel = lbl("xrvessel", 90, 80, 330, "")
        Me.XrLabel82 = lbl("XrLabel82", 0, 100, 90, "Declarant") : Me.xrdeclarant = lbl("xrdeclarant", 90, 100, 330, "")
        Me.XrLabel70 = lbl("XrLabel70", 0, 120, 90, "Container") : Me.XrContainNo = lbl("XrContainNo", 90, 120, 330, "")
        Me.XrLabel71 = lbl("XrLabel71", 0, 140, 90, "Origin") : Me.xroriginate = lbl("xroriginate", 90, 140, 100, "")
        Me.XrLabelPt = lbl("XrLabelPt", 200, 140, 90, "Part Entry") : Me.XrLabelPtCode = col(lbl("XrLabelPtCode", 290, 140, 60, ""), "entry_code", "", Nothing)
        Me.XrLabelPt.Visible = False : Me.XrLabelPtCode.Visible = False
        Me.XrLabel64 = lbl("XrLabel64", 460, 20, 100, "Reference") : Me.xrreference = lbl("xrreference", 560, 20, 200, "")
        Me.XrLabel65 = lbl("XrLabel65", 460, 40, 100, "B/L / AWB") : Me.xrdocument = lbl("xrdocument", 560, 40, 200, "")
        Me.XrLabel66 = lbl("XrLabel66", 460, 60, 100, "Rotation #") : Me.xrrotation = lbl("xrrotation", 560, 60, 200, "")
        Me.XrLabel67 = lbl("XrLabel67", 460, 80, 100, "Arrival") : Me.xrarrivaldate = lbl("xrarrivaldate", 560, 80, 200, "")
        Me.XrLabel68 = lbl("XrLabel68", 460, 100, 100, "Exch. Rate") : Me.xrxchrate = lbl("xrxchrate", 560, 100, 100, "")
        Me.XrLabel69 = lbl("XrLabel69", 460, 120, 100, "Ratio") : Me.xrratio = lbl("xrratio", 560, 120, 100, "")
        Me.XrLabel84 = lbl("XrLabel84", 460, 140, 100, "Currency") : Me.xrcurrency_type = lbl("xrcurrency_type", 560, 140, 100, "")
        Me.XrLine3 = New XRLine With {.Name = "XrLine3", .Location = New Point(0, 160), .Size = New Size(1170, 4)}
        Me.XrLabel73 = lbl("XrLabel73", 0, 170, 40, "Line") : Me.XrLabel75 = lbl("XrLabel75", 40, 170, 200, "Description")
        Me.XrLabel76 = lbl("XrLabel76", 240, 170, 90, "Tariff") : Me.XrLabel77 = lbl("XrLabel77", 330, 170, 60, "Qty")
        Me.XrLabel78 = lbl("XrLabel78", 390, 170, 90, "CIF") : Me.XrLabel80 = lbl("XrLabel80", 480, 170, 130, "Duty")
        Me.XrLabel81 = lbl("XrLabel81", 610, 170, 120, "RRD") : Me.XrLabel83 = lbl("XrLabel83", 730, 170, 110, "ET")
        Me.XrLabel85 = lbl("XrLabel85", 840, 170, 120, "Excise")
        Me.PageHeader.Controls.AddRange({lbl("XrLabel59", 0, 0, 700, "CUSTOMS WORKSHEET"),
            Me.XrLabel60, Me.xrimporter, Me.XrLabel61, Me.xrsupplier, Me.XrLabel62, Me.xrpaymenttype, Me.XrLabel63, Me.xrvessel,
            Me.XrLabel82, Me.xrdeclarant, Me.XrLabel70, Me.XrContainNo, Me.XrLabel71, Me.xroriginate, Me.XrLabelPt, Me.XrLabelPtCode,
            Me.XrLabel64, Me.xrreference, Me.XrLabel65, Me.xrdocument, Me.XrLabel66, Me.xrrotation, Me.XrLabel67, Me.xrarrivaldate,
            Me.XrLabel68, Me.xrxchrate, Me.XrLabel69, Me.xrratio, Me.XrLabel84, Me.xrcurrency_type, Me.XrLine3,
            Me.XrLabel73, Me.XrLabel75, Me.XrLabel76, Me.XrLabel77, Me.XrLabel78, Me.XrLabel80, Me.XrLabel81, Me.XrLabel83, Me.XrLabel85,
            lbl("XrLabel88", 960, 170, 130, "GST"), lbl("XrLabel89", 1090, 170, 80, "US CIF")})
        Me.XrLabel4 = col(lbl("XrLabel4", 40, 0, 200, ""), "description", "", Nothing)
        Me.XrLabel17 = lbl("XrLabel17", 480, 0, 50, "") : Me.XrLabel18 = lbl("XrLabel18", 610, 0, 50, "")
        Me.XrLabel44 = lbl("XrLabel44", 730, 0, 40, "") : Me.XrLabel79 = lbl("XrLabel79", 840, 0, 50, "")
        Me.XrLabel72 = lbl("XrLabel72", 960, 0, 50, "")
        Me.XrLabel86 = lbl("XrLabel86", 1090, 0, 80, "") : Me.XrLabel86.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel74 = lbl("XrLabel74", 40, 18, 400, "") : Me.XrLabel74.Visible = False
        Me.Detail.Controls.AddRange({col(lbl("xrline_number", 0, 0, 40, ""), "line_number", "", Nothing), Me.XrLabel4,
            col(lbl("xrtariff_no", 240, 0, 90, ""), "tariff_no", "", Nothing), col(lbl("xrquantity", 330, 0, 60, ""), "quantity", "{0:n2}", Nothing),
            col(lbl("xrcif_value", 390, 0, 90, ""), "cif_value", "{0:n2}", Nothing), Me.XrLabel17, col(lbl("xrid_taxes", 530, 0, 80, ""), "id_taxes", "{0:n2}", Nothing),
            Me.XrLabel18, col(lbl("xrrrd_taxes", 660, 0, 70, ""), "rrd_taxes", "{0:n2}", Nothing),
            Me.XrLabel44, col(lbl("xret_taxes", 770, 0, 70, ""), "et_taxes", "{0:n2}", Nothing),
            Me.XrLabel79, col(lbl("xrexcise_taxes", 890, 0, 70, ""), "excise_taxes", "{0:n2}", Nothing),
            Me.XrLabel72, col(lbl("xrgst_taxes", 1010, 0, 80, ""), "gst_taxes", "{0:n2}", Nothing), Me.XrLabel86, Me.XrLabel74})
        Me.XrLine4 = New XRLine With {.Name = "XrLine4", .Location = New Point(0, 0), .Size = New Size(1170, 4)}
        Me.XrLabel87 = lbl("XrLabel87", 1090, 5, 80, "") : Me.XrLabel87.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XtraExpenseSummary1 = New Entries.XtraExpenseSummary
        Me.XtraDutiesSummary1 = New Entries.xtradutiesSummary
        Me.XtraRevenueLoss1 = New Entries.XtraRevenueLoss
        Me.XrSubreport1 = New XRSubreport With {.Name = "XrSubreport1", .Location = New Point(0, 30), .Size = New Size(360, 20), .ReportSource = Me.XtraExpenseSummary1}
        Me.XrSubreport2 = New XRSubreport With {.Name = "XrSubreport2", .Location = New Point(400, 30), .Size = New Size(360, 20), .ReportSource = Me.XtraDutiesSummary1}
        Me.XrSubreport3 = New XRSubreport With {.Name = "XrSubreport3", .Location = New Point(800, 30), .Size = New Size(360, 20), .ReportSource = Me.XtraRevenueLoss1, .Visible = False}
        Me.ReportFooter.Controls.AddRange({Me.XrLine4, lbl("XrLabel90", 0, 5, 140, "Totals"),
            col(lbl("xrcif_total", 390, 5, 90, ""), "cif_value", "{0:n2}", total()), col(lbl("xrid_total", 530, 5, 80, ""), "id_taxes", "{0:n2}", total()),
            col(lbl("xrrrd_total", 660, 5, 70, ""), "rrd_taxes", "{0:n2}", total()), col(lbl("xret_total", 770, 5, 70, ""), "et_taxes", "{0:n2}", total()),
            col(lbl("xrexcise_total", 890, 5, 70, ""), "excise_taxes", "{0:n2}", total()), col(lbl("xrgst_total", 1010, 5, 80, ""), "gst_taxes", "{0:n2}", total()),
            Me.XrLabel87, Me.XrSubreport1, Me.XrSubreport2, Me.XrSubreport3})
        Me.Bands.AddRange({Me.PageHeader, Me.Detail, Me.ReportFooter})
        Me.Landscape = True : Me.PageWidth = 1400 : Me.PageHeight = 850
    End Sub
    Friend WithEvents PageHeader As PageHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents xrimporter As XRLabel
    Friend WithEvents xrsupplier As XRLabel
    Friend WithEvents xrpaymenttype As XRLabel
    Friend WithEvents xrvessel As XRLabel
    Friend WithEvents xrreference As XRLabel
    Friend WithEvents xrxchrate As XRLabel
    Friend WithEvents XrLabel4 As XRLabel
    Friend WithEvents XrLabel17 As XRLabel
    Friend WithEvents XrLabel18 As XRLabel
End Class
