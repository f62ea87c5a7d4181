Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class XtraThirdSchedule
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport Designer
    'It can be modified using the XtraReport Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.xrretailprice = New DevExpress.XtraReports.UI.XRLabel
        Me.xrretail = New DevExpress.XtraReports.UI.XRLabel
        Me.Xrwholesaleprice = New DevExpress.XtraReports.UI.XRLabel
        Me.Xrwholesale = New DevExpress.XtraReports.UI.XRLabel
        Me.xrtruelanded = New DevExpress.XtraReports.UI.XRLabel
        Me.xramount = New DevExpress.XtraReports.UI.XRLabel
        Me.xrlandedcost = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdescription = New DevExpress.XtraReports.UI.XRLabel
        Me.XrQuantity = New DevExpress.XtraReports.UI.XRLabel
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrlabelcertificate = New DevExpress.XtraReports.UI.XRLabel
        Me.xrrotationline = New DevExpress.XtraReports.UI.XRLabel
        Me.xrvessel = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.Reports_dataset1 = New Entries.reports_dataset
        Me.View_purchase_ordersTableAdapter = New Entries.reports_datasetTableAdapters.view_purchase_ordersTableAdapter
        Me.XrTracking = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.Reports_dataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrretailprice, Me.xrretail, Me.Xrwholesaleprice, Me.Xrwholesale, Me.xrtruelanded, Me.xramount, Me.xrlandedcost, Me.xrdescription, Me.XrQuantity})
        Me.Detail.Height = 22
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrretailprice
        '
        Me.xrretailprice.Location = New System.Drawing.Point(960, 0)
        Me.xrretailprice.Name = "xrretailprice"
        Me.xrretailprice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrretailprice.Size = New System.Drawing.Size(80, 20)
        '
        'xrretail
        '
        Me.xrretail.Location = New System.Drawing.Point(873, 0)
        Me.xrretail.Name = "xrretail"
        Me.xrretail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrretail.Size = New System.Drawing.Size(80, 20)
        '
        'Xrwholesaleprice
        '
        Me.Xrwholesaleprice.Location = New System.Drawing.Point(787, 0)
        Me.Xrwholesaleprice.Name = "Xrwholesaleprice"
        Me.Xrwholesaleprice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Xrwholesaleprice.Size = New System.Drawing.Size(80, 20)
        '
        'Xrwholesale
        '
        Me.Xrwholesale.Location = New System.Drawing.Point(700, 0)
        Me.Xrwholesale.Name = "Xrwholesale"
        Me.Xrwholesale.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Xrwholesale.Size = New System.Drawing.Size(80, 20)
        '
        'xrtruelanded
        '
        Me.xrtruelanded.Location = New System.Drawing.Point(600, 0)
        Me.xrtruelanded.Name = "xrtruelanded"
        Me.xrtruelanded.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtruelanded.Size = New System.Drawing.Size(93, 20)
        '
        'xramount
        '
        Me.xramount.Location = New System.Drawing.Point(487, 0)
        Me.xramount.Name = "xramount"
        Me.xramount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xramount.Size = New System.Drawing.Size(107, 20)
        '
        'xrlandedcost
        '
        Me.xrlandedcost.Location = New System.Drawing.Point(387, 0)
        Me.xrlandedcost.Name = "xrlandedcost"
        Me.xrlandedcost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlandedcost.Size = New System.Drawing.Size(93, 20)
        '
        'xrdescription
        '
        Me.xrdescription.Location = New System.Drawing.Point(73, 0)
        Me.xrdescription.Name = "xrdescription"
        Me.xrdescription.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdescription.Size = New System.Drawing.Size(300, 20)
        '
        'XrQuantity
        '
        Me.XrQuantity.Location = New System.Drawing.Point(7, 0)
        Me.XrQuantity.Name = "XrQuantity"
        Me.XrQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrQuantity.Size = New System.Drawing.Size(60, 20)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.XrLabel15, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLine1, Me.XrLabel6, Me.xrlabelcertificate, Me.xrrotationline, Me.xrvessel, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.PageHeader.Height = 322
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine2
        '
        Me.XrLine2.Location = New System.Drawing.Point(7, 313)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Size = New System.Drawing.Size(1033, 7)
        '
        'XrLabel15
        '
        Me.XrLabel15.Location = New System.Drawing.Point(960, 247)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(80, 67)
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Maximum Retail Price"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel14
        '
        Me.XrLabel14.Location = New System.Drawing.Point(873, 247)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(80, 67)
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "Retail % or designated markup"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Location = New System.Drawing.Point(787, 247)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.Size = New System.Drawing.Size(80, 67)
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Maximum Wholesale Price"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.Location = New System.Drawing.Point(700, 247)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(80, 67)
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Wholesale % or designated Markup"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.Location = New System.Drawing.Point(600, 247)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.Size = New System.Drawing.Size(93, 67)
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "True Landed Cost"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Location = New System.Drawing.Point(487, 247)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.Size = New System.Drawing.Size(107, 67)
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Cartage 2% or Less as approved by Comptroller of Supplies"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.Location = New System.Drawing.Point(387, 247)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(93, 67)
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Landed Cost Less Cartage"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Location = New System.Drawing.Point(73, 247)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(300, 67)
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Description of Goods"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.Location = New System.Drawing.Point(7, 247)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(60, 67)
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Quantity"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLine1
        '
        Me.XrLine1.Location = New System.Drawing.Point(820, 213)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Size = New System.Drawing.Size(180, 7)
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic)
        Me.XrLabel6.Location = New System.Drawing.Point(820, 220)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(180, 20)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Importer / Agent"
        '
        'xrlabelcertificate
        '
        Me.xrlabelcertificate.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.xrlabelcertificate.Location = New System.Drawing.Point(7, 140)
        Me.xrlabelcertificate.Name = "xrlabelcertificate"
        Me.xrlabelcertificate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrlabelcertificate.Size = New System.Drawing.Size(993, 20)
        Me.xrlabelcertificate.StylePriority.UseFont = False
        '
        'xrrotationline
        '
        Me.xrrotationline.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.xrrotationline.Location = New System.Drawing.Point(7, 113)
        Me.xrrotationline.Name = "xrrotationline"
        Me.xrrotationline.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrrotationline.Size = New System.Drawing.Size(993, 20)
        Me.xrrotationline.StylePriority.UseFont = False
        '
        'xrvessel
        '
        Me.xrvessel.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.xrvessel.Location = New System.Drawing.Point(7, 87)
        Me.xrvessel.Name = "xrvessel"
        Me.xrvessel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrvessel.Size = New System.Drawing.Size(993, 20)
        Me.xrvessel.StylePriority.UseFont = False
        Me.xrvessel.Text = "Regarding the undermentioned price-controlled goods imported on OVERLAND of"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.Location = New System.Drawing.Point(400, 0)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(300, 20)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "THIRD SCHEDULE"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.Location = New System.Drawing.Point(7, 40)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(333, 20)
        Me.XrLabel3.Text = "REGULATIONS 22"
        '
        'XrLabel2
        '
        Me.XrLabel2.Location = New System.Drawing.Point(7, 20)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(333, 20)
        Me.XrLabel2.Text = "SUPPLIES (CONTROL) (PRICES) REGULATIONS 1987"
        '
        'XrLabel1
        '
        Me.XrLabel1.Location = New System.Drawing.Point(7, 0)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(333, 20)
        Me.XrLabel1.Text = "SUPPLIES (CONTROL) ORDINANCE, 1980"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTracking})
        Me.PageFooter.Height = 41
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Reports_dataset1
        '
        Me.Reports_dataset1.DataSetName = "reports_dataset"
        Me.Reports_dataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'View_purchase_ordersTableAdapter
        '
        Me.View_purchase_ordersTableAdapter.ClearBeforeFill = True
        '
        'XrTracking
        '
        Me.XrTracking.Location = New System.Drawing.Point(7, 7)
        Me.XrTracking.Name = "XrTracking"
        Me.XrTracking.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 120.0!)
        Me.XrTracking.Size = New System.Drawing.Size(113, 20)
        '
        'XtraThirdSchedule
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.DataAdapter = Me.View_purchase_ordersTableAdapter
        Me.DataSource = Me.Reports_dataset1
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 20, 20)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Version = "8.3"
        CType(Me.Reports_dataset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrrotationline As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrvessel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlabelcertificate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrretailprice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrretail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Xrwholesaleprice As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Xrwholesale As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtruelanded As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xramount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlandedcost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdescription As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrQuantity As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Reports_dataset1 As Entries.reports_dataset
    Friend WithEvents View_purchase_ordersTableAdapter As Entries.reports_datasetTableAdapters.view_purchase_ordersTableAdapter
    Friend WithEvents XrTracking As DevExpress.XtraReports.UI.XRLabel
End Class
