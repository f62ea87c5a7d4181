<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCertificate
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form overrides dispose to clean up the component list.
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.xrimporter = New DevExpress.XtraReports.UI.XRLabel
        Me.xrentrynumber = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrcertificate = New DevExpress.XtraReports.UI.XRLabel
        Me.xrentrylabel = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.xrbrokers = New DevExpress.XtraReports.UI.XRLabel
        Me.xrsoftware = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Height = 28
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrimporter, Me.xrentrynumber, Me.XrLabel2, Me.xrcertificate, Me.xrentrylabel, Me.XrLabel1})
        Me.PageHeader.Height = 479
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrimporter
        '
        Me.xrimporter.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrimporter.Location = New System.Drawing.Point(147, 147)
        Me.xrimporter.Name = "xrimporter"
        Me.xrimporter.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrimporter.Size = New System.Drawing.Size(533, 20)
        Me.xrimporter.StylePriority.UseFont = False
        Me.xrimporter.Text = "Entry #"
        '
        'xrentrynumber
        '
        Me.xrentrynumber.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrentrynumber.Location = New System.Drawing.Point(147, 113)
        Me.xrentrynumber.Name = "xrentrynumber"
        Me.xrentrynumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrentrynumber.Size = New System.Drawing.Size(107, 20)
        Me.xrentrynumber.StylePriority.UseFont = False
        Me.xrentrynumber.Text = "Entry #"
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(27, 147)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(113, 20)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "Imported By"
        '
        'xrcertificate
        '
        Me.xrcertificate.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrcertificate.Location = New System.Drawing.Point(27, 213)
        Me.xrcertificate.Multiline = True
        Me.xrcertificate.Name = "xrcertificate"
        Me.xrcertificate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcertificate.Size = New System.Drawing.Size(760, 260)
        Me.xrcertificate.StylePriority.UseFont = False
        Me.xrcertificate.Text = "xrcertificate"
        '
        'xrentrylabel
        '
        Me.xrentrylabel.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrentrylabel.Location = New System.Drawing.Point(27, 113)
        Me.xrentrylabel.Name = "xrentrylabel"
        Me.xrentrylabel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrentrylabel.Size = New System.Drawing.Size(113, 20)
        Me.xrentrylabel.StylePriority.UseFont = False
        Me.xrentrylabel.Text = "Tracking #"
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Pristina", 19.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(220, 33)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(387, 40)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "CERTIFICATE"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrbrokers, Me.xrsoftware, Me.XrPageInfo2, Me.XrPageInfo1, Me.XrLine3})
        Me.PageFooter.Height = 82
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrbrokers
        '
        Me.xrbrokers.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrbrokers.Location = New System.Drawing.Point(20, 13)
        Me.xrbrokers.Name = "xrbrokers"
        Me.xrbrokers.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrbrokers.Size = New System.Drawing.Size(427, 20)
        Me.xrbrokers.StylePriority.UseFont = False
        Me.xrbrokers.Text = "Brokerage Firm"
        '
        'xrsoftware
        '
        Me.xrsoftware.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrsoftware.Location = New System.Drawing.Point(280, 53)
        Me.xrsoftware.Name = "xrsoftware"
        Me.xrsoftware.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrsoftware.Size = New System.Drawing.Size(320, 20)
        Me.xrsoftware.StylePriority.UseFont = False
        Me.xrsoftware.StylePriority.UseTextAlignment = False
        Me.xrsoftware.Text = "Entry #"
        Me.xrsoftware.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Location = New System.Drawing.Point(693, 53)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo2.Size = New System.Drawing.Size(100, 20)
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Location = New System.Drawing.Point(27, 53)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo1.Size = New System.Drawing.Size(207, 20)
        '
        'XrLine3
        '
        Me.XrLine3.Location = New System.Drawing.Point(20, 33)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.Size = New System.Drawing.Size(780, 6)
        '
        'XtraCertificate
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 20, 20)
        Me.Version = "8.3"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrcertificate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrentrylabel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents xrimporter As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrentrynumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrbrokers As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrsoftware As DevExpress.XtraReports.UI.XRLabel
End Class
