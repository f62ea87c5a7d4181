<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCostSheetOld
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.xrinbond = New DevExpress.XtraReports.UI.XRLabel
        Me.xrsuggested = New DevExpress.XtraReports.UI.XRLabel
        Me.xrunitcost = New DevExpress.XtraReports.UI.XRLabel
        Me.xrpreviouscost = New DevExpress.XtraReports.UI.XRLabel
        Me.xrshipmentcost = New DevExpress.XtraReports.UI.XRLabel
        Me.xraddl = New DevExpress.XtraReports.UI.XRLabel
        Me.xrexcisetaxes = New DevExpress.XtraReports.UI.XRLabel
        Me.xrgsttaxes = New DevExpress.XtraReports.UI.XRLabel
        Me.xrettaxes = New DevExpress.XtraReports.UI.XRLabel
        Me.xrrrdtaxes = New DevExpress.XtraReports.UI.XRLabel
        Me.xridtaxes = New DevExpress.XtraReports.UI.XRLabel
        Me.xridrate = New DevExpress.XtraReports.UI.XRLabel
        Me.xradjusted = New DevExpress.XtraReports.UI.XRLabel
        Me.xrlossofexchange = New DevExpress.XtraReports.UI.XRLabel
        Me.xrvaluecif = New DevExpress.XtraReports.UI.XRLabel
        Me.xrvaluefob = New DevExpress.XtraReports.UI.XRLabel
        Me.xritemname = New DevExpress.XtraReports.UI.XRLabel
        Me.xrstocknumber = New DevExpress.XtraReports.UI.XRLabel
        Me.xrquantity = New DevExpress.XtraReports.UI.XRLabel
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrarrivaldate = New DevExpress.XtraReports.UI.XRLabel
        Me.xrlossrate = New DevExpress.XtraReports.UI.XRLabel
        Me.xrref = New DevExpress.XtraReports.UI.XRLabel
        Me.xrvessel = New DevExpress.XtraReports.UI.XRLabel
        Me.xrinvoice = New DevExpress.XtraReports.UI.XRLabel
        Me.xrimporter = New DevExpress.XtraReports.UI.XRLabel
        Me.xrentry = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.xrtotalfob = New DevExpress.XtraReports.UI.XRLabel
        Me.xrtotalcif = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine
        Me.xrtotalexchange = New DevExpress.XtraReports.UI.XRLabel
        Me.xrtotaladditional = New DevExpress.XtraReports.UI.XRLabel
        Me.xrtotaladjusted = New DevExpress.XtraReports.UI.XRLabel
        Me.xrtotal_id = New DevExpress.XtraReports.UI.XRLabel
        Me.xrtotal_rrd = New DevExpress.XtraReports.UI.XRLabel
        Me.xrtotal_et = New DevExpress.XtraReports.UI.XRLabel
        Me.xrtotal_gst = New DevExpress.XtraReports.UI.XRLabel
        Me.xrtotal_ex = New DevExpress.XtraReports.UI.XRLabel
        Me.xrtotal_shipment = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport
        Me.XtraAdditionalSummary1 = New Entries.XtraAdditionalSummary
        CType(Me.XtraAdditionalSummary1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrinbond, Me.xrsuggested, Me.xrunitcost, Me.xrpreviouscost, Me.xrshipmentcost, Me.xraddl, Me.xrexcisetaxes, Me.xrgsttaxes, Me.xrettaxes, Me.xrrrdtaxes, Me.xridtaxes, Me.xridrate, Me.xradjusted, Me.xrlossofexchange, Me.xrvaluecif, Me.xrvaluefob, Me.xritemname, Me.xrstocknumber, Me.xrquantity})
        Me.Detail.Height = 22
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrinbond
        '
        Me.xrinbond.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrinbond.Location = New System.Drawing.Point(1313, 0)
        Me.xrinbond.Name = "xrinbond"
        Me.xrinbond.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrinbond.Size = New System.Drawing.Size(53, 20)
        Me.xrinbond.StylePriority.UseFont = False
        Me.xrinbond.StylePriority.UseTextAlignment = False
        Me.xrinbond.Text = " "
        Me.xrinbond.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrsuggested
        '
        Me.xrsuggested.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrsuggested.Location = New System.Drawing.Point(1240, 0)
        Me.xrsuggested.Name = "xrsuggested"
        Me.xrsuggested.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrsuggested.Size = New System.Drawing.Size(67, 20)
        Me.xrsuggested.StylePriority.UseFont = False
        Me.xrsuggested.StylePriority.UseTextAlignment = False
        Me.xrsuggested.Text = " "
        Me.xrsuggested.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrunitcost
        '
        Me.xrunitcost.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrunitcost.Location = New System.Drawing.Point(1187, 0)
        Me.xrunitcost.Name = "xrunitcost"
        Me.xrunitcost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrunitcost.Size = New System.Drawing.Size(47, 20)
        Me.xrunitcost.StylePriority.UseFont = False
        Me.xrunitcost.StylePriority.UseTextAlignment = False
        Me.xrunitcost.Text = " "
        Me.xrunitcost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrpreviouscost
        '
        Me.xrpreviouscost.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrpreviouscost.Location = New System.Drawing.Point(1127, 0)
        Me.xrpreviouscost.Name = "xrpreviouscost"
        Me.xrpreviouscost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrpreviouscost.Size = New System.Drawing.Size(53, 20)
        Me.xrpreviouscost.StylePriority.UseFont = False
        Me.xrpreviouscost.StylePriority.UseTextAlignment = False
        Me.xrpreviouscost.Text = " "
        Me.xrpreviouscost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrshipmentcost
        '
        Me.xrshipmentcost.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrshipmentcost.Location = New System.Drawing.Point(1053, 0)
        Me.xrshipmentcost.Name = "xrshipmentcost"
        Me.xrshipmentcost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrshipmentcost.Size = New System.Drawing.Size(67, 20)
        Me.xrshipmentcost.StylePriority.UseFont = False
        Me.xrshipmentcost.StylePriority.UseTextAlignment = False
        Me.xrshipmentcost.Text = " "
        Me.xrshipmentcost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xraddl
        '
        Me.xraddl.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xraddl.Location = New System.Drawing.Point(560, 0)
        Me.xraddl.Multiline = True
        Me.xraddl.Name = "xraddl"
        Me.xraddl.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xraddl.Size = New System.Drawing.Size(60, 20)
        Me.xraddl.StylePriority.UseFont = False
        Me.xraddl.StylePriority.UseTextAlignment = False
        Me.xraddl.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.xraddl.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrexcisetaxes
        '
        Me.xrexcisetaxes.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrexcisetaxes.Location = New System.Drawing.Point(1000, 0)
        Me.xrexcisetaxes.Name = "xrexcisetaxes"
        Me.xrexcisetaxes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrexcisetaxes.Size = New System.Drawing.Size(47, 20)
        Me.xrexcisetaxes.StylePriority.UseFont = False
        Me.xrexcisetaxes.StylePriority.UseTextAlignment = False
        Me.xrexcisetaxes.Text = " "
        Me.xrexcisetaxes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrgsttaxes
        '
        Me.xrgsttaxes.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrgsttaxes.Location = New System.Drawing.Point(933, 0)
        Me.xrgsttaxes.Name = "xrgsttaxes"
        Me.xrgsttaxes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrgsttaxes.Size = New System.Drawing.Size(60, 20)
        Me.xrgsttaxes.StylePriority.UseFont = False
        Me.xrgsttaxes.StylePriority.UseTextAlignment = False
        Me.xrgsttaxes.Text = " "
        Me.xrgsttaxes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrettaxes
        '
        Me.xrettaxes.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrettaxes.Location = New System.Drawing.Point(880, 0)
        Me.xrettaxes.Name = "xrettaxes"
        Me.xrettaxes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrettaxes.Size = New System.Drawing.Size(47, 20)
        Me.xrettaxes.StylePriority.UseFont = False
        Me.xrettaxes.StylePriority.UseTextAlignment = False
        Me.xrettaxes.Text = " "
        Me.xrettaxes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrrrdtaxes
        '
        Me.xrrrdtaxes.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrrrdtaxes.Location = New System.Drawing.Point(813, 0)
        Me.xrrrdtaxes.Name = "xrrrdtaxes"
        Me.xrrrdtaxes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrrrdtaxes.Size = New System.Drawing.Size(60, 20)
        Me.xrrrdtaxes.StylePriority.UseFont = False
        Me.xrrrdtaxes.StylePriority.UseTextAlignment = False
        Me.xrrrdtaxes.Text = " "
        Me.xrrrdtaxes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xridtaxes
        '
        Me.xridtaxes.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xridtaxes.Location = New System.Drawing.Point(753, 0)
        Me.xridtaxes.Name = "xridtaxes"
        Me.xridtaxes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xridtaxes.Size = New System.Drawing.Size(53, 20)
        Me.xridtaxes.StylePriority.UseFont = False
        Me.xridtaxes.StylePriority.UseTextAlignment = False
        Me.xridtaxes.Text = " "
        Me.xridtaxes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xridrate
        '
        Me.xridrate.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xridrate.Location = New System.Drawing.Point(713, 0)
        Me.xridrate.Multiline = True
        Me.xridrate.Name = "xridrate"
        Me.xridrate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xridrate.Size = New System.Drawing.Size(33, 20)
        Me.xridrate.StylePriority.UseFont = False
        Me.xridrate.StylePriority.UseTextAlignment = False
        Me.xridrate.Text = " "
        Me.xridrate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xradjusted
        '
        Me.xradjusted.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xradjusted.Location = New System.Drawing.Point(627, 0)
        Me.xradjusted.Name = "xradjusted"
        Me.xradjusted.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xradjusted.Size = New System.Drawing.Size(73, 20)
        Me.xradjusted.StylePriority.UseFont = False
        Me.xradjusted.StylePriority.UseTextAlignment = False
        Me.xradjusted.Text = " "
        Me.xradjusted.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrlossofexchange
        '
        Me.xrlossofexchange.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrlossofexchange.Location = New System.Drawing.Point(493, 0)
        Me.xrlossofexchange.Multiline = True
        Me.xrlossofexchange.Name = "xrlossofexchange"
        Me.xrlossofexchange.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlossofexchange.Size = New System.Drawing.Size(60, 20)
        Me.xrlossofexchange.StylePriority.UseFont = False
        Me.xrlossofexchange.StylePriority.UseTextAlignment = False
        Me.xrlossofexchange.Text = " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.xrlossofexchange.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrvaluecif
        '
        Me.xrvaluecif.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrvaluecif.Location = New System.Drawing.Point(407, 0)
        Me.xrvaluecif.Name = "xrvaluecif"
        Me.xrvaluecif.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrvaluecif.Size = New System.Drawing.Size(80, 20)
        Me.xrvaluecif.StylePriority.UseFont = False
        Me.xrvaluecif.StylePriority.UseTextAlignment = False
        Me.xrvaluecif.Text = " "
        Me.xrvaluecif.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrvaluefob
        '
        Me.xrvaluefob.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrvaluefob.Location = New System.Drawing.Point(333, 0)
        Me.xrvaluefob.Name = "xrvaluefob"
        Me.xrvaluefob.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrvaluefob.Size = New System.Drawing.Size(67, 20)
        Me.xrvaluefob.StylePriority.UseFont = False
        Me.xrvaluefob.StylePriority.UseTextAlignment = False
        Me.xrvaluefob.Text = " "
        Me.xrvaluefob.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xritemname
        '
        Me.xritemname.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xritemname.Location = New System.Drawing.Point(153, 0)
        Me.xritemname.Name = "xritemname"
        Me.xritemname.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xritemname.Size = New System.Drawing.Size(173, 20)
        Me.xritemname.StylePriority.UseFont = False
        Me.xritemname.StylePriority.UseTextAlignment = False
        Me.xritemname.Text = " "
        Me.xritemname.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrstocknumber
        '
        Me.xrstocknumber.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrstocknumber.Location = New System.Drawing.Point(60, 0)
        Me.xrstocknumber.Name = "xrstocknumber"
        Me.xrstocknumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrstocknumber.Size = New System.Drawing.Size(87, 20)
        Me.xrstocknumber.StylePriority.UseFont = False
        Me.xrstocknumber.StylePriority.UseTextAlignment = False
        Me.xrstocknumber.Text = " "
        Me.xrstocknumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrquantity
        '
        Me.xrquantity.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrquantity.Location = New System.Drawing.Point(7, 0)
        Me.xrquantity.Name = "xrquantity"
        Me.xrquantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrquantity.Size = New System.Drawing.Size(47, 20)
        Me.xrquantity.StylePriority.UseFont = False
        Me.xrquantity.StylePriority.UseTextAlignment = False
        Me.xrquantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel30, Me.XrLabel15, Me.XrLabel14, Me.XrLabel12, Me.XrLabel10, Me.XrLabel9, Me.XrLine1, Me.XrLabel29, Me.XrLabel28, Me.XrLabel27, Me.XrLabel26, Me.XrLabel25, Me.XrLabel24, Me.XrLabel23, Me.XrLabel22, Me.XrLabel21, Me.XrLabel20, Me.XrLabel19, Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.xrarrivaldate, Me.xrlossrate, Me.xrref, Me.xrvessel, Me.xrinvoice, Me.xrimporter, Me.xrentry, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.PageHeader.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageHeader.Height = 129
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.StylePriority.UseFont = False
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel30
        '
        Me.XrLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel30.Location = New System.Drawing.Point(1313, 87)
        Me.XrLabel30.Multiline = True
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.Size = New System.Drawing.Size(60, 33)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "In Bond Cost .03%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.Location = New System.Drawing.Point(1240, 87)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(67, 33)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Sugg. Wsale .25%"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.Location = New System.Drawing.Point(1187, 87)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(47, 33)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "Unit Cost"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.Location = New System.Drawing.Point(1127, 84)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(53, 33)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Previous Cost"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.Location = New System.Drawing.Point(1053, 84)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.Size = New System.Drawing.Size(67, 33)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Shipment Cost"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.Location = New System.Drawing.Point(560, 87)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(60, 33)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Addl. Exp."
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLine1
        '
        Me.XrLine1.Location = New System.Drawing.Point(7, 120)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Size = New System.Drawing.Size(1367, 6)
        '
        'XrLabel29
        '
        Me.XrLabel29.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel29.Location = New System.Drawing.Point(1000, 100)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.Size = New System.Drawing.Size(47, 17)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "Excise"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel28
        '
        Me.XrLabel28.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel28.Location = New System.Drawing.Point(933, 100)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.Size = New System.Drawing.Size(60, 17)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "GST"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel27
        '
        Me.XrLabel27.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel27.Location = New System.Drawing.Point(880, 100)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.Size = New System.Drawing.Size(47, 17)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "ET"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel26
        '
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel26.Location = New System.Drawing.Point(813, 100)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.Size = New System.Drawing.Size(60, 17)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "RRD"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel25
        '
        Me.XrLabel25.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel25.Location = New System.Drawing.Point(753, 100)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.Size = New System.Drawing.Size(53, 17)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "ID"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel24
        '
        Me.XrLabel24.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel24.Location = New System.Drawing.Point(753, 84)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.Size = New System.Drawing.Size(293, 15)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "--------------------- Duties (based on CIFValue) --------------------"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel23
        '
        Me.XrLabel23.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel23.Location = New System.Drawing.Point(713, 87)
        Me.XrLabel23.Multiline = True
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.Size = New System.Drawing.Size(33, 33)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "ID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rate"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel22
        '
        Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel22.Location = New System.Drawing.Point(627, 87)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.Size = New System.Drawing.Size(73, 33)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "Adjusted"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel21
        '
        Me.XrLabel21.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel21.Location = New System.Drawing.Point(493, 87)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.Size = New System.Drawing.Size(60, 33)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "Exch. Loss"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel20
        '
        Me.XrLabel20.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel20.Location = New System.Drawing.Point(407, 87)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.Size = New System.Drawing.Size(80, 33)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "Value CIF"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel19
        '
        Me.XrLabel19.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel19.Location = New System.Drawing.Point(333, 87)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.Size = New System.Drawing.Size(67, 33)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Value FOB"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.Location = New System.Drawing.Point(153, 87)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.Size = New System.Drawing.Size(173, 33)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Item Name"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.Location = New System.Drawing.Point(60, 87)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.Size = New System.Drawing.Size(87, 33)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "Stock Number"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.Location = New System.Drawing.Point(7, 87)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.Size = New System.Drawing.Size(47, 33)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "Invoice Qty"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrarrivaldate
        '
        Me.xrarrivaldate.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrarrivaldate.Location = New System.Drawing.Point(1013, 60)
        Me.xrarrivaldate.Name = "xrarrivaldate"
        Me.xrarrivaldate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrarrivaldate.Size = New System.Drawing.Size(133, 20)
        Me.xrarrivaldate.StylePriority.UseFont = False
        Me.xrarrivaldate.Text = " "
        '
        'xrlossrate
        '
        Me.xrlossrate.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrlossrate.Location = New System.Drawing.Point(920, 60)
        Me.xrlossrate.Name = "xrlossrate"
        Me.xrlossrate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlossrate.Size = New System.Drawing.Size(80, 20)
        Me.xrlossrate.StylePriority.UseFont = False
        Me.xrlossrate.Text = " "
        '
        'xrref
        '
        Me.xrref.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrref.Location = New System.Drawing.Point(833, 60)
        Me.xrref.Name = "xrref"
        Me.xrref.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrref.Size = New System.Drawing.Size(80, 20)
        Me.xrref.StylePriority.UseFont = False
        Me.xrref.Text = " "
        '
        'xrvessel
        '
        Me.xrvessel.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrvessel.Location = New System.Drawing.Point(627, 60)
        Me.xrvessel.Name = "xrvessel"
        Me.xrvessel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrvessel.Size = New System.Drawing.Size(200, 20)
        Me.xrvessel.StylePriority.UseFont = False
        Me.xrvessel.Text = " "
        '
        'xrinvoice
        '
        Me.xrinvoice.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrinvoice.Location = New System.Drawing.Point(493, 60)
        Me.xrinvoice.Name = "xrinvoice"
        Me.xrinvoice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrinvoice.Size = New System.Drawing.Size(127, 20)
        Me.xrinvoice.StylePriority.UseFont = False
        Me.xrinvoice.Text = " "
        '
        'xrimporter
        '
        Me.xrimporter.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrimporter.Location = New System.Drawing.Point(213, 60)
        Me.xrimporter.Name = "xrimporter"
        Me.xrimporter.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrimporter.Size = New System.Drawing.Size(267, 20)
        Me.xrimporter.StylePriority.UseFont = False
        Me.xrimporter.Text = " "
        '
        'xrentry
        '
        Me.xrentry.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrentry.Location = New System.Drawing.Point(93, 60)
        Me.xrentry.Name = "xrentry"
        Me.xrentry.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrentry.Size = New System.Drawing.Size(80, 20)
        Me.xrentry.StylePriority.UseFont = False
        Me.xrentry.Text = " "
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.Location = New System.Drawing.Point(1013, 40)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(133, 20)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "Arrival Date"
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.Location = New System.Drawing.Point(920, 40)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(80, 20)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "Rate of Loss"
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.Location = New System.Drawing.Point(627, 40)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(200, 20)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Vessel"
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.Location = New System.Drawing.Point(833, 40)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(80, 20)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "Ref:"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(93, 40)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(80, 20)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "Entry #"
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(493, 40)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(127, 20)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "Invoice #"
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(507, 7)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(400, 20)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "COST SHEET VERSION # 3"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(213, 40)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(267, 20)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Importer"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo2, Me.XrPageInfo1, Me.XrLine3})
        Me.PageFooter.Height = 48
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrSubreport1, Me.xrtotal_shipment, Me.xrtotal_ex, Me.xrtotal_gst, Me.xrtotal_et, Me.xrtotal_rrd, Me.xrtotal_id, Me.xrtotaladjusted, Me.xrtotaladditional, Me.xrtotalexchange, Me.XrLine2, Me.xrtotalcif, Me.xrtotalfob})
        Me.ReportFooter.Height = 74
        Me.ReportFooter.Name = "ReportFooter"
        '
        'xrtotalfob
        '
        Me.xrtotalfob.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotalfob.Location = New System.Drawing.Point(333, 7)
        Me.xrtotalfob.Name = "xrtotalfob"
        Me.xrtotalfob.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotalfob.Size = New System.Drawing.Size(67, 20)
        Me.xrtotalfob.StylePriority.UseFont = False
        Me.xrtotalfob.StylePriority.UseTextAlignment = False
        Me.xrtotalfob.Text = " "
        Me.xrtotalfob.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrtotalcif
        '
        Me.xrtotalcif.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotalcif.Location = New System.Drawing.Point(407, 7)
        Me.xrtotalcif.Name = "xrtotalcif"
        Me.xrtotalcif.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotalcif.Size = New System.Drawing.Size(80, 20)
        Me.xrtotalcif.StylePriority.UseFont = False
        Me.xrtotalcif.StylePriority.UseTextAlignment = False
        Me.xrtotalcif.Text = " "
        Me.xrtotalcif.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLine2
        '
        Me.XrLine2.Location = New System.Drawing.Point(7, 0)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Size = New System.Drawing.Size(1367, 7)
        '
        'xrtotalexchange
        '
        Me.xrtotalexchange.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotalexchange.Location = New System.Drawing.Point(493, 7)
        Me.xrtotalexchange.Name = "xrtotalexchange"
        Me.xrtotalexchange.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotalexchange.Size = New System.Drawing.Size(60, 20)
        Me.xrtotalexchange.StylePriority.UseFont = False
        Me.xrtotalexchange.StylePriority.UseTextAlignment = False
        Me.xrtotalexchange.Text = " "
        Me.xrtotalexchange.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrtotaladditional
        '
        Me.xrtotaladditional.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotaladditional.Location = New System.Drawing.Point(560, 7)
        Me.xrtotaladditional.Name = "xrtotaladditional"
        Me.xrtotaladditional.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotaladditional.Size = New System.Drawing.Size(60, 20)
        Me.xrtotaladditional.StylePriority.UseFont = False
        Me.xrtotaladditional.StylePriority.UseTextAlignment = False
        Me.xrtotaladditional.Text = " "
        Me.xrtotaladditional.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrtotaladjusted
        '
        Me.xrtotaladjusted.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotaladjusted.Location = New System.Drawing.Point(627, 7)
        Me.xrtotaladjusted.Name = "xrtotaladjusted"
        Me.xrtotaladjusted.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotaladjusted.Size = New System.Drawing.Size(73, 20)
        Me.xrtotaladjusted.StylePriority.UseFont = False
        Me.xrtotaladjusted.StylePriority.UseTextAlignment = False
        Me.xrtotaladjusted.Text = " "
        Me.xrtotaladjusted.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrtotal_id
        '
        Me.xrtotal_id.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotal_id.Location = New System.Drawing.Point(753, 7)
        Me.xrtotal_id.Name = "xrtotal_id"
        Me.xrtotal_id.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotal_id.Size = New System.Drawing.Size(53, 20)
        Me.xrtotal_id.StylePriority.UseFont = False
        Me.xrtotal_id.StylePriority.UseTextAlignment = False
        Me.xrtotal_id.Text = " "
        Me.xrtotal_id.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrtotal_rrd
        '
        Me.xrtotal_rrd.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotal_rrd.Location = New System.Drawing.Point(813, 7)
        Me.xrtotal_rrd.Name = "xrtotal_rrd"
        Me.xrtotal_rrd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotal_rrd.Size = New System.Drawing.Size(60, 20)
        Me.xrtotal_rrd.StylePriority.UseFont = False
        Me.xrtotal_rrd.StylePriority.UseTextAlignment = False
        Me.xrtotal_rrd.Text = " "
        Me.xrtotal_rrd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrtotal_et
        '
        Me.xrtotal_et.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotal_et.Location = New System.Drawing.Point(880, 7)
        Me.xrtotal_et.Name = "xrtotal_et"
        Me.xrtotal_et.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotal_et.Size = New System.Drawing.Size(47, 20)
        Me.xrtotal_et.StylePriority.UseFont = False
        Me.xrtotal_et.StylePriority.UseTextAlignment = False
        Me.xrtotal_et.Text = " "
        Me.xrtotal_et.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrtotal_gst
        '
        Me.xrtotal_gst.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotal_gst.Location = New System.Drawing.Point(933, 7)
        Me.xrtotal_gst.Name = "xrtotal_gst"
        Me.xrtotal_gst.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotal_gst.Size = New System.Drawing.Size(60, 20)
        Me.xrtotal_gst.StylePriority.UseFont = False
        Me.xrtotal_gst.StylePriority.UseTextAlignment = False
        Me.xrtotal_gst.Text = " "
        Me.xrtotal_gst.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrtotal_ex
        '
        Me.xrtotal_ex.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotal_ex.Location = New System.Drawing.Point(1000, 7)
        Me.xrtotal_ex.Name = "xrtotal_ex"
        Me.xrtotal_ex.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotal_ex.Size = New System.Drawing.Size(47, 20)
        Me.xrtotal_ex.StylePriority.UseFont = False
        Me.xrtotal_ex.StylePriority.UseTextAlignment = False
        Me.xrtotal_ex.Text = " "
        Me.xrtotal_ex.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrtotal_shipment
        '
        Me.xrtotal_shipment.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotal_shipment.Location = New System.Drawing.Point(1053, 7)
        Me.xrtotal_shipment.Name = "xrtotal_shipment"
        Me.xrtotal_shipment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotal_shipment.Size = New System.Drawing.Size(67, 20)
        Me.xrtotal_shipment.StylePriority.UseFont = False
        Me.xrtotal_shipment.StylePriority.UseTextAlignment = False
        Me.xrtotal_shipment.Text = " "
        Me.xrtotal_shipment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLine3
        '
        Me.XrLine3.Location = New System.Drawing.Point(7, 0)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.Size = New System.Drawing.Size(1367, 7)
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Location = New System.Drawing.Point(13, 13)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.Size = New System.Drawing.Size(40, 20)
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Location = New System.Drawing.Point(1173, 13)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo2.Size = New System.Drawing.Size(193, 20)
        '
        'XrSubreport1
        '
        Me.XrSubreport1.Location = New System.Drawing.Point(13, 33)
        Me.XrSubreport1.Name = "XrSubreport1"
        Me.XrSubreport1.ReportSource = Me.XtraAdditionalSummary1
        Me.XrSubreport1.Size = New System.Drawing.Size(453, 27)
        '
        'XtraCostSheetOld
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(10, 10, 10, 10)
        Me.PageHeight = 850
        Me.PageWidth = 1400
        Me.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.Version = "8.3"
        CType(Me.XtraAdditionalSummary1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlossrate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrref As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrvessel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrinvoice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrimporter As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrentry As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrarrivaldate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrexcisetaxes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrgsttaxes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrettaxes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrrrdtaxes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xridtaxes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xridrate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xradjusted As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlossofexchange As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrvaluecif As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrvaluefob As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xritemname As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrstocknumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrquantity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents xraddl As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrshipmentcost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrpreviouscost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrinbond As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrsuggested As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrunitcost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents xrtotalfob As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotalcif As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents xrtotalexchange As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotaladditional As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotaladjusted As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotal_id As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotal_rrd As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotal_ex As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotal_gst As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotal_et As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotal_shipment As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
    Private WithEvents XtraAdditionalSummary1 As Entries.XtraAdditionalSummary

End Class
