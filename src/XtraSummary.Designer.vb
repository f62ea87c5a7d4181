<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraSummary
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.xrminimum = New DevExpress.XtraReports.UI.XRLabel
        Me.xrmaximum = New DevExpress.XtraReports.UI.XRLabel
        Me.xraverage = New DevExpress.XtraReports.UI.XRLabel
        Me.xrwording = New DevExpress.XtraReports.UI.XRLabel
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrminimum, Me.xrmaximum, Me.xraverage, Me.xrwording})
        Me.Detail.Height = 23
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrminimum
        '
        Me.xrminimum.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrminimum.Location = New System.Drawing.Point(427, 0)
        Me.xrminimum.Name = "xrminimum"
        Me.xrminimum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrminimum.Size = New System.Drawing.Size(73, 20)
        Me.xrminimum.StylePriority.UseFont = False
        Me.xrminimum.StylePriority.UseTextAlignment = False
        Me.xrminimum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrmaximum
        '
        Me.xrmaximum.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrmaximum.Location = New System.Drawing.Point(340, 0)
        Me.xrmaximum.Name = "xrmaximum"
        Me.xrmaximum.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrmaximum.Size = New System.Drawing.Size(80, 20)
        Me.xrmaximum.StylePriority.UseFont = False
        Me.xrmaximum.StylePriority.UseTextAlignment = False
        Me.xrmaximum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xraverage
        '
        Me.xraverage.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xraverage.Location = New System.Drawing.Point(253, 0)
        Me.xraverage.Name = "xraverage"
        Me.xraverage.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xraverage.Size = New System.Drawing.Size(80, 20)
        Me.xraverage.StylePriority.UseFont = False
        Me.xraverage.StylePriority.UseTextAlignment = False
        Me.xraverage.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrwording
        '
        Me.xrwording.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.xrwording.Location = New System.Drawing.Point(7, 0)
        Me.xrwording.Name = "xrwording"
        Me.xrwording.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrwording.Size = New System.Drawing.Size(240, 20)
        Me.xrwording.StylePriority.UseFont = False
        Me.xrwording.StylePriority.UseTextAlignment = False
        Me.xrwording.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel25, Me.XrLabel24, Me.XrLabel23})
        Me.PageHeader.Height = 48
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.Location = New System.Drawing.Point(427, 27)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.Size = New System.Drawing.Size(73, 20)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "Minimum"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel24
        '
        Me.XrLabel24.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel24.Location = New System.Drawing.Point(340, 27)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.Size = New System.Drawing.Size(80, 20)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "Maximum"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel23
        '
        Me.XrLabel23.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel23.Location = New System.Drawing.Point(253, 27)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.Size = New System.Drawing.Size(80, 20)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "Average"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XtraSummary
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader})
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 20, 20)
        Me.Version = "8.3"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrminimum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrmaximum As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xraverage As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrwording As DevExpress.XtraReports.UI.XRLabel
End Class
