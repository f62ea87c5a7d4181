<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraConsignmentNote2
    Inherits DevExpress.XtraReports.UI.XtraReport

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraConsignmentNote2))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.xrcarrierdate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrcarriersignature = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrcarrieragent = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrgoodsdescription = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrtotal_fob = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdefault_currency = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdelivery_terms = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrfreight_mode = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrfreight = New DevExpress.XtraReports.UI.XRLabel
        Me.xrinsurance = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrfrt_xch_currency = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrins_xch_currency = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdrivername = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdriverdate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrDriverSignature = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrconveyanceagent = New DevExpress.XtraReports.UI.XRLabel
        Me.xragentsignature = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdateconveyance = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrCoatofArms = New DevExpress.XtraReports.UI.XRPictureBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Height = 3
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrcarrierdate, Me.XrLine5, Me.XrLabel38, Me.xrcarriersignature, Me.XrLabel37, Me.XrLabel36, Me.xrcarrieragent, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.xrgoodsdescription, Me.XrLabel1, Me.xrtotal_fob, Me.XrLabel2, Me.xrdefault_currency, Me.XrLabel7, Me.xrdelivery_terms, Me.XrLabel9, Me.xrfreight_mode, Me.XrLabel11, Me.xrfreight, Me.xrinsurance, Me.XrLabel14, Me.XrLabel15, Me.xrfrt_xch_currency, Me.XrLabel17, Me.xrins_xch_currency, Me.XrLine1, Me.XrLabel19, Me.XrLabel20, Me.XrLabel21, Me.xrdrivername, Me.XrLabel23, Me.XrLine2, Me.XrLabel24, Me.xrdriverdate, Me.XrDriverSignature, Me.XrLabel26, Me.XrLabel27, Me.XrLabel28, Me.xrconveyanceagent, Me.xragentsignature, Me.XrLine3, Me.XrLabel30, Me.xrdateconveyance, Me.XrLabel32, Me.XrLine4, Me.XrLabel33, Me.XrLabel34})
        Me.PageHeader.Height = 957
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrcarrierdate
        '
        Me.xrcarrierdate.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrcarrierdate.Location = New System.Drawing.Point(633, 933)
        Me.xrcarrierdate.Name = "xrcarrierdate"
        Me.xrcarrierdate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcarrierdate.Size = New System.Drawing.Size(160, 20)
        Me.xrcarrierdate.StylePriority.UseBorders = False
        Me.xrcarrierdate.Text = " "
        '
        'XrLine5
        '
        Me.XrLine5.Location = New System.Drawing.Point(227, 947)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.Size = New System.Drawing.Size(320, 6)
        '
        'XrLabel38
        '
        Me.XrLabel38.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel38.Location = New System.Drawing.Point(567, 933)
        Me.XrLabel38.Multiline = True
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.Size = New System.Drawing.Size(60, 20)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.Text = "Date:"
        '
        'xrcarriersignature
        '
        Me.xrcarriersignature.Location = New System.Drawing.Point(227, 893)
        Me.xrcarriersignature.Name = "xrcarriersignature"
        Me.xrcarriersignature.Size = New System.Drawing.Size(320, 53)
        Me.xrcarriersignature.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'XrLabel37
        '
        Me.XrLabel37.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel37.Location = New System.Drawing.Point(27, 913)
        Me.XrLabel37.Multiline = True
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.Size = New System.Drawing.Size(167, 20)
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.Text = "Signature:"
        '
        'XrLabel36
        '
        Me.XrLabel36.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel36.Location = New System.Drawing.Point(27, 867)
        Me.XrLabel36.Multiline = True
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.Size = New System.Drawing.Size(167, 20)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.Text = "Carrier Agent:"
        '
        'xrcarrieragent
        '
        Me.xrcarrieragent.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrcarrieragent.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcarrieragent.Location = New System.Drawing.Point(213, 867)
        Me.xrcarrieragent.Name = "xrcarrieragent"
        Me.xrcarrieragent.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcarrieragent.Size = New System.Drawing.Size(367, 20)
        Me.xrcarrieragent.StylePriority.UseBorders = False
        Me.xrcarrieragent.StylePriority.UseFont = False
        Me.xrcarrieragent.Text = " "
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(60, 7)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(253, 27)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "CONSIGNMENT"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel4.Location = New System.Drawing.Point(27, 7)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(27, 27)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "V."
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.Location = New System.Drawing.Point(27, 47)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(167, 20)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "Description of Goods:"
        '
        'xrgoodsdescription
        '
        Me.xrgoodsdescription.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrgoodsdescription.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrgoodsdescription.Location = New System.Drawing.Point(233, 40)
        Me.xrgoodsdescription.Name = "xrgoodsdescription"
        Me.xrgoodsdescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrgoodsdescription.Size = New System.Drawing.Size(560, 53)
        Me.xrgoodsdescription.StylePriority.UseBorders = False
        Me.xrgoodsdescription.StylePriority.UseFont = False
        Me.xrgoodsdescription.Text = " "
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(33, 107)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(167, 20)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Invoice Value:"
        '
        'xrtotal_fob
        '
        Me.xrtotal_fob.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrtotal_fob.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrtotal_fob.Location = New System.Drawing.Point(233, 107)
        Me.xrtotal_fob.Name = "xrtotal_fob"
        Me.xrtotal_fob.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotal_fob.Size = New System.Drawing.Size(147, 20)
        Me.xrtotal_fob.StylePriority.UseBorders = False
        Me.xrtotal_fob.StylePriority.UseFont = False
        Me.xrtotal_fob.Text = " "
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(413, 107)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(80, 20)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "Currency:"
        '
        'xrdefault_currency
        '
        Me.xrdefault_currency.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrdefault_currency.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdefault_currency.Location = New System.Drawing.Point(493, 107)
        Me.xrdefault_currency.Name = "xrdefault_currency"
        Me.xrdefault_currency.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdefault_currency.Size = New System.Drawing.Size(120, 20)
        Me.xrdefault_currency.StylePriority.UseBorders = False
        Me.xrdefault_currency.StylePriority.UseFont = False
        Me.xrdefault_currency.Text = " "
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.Location = New System.Drawing.Point(660, 107)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(127, 20)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "Delivery Terms:"
        '
        'xrdelivery_terms
        '
        Me.xrdelivery_terms.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrdelivery_terms.Location = New System.Drawing.Point(660, 133)
        Me.xrdelivery_terms.Name = "xrdelivery_terms"
        Me.xrdelivery_terms.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdelivery_terms.Size = New System.Drawing.Size(133, 20)
        Me.xrdelivery_terms.StylePriority.UseBorders = False
        Me.xrdelivery_terms.Text = " "
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.Location = New System.Drawing.Point(33, 160)
        Me.XrLabel9.Multiline = True
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(167, 20)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "Freight Instructions:"
        '
        'xrfreight_mode
        '
        Me.xrfreight_mode.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrfreight_mode.Location = New System.Drawing.Point(233, 160)
        Me.xrfreight_mode.Name = "xrfreight_mode"
        Me.xrfreight_mode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrfreight_mode.Size = New System.Drawing.Size(380, 20)
        Me.xrfreight_mode.StylePriority.UseBorders = False
        Me.xrfreight_mode.Text = " "
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.Location = New System.Drawing.Point(33, 193)
        Me.XrLabel11.Multiline = True
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.Size = New System.Drawing.Size(167, 20)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "Freight:"
        '
        'xrfreight
        '
        Me.xrfreight.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrfreight.Location = New System.Drawing.Point(233, 193)
        Me.xrfreight.Name = "xrfreight"
        Me.xrfreight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrfreight.Size = New System.Drawing.Size(147, 20)
        Me.xrfreight.StylePriority.UseBorders = False
        Me.xrfreight.Text = " "
        '
        'xrinsurance
        '
        Me.xrinsurance.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrinsurance.Location = New System.Drawing.Point(233, 227)
        Me.xrinsurance.Name = "xrinsurance"
        Me.xrinsurance.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrinsurance.Size = New System.Drawing.Size(147, 20)
        Me.xrinsurance.StylePriority.UseBorders = False
        Me.xrinsurance.Text = " "
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.Location = New System.Drawing.Point(33, 227)
        Me.XrLabel14.Multiline = True
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(167, 20)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.Text = "Insurance:"
        '
        'XrLabel15
        '
        Me.XrLabel15.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.Location = New System.Drawing.Point(413, 193)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(80, 20)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "Currency:"
        '
        'xrfrt_xch_currency
        '
        Me.xrfrt_xch_currency.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrfrt_xch_currency.Location = New System.Drawing.Point(493, 193)
        Me.xrfrt_xch_currency.Name = "xrfrt_xch_currency"
        Me.xrfrt_xch_currency.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrfrt_xch_currency.Size = New System.Drawing.Size(120, 20)
        Me.xrfrt_xch_currency.StylePriority.UseBorders = False
        Me.xrfrt_xch_currency.Text = " "
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.Location = New System.Drawing.Point(413, 227)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.Size = New System.Drawing.Size(80, 20)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.Text = "Currency:"
        '
        'xrins_xch_currency
        '
        Me.xrins_xch_currency.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrins_xch_currency.Location = New System.Drawing.Point(493, 227)
        Me.xrins_xch_currency.Name = "xrins_xch_currency"
        Me.xrins_xch_currency.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrins_xch_currency.Size = New System.Drawing.Size(120, 20)
        Me.xrins_xch_currency.StylePriority.UseBorders = False
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.Location = New System.Drawing.Point(27, 267)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Size = New System.Drawing.Size(767, 13)
        '
        'XrLabel19
        '
        Me.XrLabel19.Font = New System.Drawing.Font("Times New Roman", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel19.Location = New System.Drawing.Point(27, 293)
        Me.XrLabel19.Multiline = True
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.Size = New System.Drawing.Size(633, 27)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.Text = "CONVEYANCE OWNER / DRIVER DECLARATION"
        '
        'XrLabel20
        '
        Me.XrLabel20.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel20.Location = New System.Drawing.Point(27, 327)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.Size = New System.Drawing.Size(767, 47)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.Text = "I / we understand and declare that the information entered herein is true and corr" & _
            "ect in all respects regarding the goods manifested."
        '
        'XrLabel21
        '
        Me.XrLabel21.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel21.Location = New System.Drawing.Point(27, 387)
        Me.XrLabel21.Multiline = True
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.Size = New System.Drawing.Size(153, 47)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.Text = "Owner's or Driver's / Agent's Name:"
        '
        'xrdrivername
        '
        Me.xrdrivername.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrdrivername.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdrivername.Location = New System.Drawing.Point(227, 387)
        Me.xrdrivername.Name = "xrdrivername"
        Me.xrdrivername.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdrivername.Size = New System.Drawing.Size(567, 20)
        Me.xrdrivername.StylePriority.UseBorders = False
        Me.xrdrivername.StylePriority.UseFont = False
        Me.xrdrivername.Text = " "
        '
        'XrLabel23
        '
        Me.XrLabel23.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel23.Location = New System.Drawing.Point(27, 467)
        Me.XrLabel23.Multiline = True
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.Size = New System.Drawing.Size(167, 20)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.Text = "Signature:"
        '
        'XrLine2
        '
        Me.XrLine2.Location = New System.Drawing.Point(227, 487)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Size = New System.Drawing.Size(320, 6)
        '
        'XrLabel24
        '
        Me.XrLabel24.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel24.Location = New System.Drawing.Point(567, 467)
        Me.XrLabel24.Multiline = True
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.Size = New System.Drawing.Size(60, 20)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.Text = "Date:"
        '
        'xrdriverdate
        '
        Me.xrdriverdate.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrdriverdate.Location = New System.Drawing.Point(633, 467)
        Me.xrdriverdate.Name = "xrdriverdate"
        Me.xrdriverdate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdriverdate.Size = New System.Drawing.Size(160, 20)
        Me.xrdriverdate.StylePriority.UseBorders = False
        Me.xrdriverdate.Text = " "
        '
        'XrDriverSignature
        '
        Me.XrDriverSignature.Location = New System.Drawing.Point(227, 427)
        Me.XrDriverSignature.Name = "XrDriverSignature"
        Me.XrDriverSignature.Size = New System.Drawing.Size(320, 60)
        Me.XrDriverSignature.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'XrLabel26
        '
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel26.Location = New System.Drawing.Point(27, 507)
        Me.XrLabel26.Multiline = True
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.Size = New System.Drawing.Size(633, 33)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "CONVEYANCE AGENT DECLARATION"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel27
        '
        Me.XrLabel27.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel27.Location = New System.Drawing.Point(27, 547)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.Size = New System.Drawing.Size(767, 93)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.Text = resources.GetString("XrLabel27.Text")
        '
        'XrLabel28
        '
        Me.XrLabel28.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel28.Location = New System.Drawing.Point(27, 653)
        Me.XrLabel28.Multiline = True
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.Size = New System.Drawing.Size(167, 20)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.Text = "Conveyance Agent:"
        '
        'xrconveyanceagent
        '
        Me.xrconveyanceagent.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrconveyanceagent.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrconveyanceagent.Location = New System.Drawing.Point(213, 653)
        Me.xrconveyanceagent.Name = "xrconveyanceagent"
        Me.xrconveyanceagent.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrconveyanceagent.Size = New System.Drawing.Size(367, 20)
        Me.xrconveyanceagent.StylePriority.UseBorders = False
        Me.xrconveyanceagent.StylePriority.UseFont = False
        Me.xrconveyanceagent.Text = " "
        '
        'xragentsignature
        '
        Me.xragentsignature.Location = New System.Drawing.Point(227, 680)
        Me.xragentsignature.Name = "xragentsignature"
        Me.xragentsignature.Size = New System.Drawing.Size(320, 47)
        Me.xragentsignature.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'XrLine3
        '
        Me.XrLine3.Location = New System.Drawing.Point(227, 727)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.Size = New System.Drawing.Size(320, 6)
        '
        'XrLabel30
        '
        Me.XrLabel30.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel30.Location = New System.Drawing.Point(567, 713)
        Me.XrLabel30.Multiline = True
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.Size = New System.Drawing.Size(60, 20)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.Text = "Date:"
        '
        'xrdateconveyance
        '
        Me.xrdateconveyance.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrdateconveyance.Location = New System.Drawing.Point(633, 713)
        Me.xrdateconveyance.Name = "xrdateconveyance"
        Me.xrdateconveyance.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdateconveyance.Size = New System.Drawing.Size(160, 20)
        Me.xrdateconveyance.StylePriority.UseBorders = False
        Me.xrdateconveyance.Text = " "
        '
        'XrLabel32
        '
        Me.XrLabel32.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel32.Location = New System.Drawing.Point(27, 707)
        Me.XrLabel32.Multiline = True
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.Size = New System.Drawing.Size(167, 20)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.Text = "Signature:"
        '
        'XrLine4
        '
        Me.XrLine4.LineWidth = 2
        Me.XrLine4.Location = New System.Drawing.Point(27, 740)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.Size = New System.Drawing.Size(767, 13)
        '
        'XrLabel33
        '
        Me.XrLabel33.Font = New System.Drawing.Font("Times New Roman", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel33.Location = New System.Drawing.Point(27, 760)
        Me.XrLabel33.Multiline = True
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.Size = New System.Drawing.Size(633, 27)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "DELIVERY INSTRUCTIONS"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel34
        '
        Me.XrLabel34.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel34.Location = New System.Drawing.Point(27, 793)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.Size = New System.Drawing.Size(767, 60)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.Text = resources.GetString("XrLabel34.Text")
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrCoatofArms})
        Me.PageFooter.Height = 111
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrCoatofArms
        '
        Me.XrCoatofArms.BackColor = System.Drawing.Color.Transparent
        Me.XrCoatofArms.Location = New System.Drawing.Point(353, 7)
        Me.XrCoatofArms.Name = "XrCoatofArms"
        Me.XrCoatofArms.Size = New System.Drawing.Size(107, 87)
        Me.XrCoatofArms.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.XrCoatofArms.StylePriority.UseBackColor = False
        '
        'XtraConsignmentNote2
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 20, 20)
        Me.Version = "8.3"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrgoodsdescription As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdelivery_terms As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdefault_currency As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotal_fob As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrins_xch_currency As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrfrt_xch_currency As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrinsurance As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrfreight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrfreight_mode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents xrdrivername As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrDriverSignature As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents xrdriverdate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrconveyanceagent As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdateconveyance As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents xragentsignature As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrcarrierdate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrcarriersignature As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrcarrieragent As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrCoatofArms As DevExpress.XtraReports.UI.XRPictureBox
End Class
