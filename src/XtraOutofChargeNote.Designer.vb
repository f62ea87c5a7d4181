<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraOutofChargeNote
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

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.xrwording2 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrwording = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdate2 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdate1 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdocument2 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdocument1 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrrotation2 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrrotation1 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrvessel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrvessel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrstation2 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrstation1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine15 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine14 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrlabeldescription2 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrlabelnos2 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrlabelmarks2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine13 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine12 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine11 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine10 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine9 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine8 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine7 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrlabeldescription = New DevExpress.XtraReports.UI.XRLabel
        Me.xrlabelnos = New DevExpress.XtraReports.UI.XRLabel
        Me.xrlabelmarks = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine6 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdepartment2 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdepartment1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.xrcontainer1 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrcontainer2 = New DevExpress.XtraReports.UI.XRLabel
        Me.Xraddress1 = New DevExpress.XtraReports.UI.XRLabel
        Me.Xraddress2 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Xraddress2, Me.Xraddress1, Me.xrcontainer2, Me.xrcontainer1, Me.xrwording2, Me.xrwording, Me.xrdate2, Me.xrdate1, Me.xrdocument2, Me.xrdocument1, Me.xrrotation2, Me.xrrotation1, Me.xrvessel2, Me.xrvessel1, Me.xrstation2, Me.xrstation1, Me.XrLine15, Me.XrLine14, Me.XrLabel31, Me.XrLabel30, Me.xrlabeldescription2, Me.xrlabelnos2, Me.xrlabelmarks2, Me.XrLabel26, Me.XrLabel25, Me.XrLine13, Me.XrLine12, Me.XrLine11, Me.XrLabel24, Me.XrLine10, Me.XrLabel23, Me.XrLine9, Me.XrLabel22, Me.XrLine8, Me.XrLine7, Me.XrLabel21, Me.XrLabel20, Me.xrlabeldescription, Me.xrlabelnos, Me.xrlabelmarks, Me.XrLabel19, Me.XrLabel18, Me.XrLine6, Me.XrLine5, Me.XrLine4, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLine3, Me.XrLine2, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.xrdepartment2, Me.xrdepartment1, Me.XrLabel2, Me.XrLabel1, Me.XrLine1})
        Me.Detail.Height = 783
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrwording2
        '
        Me.xrwording2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrwording2.Location = New System.Drawing.Point(767, 547)
        Me.xrwording2.Name = "xrwording2"
        Me.xrwording2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrwording2.Size = New System.Drawing.Size(260, 53)
        Me.xrwording2.StylePriority.UseFont = False
        '
        'xrwording
        '
        Me.xrwording.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrwording.Location = New System.Drawing.Point(233, 547)
        Me.xrwording.Name = "xrwording"
        Me.xrwording.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrwording.Size = New System.Drawing.Size(267, 53)
        Me.xrwording.StylePriority.UseFont = False
        '
        'xrdate2
        '
        Me.xrdate2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdate2.Location = New System.Drawing.Point(900, 225)
        Me.xrdate2.Name = "xrdate2"
        Me.xrdate2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdate2.Size = New System.Drawing.Size(117, 25)
        Me.xrdate2.StylePriority.UseFont = False
        '
        'xrdate1
        '
        Me.xrdate1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdate1.Location = New System.Drawing.Point(400, 225)
        Me.xrdate1.Name = "xrdate1"
        Me.xrdate1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdate1.Size = New System.Drawing.Size(108, 25)
        Me.xrdate1.StylePriority.UseFont = False
        '
        'xrdocument2
        '
        Me.xrdocument2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdocument2.Location = New System.Drawing.Point(633, 275)
        Me.xrdocument2.Name = "xrdocument2"
        Me.xrdocument2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdocument2.Size = New System.Drawing.Size(175, 25)
        Me.xrdocument2.StylePriority.UseFont = False
        Me.xrdocument2.Text = "Station"
        '
        'xrdocument1
        '
        Me.xrdocument1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdocument1.Location = New System.Drawing.Point(100, 275)
        Me.xrdocument1.Name = "xrdocument1"
        Me.xrdocument1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdocument1.Size = New System.Drawing.Size(200, 25)
        Me.xrdocument1.StylePriority.UseFont = False
        Me.xrdocument1.Text = "Station"
        '
        'xrrotation2
        '
        Me.xrrotation2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrrotation2.Location = New System.Drawing.Point(642, 225)
        Me.xrrotation2.Name = "xrrotation2"
        Me.xrrotation2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrrotation2.Size = New System.Drawing.Size(133, 25)
        Me.xrrotation2.StylePriority.UseFont = False
        Me.xrrotation2.Text = "Station"
        '
        'xrrotation1
        '
        Me.xrrotation1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrrotation1.Location = New System.Drawing.Point(108, 225)
        Me.xrrotation1.Name = "xrrotation1"
        Me.xrrotation1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrrotation1.Size = New System.Drawing.Size(150, 25)
        Me.xrrotation1.StylePriority.UseFont = False
        Me.xrrotation1.Text = "Station"
        '
        'xrvessel2
        '
        Me.xrvessel2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrvessel2.Location = New System.Drawing.Point(700, 175)
        Me.xrvessel2.Name = "xrvessel2"
        Me.xrvessel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrvessel2.Size = New System.Drawing.Size(300, 25)
        Me.xrvessel2.StylePriority.UseFont = False
        Me.xrvessel2.Text = "Station"
        '
        'xrvessel1
        '
        Me.xrvessel1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrvessel1.Location = New System.Drawing.Point(167, 175)
        Me.xrvessel1.Name = "xrvessel1"
        Me.xrvessel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrvessel1.Size = New System.Drawing.Size(325, 25)
        Me.xrvessel1.StylePriority.UseFont = False
        Me.xrvessel1.Text = "Station"
        '
        'xrstation2
        '
        Me.xrstation2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrstation2.Location = New System.Drawing.Point(617, 125)
        Me.xrstation2.Name = "xrstation2"
        Me.xrstation2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrstation2.Size = New System.Drawing.Size(325, 25)
        Me.xrstation2.StylePriority.UseFont = False
        Me.xrstation2.Text = "Station"
        '
        'xrstation1
        '
        Me.xrstation1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrstation1.Location = New System.Drawing.Point(83, 125)
        Me.xrstation1.Name = "xrstation1"
        Me.xrstation1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrstation1.Size = New System.Drawing.Size(325, 25)
        Me.xrstation1.StylePriority.UseFont = False
        Me.xrstation1.Text = "Station"
        '
        'XrLine15
        '
        Me.XrLine15.Location = New System.Drawing.Point(750, 667)
        Me.XrLine15.Name = "XrLine15"
        Me.XrLine15.Size = New System.Drawing.Size(183, 9)
        '
        'XrLine14
        '
        Me.XrLine14.Location = New System.Drawing.Point(750, 633)
        Me.XrLine14.Name = "XrLine14"
        Me.XrLine14.Size = New System.Drawing.Size(183, 9)
        '
        'XrLabel31
        '
        Me.XrLabel31.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel31.Location = New System.Drawing.Point(942, 650)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.Size = New System.Drawing.Size(83, 25)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "Date"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel30
        '
        Me.XrLabel30.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel30.Location = New System.Drawing.Point(942, 617)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.Size = New System.Drawing.Size(83, 25)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "Officer"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrlabeldescription2
        '
        Me.xrlabeldescription2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrlabeldescription2.Location = New System.Drawing.Point(767, 408)
        Me.xrlabeldescription2.Name = "xrlabeldescription2"
        Me.xrlabeldescription2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlabeldescription2.Size = New System.Drawing.Size(260, 125)
        Me.xrlabeldescription2.StylePriority.UseFont = False
        Me.xrlabeldescription2.Text = "Description of Goods"
        '
        'xrlabelnos2
        '
        Me.xrlabelnos2.Location = New System.Drawing.Point(683, 408)
        Me.xrlabelnos2.Name = "xrlabelnos2"
        Me.xrlabelnos2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlabelnos2.Size = New System.Drawing.Size(58, 125)
        Me.xrlabelnos2.Text = "No."
        '
        'xrlabelmarks2
        '
        Me.xrlabelmarks2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrlabelmarks2.Location = New System.Drawing.Point(542, 440)
        Me.xrlabelmarks2.Name = "xrlabelmarks2"
        Me.xrlabelmarks2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlabelmarks2.Size = New System.Drawing.Size(118, 33)
        Me.xrlabelmarks2.StylePriority.UseFont = False
        Me.xrlabelmarks2.Text = "Marks & Nos"
        '
        'XrLabel26
        '
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel26.Location = New System.Drawing.Point(550, 717)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.Size = New System.Drawing.Size(467, 25)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.Text = "Note:  This document must be presented along with your Customs Entries"
        '
        'XrLabel25
        '
        Me.XrLabel25.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel25.Location = New System.Drawing.Point(547, 547)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.Size = New System.Drawing.Size(207, 17)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.Text = "Total number of packages in words"
        '
        'XrLine13
        '
        Me.XrLine13.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine13.Location = New System.Drawing.Point(750, 350)
        Me.XrLine13.Name = "XrLine13"
        Me.XrLine13.Size = New System.Drawing.Size(8, 187)
        '
        'XrLine12
        '
        Me.XrLine12.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine12.Location = New System.Drawing.Point(667, 350)
        Me.XrLine12.Name = "XrLine12"
        Me.XrLine12.Size = New System.Drawing.Size(8, 187)
        '
        'XrLine11
        '
        Me.XrLine11.Location = New System.Drawing.Point(542, 533)
        Me.XrLine11.Name = "XrLine11"
        Me.XrLine11.Size = New System.Drawing.Size(483, 8)
        '
        'XrLabel24
        '
        Me.XrLabel24.Location = New System.Drawing.Point(792, 358)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.Size = New System.Drawing.Size(233, 25)
        Me.XrLabel24.Text = "Description of Goods"
        '
        'XrLine10
        '
        Me.XrLine10.Location = New System.Drawing.Point(542, 345)
        Me.XrLine10.Name = "XrLine10"
        Me.XrLine10.Size = New System.Drawing.Size(483, 8)
        '
        'XrLabel23
        '
        Me.XrLabel23.Location = New System.Drawing.Point(542, 358)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.Size = New System.Drawing.Size(108, 25)
        Me.XrLabel23.Text = "Marks & Nos"
        '
        'XrLine9
        '
        Me.XrLine9.Location = New System.Drawing.Point(542, 392)
        Me.XrLine9.Name = "XrLine9"
        Me.XrLine9.Size = New System.Drawing.Size(483, 8)
        '
        'XrLabel22
        '
        Me.XrLabel22.Location = New System.Drawing.Point(692, 358)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.Size = New System.Drawing.Size(33, 25)
        Me.XrLabel22.Text = "No."
        '
        'XrLine8
        '
        Me.XrLine8.Location = New System.Drawing.Point(250, 667)
        Me.XrLine8.Name = "XrLine8"
        Me.XrLine8.Size = New System.Drawing.Size(183, 9)
        '
        'XrLine7
        '
        Me.XrLine7.Location = New System.Drawing.Point(250, 633)
        Me.XrLine7.Name = "XrLine7"
        Me.XrLine7.Size = New System.Drawing.Size(183, 9)
        '
        'XrLabel21
        '
        Me.XrLabel21.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel21.Location = New System.Drawing.Point(442, 650)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.Size = New System.Drawing.Size(58, 25)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "Date"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel20
        '
        Me.XrLabel20.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel20.Location = New System.Drawing.Point(442, 617)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.Size = New System.Drawing.Size(58, 25)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "Officer"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrlabeldescription
        '
        Me.xrlabeldescription.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrlabeldescription.Location = New System.Drawing.Point(240, 408)
        Me.xrlabeldescription.Name = "xrlabeldescription"
        Me.xrlabeldescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlabeldescription.Size = New System.Drawing.Size(260, 118)
        Me.xrlabeldescription.StylePriority.UseFont = False
        Me.xrlabeldescription.Text = "Description of Goods"
        '
        'xrlabelnos
        '
        Me.xrlabelnos.Location = New System.Drawing.Point(158, 408)
        Me.xrlabelnos.Name = "xrlabelnos"
        Me.xrlabelnos.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlabelnos.Size = New System.Drawing.Size(58, 125)
        Me.xrlabelnos.Text = "No."
        '
        'xrlabelmarks
        '
        Me.xrlabelmarks.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrlabelmarks.Location = New System.Drawing.Point(13, 440)
        Me.xrlabelmarks.Name = "xrlabelmarks"
        Me.xrlabelmarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlabelmarks.Size = New System.Drawing.Size(127, 33)
        Me.xrlabelmarks.StylePriority.UseFont = False
        Me.xrlabelmarks.Text = "Marks & Nos"
        '
        'XrLabel19
        '
        Me.XrLabel19.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel19.Location = New System.Drawing.Point(8, 717)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.Size = New System.Drawing.Size(483, 25)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.Text = "Note:  This document must be presented along with your Customs Entries"
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.Location = New System.Drawing.Point(20, 547)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.Size = New System.Drawing.Size(208, 17)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.Text = "Total number of packages in words"
        '
        'XrLine6
        '
        Me.XrLine6.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine6.Location = New System.Drawing.Point(225, 350)
        Me.XrLine6.Name = "XrLine6"
        Me.XrLine6.Size = New System.Drawing.Size(8, 187)
        '
        'XrLine5
        '
        Me.XrLine5.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine5.Location = New System.Drawing.Point(142, 350)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.Size = New System.Drawing.Size(8, 187)
        '
        'XrLine4
        '
        Me.XrLine4.Location = New System.Drawing.Point(8, 533)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.Size = New System.Drawing.Size(492, 8)
        '
        'XrLabel17
        '
        Me.XrLabel17.Location = New System.Drawing.Point(267, 358)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.Size = New System.Drawing.Size(233, 25)
        Me.XrLabel17.Text = "Description of Goods"
        '
        'XrLabel16
        '
        Me.XrLabel16.Location = New System.Drawing.Point(167, 358)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.Size = New System.Drawing.Size(33, 25)
        Me.XrLabel16.Text = "No."
        '
        'XrLabel15
        '
        Me.XrLabel15.Location = New System.Drawing.Point(17, 358)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(108, 25)
        Me.XrLabel15.Text = "Marks & Nos"
        '
        'XrLine3
        '
        Me.XrLine3.Location = New System.Drawing.Point(8, 392)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.Size = New System.Drawing.Size(492, 8)
        '
        'XrLine2
        '
        Me.XrLine2.Location = New System.Drawing.Point(8, 345)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Size = New System.Drawing.Size(492, 8)
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.Location = New System.Drawing.Point(817, 267)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(200, 42)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.Text = "are examined and delivered out of charge of the Customs & Excise"
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.Location = New System.Drawing.Point(308, 275)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.Size = New System.Drawing.Size(200, 42)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "are examined and delivered out of charge of the Customs & Excise"
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.Location = New System.Drawing.Point(542, 275)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(83, 25)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "BOL/AWB"
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.Location = New System.Drawing.Point(8, 275)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.Size = New System.Drawing.Size(83, 25)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "BOL/AWB"
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.Location = New System.Drawing.Point(850, 225)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.Size = New System.Drawing.Size(42, 25)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "Date"
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.Location = New System.Drawing.Point(333, 225)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(58, 25)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "Date"
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.Location = New System.Drawing.Point(542, 225)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(92, 25)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "Rotation No."
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.Location = New System.Drawing.Point(8, 225)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(92, 25)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "Rotation No."
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.Location = New System.Drawing.Point(542, 175)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(150, 25)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "The following goods ex"
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.Location = New System.Drawing.Point(8, 175)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(150, 25)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "The following goods ex"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(542, 125)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(67, 25)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "Station"
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(8, 125)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(67, 25)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "Station"
        '
        'xrdepartment2
        '
        Me.xrdepartment2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdepartment2.Location = New System.Drawing.Point(558, 42)
        Me.xrdepartment2.Name = "xrdepartment2"
        Me.xrdepartment2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdepartment2.Size = New System.Drawing.Size(375, 25)
        Me.xrdepartment2.StylePriority.UseFont = False
        Me.xrdepartment2.Text = "OUT OF CHARGE NOTE"
        '
        'xrdepartment1
        '
        Me.xrdepartment1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdepartment1.Location = New System.Drawing.Point(33, 42)
        Me.xrdepartment1.Name = "xrdepartment1"
        Me.xrdepartment1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdepartment1.Size = New System.Drawing.Size(375, 25)
        Me.xrdepartment1.StylePriority.UseFont = False
        Me.xrdepartment1.Text = "OUT OF CHARGE NOTE"
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(558, 8)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(184, 25)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "OUT OF CHARGE NOTE"
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(33, 8)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(184, 25)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "OUT OF CHARGE NOTE"
        '
        'XrLine1
        '
        Me.XrLine1.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine1.Location = New System.Drawing.Point(517, 0)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Size = New System.Drawing.Size(8, 775)
        '
        'PageHeader
        '
        Me.PageHeader.Height = 3
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Height = 6
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrcontainer1
        '
        Me.xrcontainer1.Location = New System.Drawing.Point(13, 407)
        Me.xrcontainer1.Name = "xrcontainer1"
        Me.xrcontainer1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcontainer1.Size = New System.Drawing.Size(127, 25)
        Me.xrcontainer1.Text = "Marks & Nos"
        '
        'xrcontainer2
        '
        Me.xrcontainer2.Location = New System.Drawing.Point(540, 407)
        Me.xrcontainer2.Name = "xrcontainer2"
        Me.xrcontainer2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcontainer2.Size = New System.Drawing.Size(120, 25)
        Me.xrcontainer2.Text = "Marks & Nos"
        '
        'Xraddress1
        '
        Me.Xraddress1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xraddress1.Location = New System.Drawing.Point(13, 480)
        Me.Xraddress1.Name = "Xraddress1"
        Me.Xraddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Xraddress1.Size = New System.Drawing.Size(127, 53)
        Me.Xraddress1.StylePriority.UseFont = False
        Me.Xraddress1.Text = "Marks & Nos"
        '
        'Xraddress2
        '
        Me.Xraddress2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Xraddress2.Location = New System.Drawing.Point(540, 480)
        Me.Xraddress2.Name = "Xraddress2"
        Me.Xraddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Xraddress2.Size = New System.Drawing.Size(127, 53)
        Me.Xraddress2.StylePriority.UseFont = False
        Me.Xraddress2.Text = "Marks & Nos"
        '
        'XtraOutofChargeNote
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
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
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdepartment2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdepartment1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlabeldescription As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlabelnos As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlabelmarks As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine15 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine14 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlabeldescription2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlabelnos2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlabelmarks2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine13 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine12 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine11 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine10 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine9 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine8 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrstation2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrstation1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdate2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdate1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdocument2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdocument1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrrotation2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrrotation1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrvessel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrvessel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrwording2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrwording As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrcontainer2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrcontainer1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Xraddress2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Xraddress1 As DevExpress.XtraReports.UI.XRLabel
End Class
