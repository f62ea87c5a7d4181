<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraPOWorkSheet
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    Private components As System.ComponentModel.IContainer

    'Required method for Designer support - do not modify
    'the contents of this method with the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.xrcifvalue = New DevExpress.XtraReports.UI.XRLabel()
        Me.xret = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrgst = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrrrd = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrimportduty = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrfobvalue = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrdescription = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrstocknumber = New DevExpress.XtraReports.UI.XRLabel()
        Me.xritemnumber = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrvessel = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrdateExpected = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrsupplier = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrdateissued = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrpurchase_order_number = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.xrtotalcif = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtotalet = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtotalgst = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtotalrrd = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtotalimport = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtotalfob = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrquantity = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrquantity, Me.xrcifvalue, Me.xret, Me.xrgst, Me.xrrrd, Me.xrimportduty, Me.xrfobvalue, Me.xrdescription, Me.xrstocknumber, Me.xritemnumber})
        Me.Detail.Height = 23
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrcifvalue
        '
        Me.xrcifvalue.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcifvalue.Location = New System.Drawing.Point(958, 0)
        Me.xrcifvalue.Name = "xrcifvalue"
        Me.xrcifvalue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcifvalue.Size = New System.Drawing.Size(83, 20)
        Me.xrcifvalue.StylePriority.UseFont = False
        Me.xrcifvalue.StylePriority.UseTextAlignment = False
        Me.xrcifvalue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xret
        '
        Me.xret.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xret.Location = New System.Drawing.Point(842, 0)
        Me.xret.Name = "xret"
        Me.xret.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xret.Size = New System.Drawing.Size(83, 20)
        Me.xret.StylePriority.UseFont = False
        Me.xret.StylePriority.UseTextAlignment = False
        Me.xret.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrgst
        '
        Me.xrgst.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrgst.Location = New System.Drawing.Point(758, 0)
        Me.xrgst.Name = "xrgst"
        Me.xrgst.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrgst.Size = New System.Drawing.Size(83, 20)
        Me.xrgst.StylePriority.UseFont = False
        Me.xrgst.StylePriority.UseTextAlignment = False
        Me.xrgst.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrrrd
        '
        Me.xrrrd.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrrrd.Location = New System.Drawing.Point(675, 0)
        Me.xrrrd.Name = "xrrrd"
        Me.xrrrd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrrrd.Size = New System.Drawing.Size(83, 20)
        Me.xrrrd.StylePriority.UseFont = False
        Me.xrrrd.StylePriority.UseTextAlignment = False
        Me.xrrrd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrimportduty
        '
        Me.xrimportduty.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrimportduty.Location = New System.Drawing.Point(592, 0)
        Me.xrimportduty.Name = "xrimportduty"
        Me.xrimportduty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrimportduty.Size = New System.Drawing.Size(83, 20)
        Me.xrimportduty.StylePriority.UseFont = False
        Me.xrimportduty.StylePriority.UseTextAlignment = False
        Me.xrimportduty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrfobvalue
        '
        Me.xrfobvalue.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrfobvalue.Location = New System.Drawing.Point(508, 0)
        Me.xrfobvalue.Name = "xrfobvalue"
        Me.xrfobvalue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrfobvalue.Size = New System.Drawing.Size(83, 20)
        Me.xrfobvalue.StylePriority.UseFont = False
        Me.xrfobvalue.StylePriority.UseTextAlignment = False
        Me.xrfobvalue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrdescription
        '
        Me.xrdescription.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdescription.Location = New System.Drawing.Point(233, 0)
        Me.xrdescription.Name = "xrdescription"
        Me.xrdescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdescription.Size = New System.Drawing.Size(267, 20)
        Me.xrdescription.StylePriority.UseFont = False
        Me.xrdescription.StylePriority.UseTextAlignment = False
        Me.xrdescription.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrstocknumber
        '
        Me.xrstocknumber.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrstocknumber.Location = New System.Drawing.Point(117, 0)
        Me.xrstocknumber.Name = "xrstocknumber"
        Me.xrstocknumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrstocknumber.Size = New System.Drawing.Size(108, 20)
        Me.xrstocknumber.StylePriority.UseFont = False
        Me.xrstocknumber.StylePriority.UseTextAlignment = False
        Me.xrstocknumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xritemnumber
        '
        Me.xritemnumber.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xritemnumber.Location = New System.Drawing.Point(8, 0)
        Me.xritemnumber.Name = "xritemnumber"
        Me.xritemnumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xritemnumber.Size = New System.Drawing.Size(58, 20)
        Me.xritemnumber.StylePriority.UseFont = False
        Me.xritemnumber.StylePriority.UseTextAlignment = False
        Me.xritemnumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.XrLabel3, Me.xrvessel, Me.xrdateExpected, Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLine1, Me.XrLabel9, Me.XrLabel8, Me.xrsupplier, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.xrdateissued, Me.XrLabel2, Me.xrpurchase_order_number, Me.XrLabel1})
        Me.PageHeader.Height = 129
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(300, 0)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(425, 42)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "PURCHASE ORDER WORKSHEET"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'xrvessel
        '
        Me.xrvessel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrvessel.Location = New System.Drawing.Point(842, 25)
        Me.xrvessel.Name = "xrvessel"
        Me.xrvessel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrvessel.Size = New System.Drawing.Size(208, 25)
        Me.xrvessel.StylePriority.UseFont = False
        '
        'xrdateExpected
        '
        Me.xrdateExpected.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdateExpected.Location = New System.Drawing.Point(842, 0)
        Me.xrdateExpected.Name = "xrdateExpected"
        Me.xrdateExpected.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdateExpected.Size = New System.Drawing.Size(142, 25)
        Me.xrdateExpected.StylePriority.UseFont = False
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.Location = New System.Drawing.Point(842, 92)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.Size = New System.Drawing.Size(83, 25)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "ET"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel15
        '
        Me.XrLabel15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.Location = New System.Drawing.Point(758, 92)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(83, 25)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "GST"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.Location = New System.Drawing.Point(675, 92)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(83, 25)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "RRD"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.Location = New System.Drawing.Point(592, 92)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.Size = New System.Drawing.Size(83, 25)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Import Duty"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.Location = New System.Drawing.Point(958, 92)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(83, 25)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "CIF Value"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.Location = New System.Drawing.Point(508, 92)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.Size = New System.Drawing.Size(83, 25)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "FOB Value"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.Location = New System.Drawing.Point(117, 92)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.Size = New System.Drawing.Size(108, 25)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Stock #"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLine1
        '
        Me.XrLine1.Location = New System.Drawing.Point(8, 117)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Size = New System.Drawing.Size(1042, 8)
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.Location = New System.Drawing.Point(233, 92)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(267, 25)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Description of Item"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.Location = New System.Drawing.Point(8, 92)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(58, 25)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Item #"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrsupplier
        '
        Me.xrsupplier.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrsupplier.Location = New System.Drawing.Point(133, 50)
        Me.xrsupplier.Name = "xrsupplier"
        Me.xrsupplier.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrsupplier.Size = New System.Drawing.Size(367, 25)
        Me.xrsupplier.StylePriority.UseFont = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.Location = New System.Drawing.Point(8, 50)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(125, 25)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Name of Supplier"
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.Location = New System.Drawing.Point(750, 25)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(92, 25)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "On Vessel"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(750, 0)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(92, 25)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "Date Expected"
        '
        'xrdateissued
        '
        Me.xrdateissued.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdateissued.Location = New System.Drawing.Point(133, 25)
        Me.xrdateissued.Name = "xrdateissued"
        Me.xrdateissued.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdateissued.Size = New System.Drawing.Size(100, 25)
        Me.xrdateissued.StylePriority.UseFont = False
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(8, 25)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(125, 25)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "Date Issued/Created"
        '
        'xrpurchase_order_number
        '
        Me.xrpurchase_order_number.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrpurchase_order_number.Location = New System.Drawing.Point(133, 0)
        Me.xrpurchase_order_number.Name = "xrpurchase_order_number"
        Me.xrpurchase_order_number.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrpurchase_order_number.Size = New System.Drawing.Size(100, 25)
        Me.xrpurchase_order_number.StylePriority.UseFont = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(8, 0)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(125, 25)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Purchase Order #"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel32, Me.XrLabel54, Me.XrPageInfo1, Me.XrPageInfo2})
        Me.PageFooter.Height = 66
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel32
        '
        Me.XrLabel32.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel32.Location = New System.Drawing.Point(208, 17)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.Size = New System.Drawing.Size(600, 25)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "Generated by AlreNo_ce"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel54
        '
        Me.XrLabel54.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel54.Location = New System.Drawing.Point(950, 17)
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel54.Size = New System.Drawing.Size(50, 25)
        Me.XrLabel54.StylePriority.UseFont = False
        Me.XrLabel54.Text = "Page #"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Location = New System.Drawing.Point(1000, 17)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.Size = New System.Drawing.Size(50, 25)
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Location = New System.Drawing.Point(8, 17)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo2.PageInfo = CType(16, DevExpress.XtraPrinting.PageInfo)
        Me.XrPageInfo2.Size = New System.Drawing.Size(175, 25)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrtotalcif, Me.XrLine2, Me.xrtotalet, Me.xrtotalgst, Me.xrtotalrrd, Me.xrtotalimport, Me.XrLabel17, Me.xrtotalfob})
        Me.ReportFooter.Height = 40
        Me.ReportFooter.Name = "ReportFooter"
        '
        'xrtotalcif
        '
        Me.xrtotalcif.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotalcif.Location = New System.Drawing.Point(958, 17)
        Me.xrtotalcif.Name = "xrtotalcif"
        Me.xrtotalcif.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotalcif.Size = New System.Drawing.Size(83, 20)
        Me.xrtotalcif.StylePriority.UseFont = False
        Me.xrtotalcif.StylePriority.UseTextAlignment = False
        Me.xrtotalcif.Text = "xrtotalcif"
        Me.xrtotalcif.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrtotalet
        '
        Me.xrtotalet.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotalet.Location = New System.Drawing.Point(842, 17)
        Me.xrtotalet.Name = "xrtotalet"
        Me.xrtotalet.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotalet.Size = New System.Drawing.Size(83, 20)
        Me.xrtotalet.StylePriority.UseFont = False
        Me.xrtotalet.StylePriority.UseTextAlignment = False
        Me.xrtotalet.Text = "xrtotalet"
        Me.xrtotalet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrtotalgst
        '
        Me.xrtotalgst.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotalgst.Location = New System.Drawing.Point(758, 17)
        Me.xrtotalgst.Name = "xrtotalgst"
        Me.xrtotalgst.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotalgst.Size = New System.Drawing.Size(83, 20)
        Me.xrtotalgst.StylePriority.UseFont = False
        Me.xrtotalgst.StylePriority.UseTextAlignment = False
        Me.xrtotalgst.Text = "xrtotalgst"
        Me.xrtotalgst.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrtotalrrd
        '
        Me.xrtotalrrd.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotalrrd.Location = New System.Drawing.Point(675, 17)
        Me.xrtotalrrd.Name = "xrtotalrrd"
        Me.xrtotalrrd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotalrrd.Size = New System.Drawing.Size(83, 20)
        Me.xrtotalrrd.StylePriority.UseFont = False
        Me.xrtotalrrd.StylePriority.UseTextAlignment = False
        Me.xrtotalrrd.Text = "xrtotalrrd"
        Me.xrtotalrrd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrtotalimport
        '
        Me.xrtotalimport.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotalimport.Location = New System.Drawing.Point(592, 17)
        Me.xrtotalimport.Name = "xrtotalimport"
        Me.xrtotalimport.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotalimport.Size = New System.Drawing.Size(83, 20)
        Me.xrtotalimport.StylePriority.UseFont = False
        Me.xrtotalimport.StylePriority.UseTextAlignment = False
        Me.xrtotalimport.Text = "xrtotalimport"
        Me.xrtotalimport.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.Location = New System.Drawing.Point(8, 17)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.Size = New System.Drawing.Size(208, 20)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "Purchase Order Worksheet Totals:"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrtotalfob
        '
        Me.xrtotalfob.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotalfob.Location = New System.Drawing.Point(508, 17)
        Me.xrtotalfob.Name = "xrtotalfob"
        Me.xrtotalfob.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotalfob.Size = New System.Drawing.Size(83, 20)
        Me.xrtotalfob.StylePriority.UseFont = False
        Me.xrtotalfob.StylePriority.UseTextAlignment = False
        Me.xrtotalfob.Text = "xrtotalfob"
        Me.xrtotalfob.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrLine2
        '
        Me.XrLine2.Location = New System.Drawing.Point(8, 8)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Size = New System.Drawing.Size(1033, 8)
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.Location = New System.Drawing.Point(75, 92)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(33, 25)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Qty"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrquantity
        '
        Me.xrquantity.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrquantity.Location = New System.Drawing.Point(75, 0)
        Me.xrquantity.Name = "xrquantity"
        Me.xrquantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrquantity.Size = New System.Drawing.Size(33, 20)
        Me.xrquantity.StylePriority.UseFont = False
        Me.xrquantity.StylePriority.UseTextAlignment = False
        Me.xrquantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XtraPOWorkSheet
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 20, 20)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Version = "8.3"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents xrdateissued As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrpurchase_order_number As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrsupplier As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrcifvalue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xret As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrgst As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrrrd As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrimportduty As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrfobvalue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdescription As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrstocknumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xritemnumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrvessel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdateExpected As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents xrtotalimport As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotalfob As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotalcif As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotalet As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotalgst As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotalrrd As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrquantity As DevExpress.XtraReports.UI.XRLabel
End Class
