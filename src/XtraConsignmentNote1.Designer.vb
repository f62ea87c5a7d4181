<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraConsignmentNote1
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.xrconsigneecountry = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel59 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrconsigneename = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrexporter_country = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrconsigneeaddress = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtinnumber = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrexporter_city = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrexporter_street = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrexporter_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrgrossweight = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrpackagetype = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrtotalpackages = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrdestination = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrnationality = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrloadingplace = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrplatenumber = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrdriver = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrcountry = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrmotorcarrieraddress = New DevExpress.XtraReports.UI.XRLabel()
        Me.Xrshipmenttype = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrDepartureDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrmotorcarrier = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRotation = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrReference = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrVoyage = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCustomsStation = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCoatofArms = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Height = 8
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrconsigneecountry, Me.XrLabel59, Me.xrconsigneename, Me.XrLabel57, Me.xrexporter_country, Me.XrLabel55, Me.xrconsigneeaddress, Me.xrtinnumber, Me.xrexporter_city, Me.xrexporter_street, Me.xrexporter_name, Me.xrgrossweight, Me.xrpackagetype, Me.xrtotalpackages, Me.xrdestination, Me.xrnationality, Me.xrloadingplace, Me.xrplatenumber, Me.xrdriver, Me.xrcountry, Me.xrmotorcarrieraddress, Me.Xrshipmenttype, Me.XrDepartureDate, Me.xrmotorcarrier, Me.XrRotation, Me.XrReference, Me.XrVoyage, Me.XrCustomsStation, Me.XrLabel32, Me.XrLabel31, Me.XrLabel30, Me.XrLabel29, Me.XrLabel28, Me.XrLabel27, Me.XrLabel26, Me.XrCoatofArms, Me.XrLine3, Me.XrLabel25, Me.XrLabel24, Me.XrLabel23, Me.XrLabel22, Me.XrLabel21, Me.XrLine2, Me.XrLabel20, Me.XrLabel19, Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLine1, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1})
        Me.PageHeader.Height = 1036
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrconsigneecountry
        '
        Me.xrconsigneecountry.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrconsigneecountry.Location = New System.Drawing.Point(587, 973)
        Me.xrconsigneecountry.Name = "xrconsigneecountry"
        Me.xrconsigneecountry.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrconsigneecountry.Size = New System.Drawing.Size(187, 20)
        Me.xrconsigneecountry.StylePriority.UseBorders = False
        '
        'XrLabel59
        '
        Me.XrLabel59.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel59.Location = New System.Drawing.Point(513, 973)
        Me.XrLabel59.Multiline = True
        Me.XrLabel59.Name = "XrLabel59"
        Me.XrLabel59.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel59.Size = New System.Drawing.Size(67, 40)
        Me.XrLabel59.StylePriority.UseFont = False
        Me.XrLabel59.Text = "City / " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Country:"
        '
        'xrconsigneename
        '
        Me.xrconsigneename.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrconsigneename.Location = New System.Drawing.Point(493, 907)
        Me.xrconsigneename.Name = "xrconsigneename"
        Me.xrconsigneename.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrconsigneename.Size = New System.Drawing.Size(280, 20)
        Me.xrconsigneename.StylePriority.UseBorders = False
        Me.xrconsigneename.Text = " "
        '
        'XrLabel57
        '
        Me.XrLabel57.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel57.Location = New System.Drawing.Point(347, 907)
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel57.Size = New System.Drawing.Size(133, 20)
        Me.XrLabel57.StylePriority.UseFont = False
        Me.XrLabel57.Text = "Consignee Name:"
        '
        'xrexporter_country
        '
        Me.xrexporter_country.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrexporter_country.Location = New System.Drawing.Point(607, 867)
        Me.xrexporter_country.Name = "xrexporter_country"
        Me.xrexporter_country.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrexporter_country.Size = New System.Drawing.Size(167, 20)
        Me.xrexporter_country.StylePriority.UseBorders = False
        Me.xrexporter_country.Text = " "
        '
        'XrLabel55
        '
        Me.XrLabel55.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel55.Location = New System.Drawing.Point(467, 867)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel55.Size = New System.Drawing.Size(133, 20)
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.Text = "Exporter Country:"
        '
        'xrconsigneeaddress
        '
        Me.xrconsigneeaddress.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrconsigneeaddress.Location = New System.Drawing.Point(220, 973)
        Me.xrconsigneeaddress.Name = "xrconsigneeaddress"
        Me.xrconsigneeaddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrconsigneeaddress.Size = New System.Drawing.Size(260, 20)
        Me.xrconsigneeaddress.StylePriority.UseBorders = False
        Me.xrconsigneeaddress.Text = " "
        '
        'xrtinnumber
        '
        Me.xrtinnumber.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrtinnumber.Location = New System.Drawing.Point(220, 907)
        Me.xrtinnumber.Name = "xrtinnumber"
        Me.xrtinnumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtinnumber.Size = New System.Drawing.Size(87, 20)
        Me.xrtinnumber.StylePriority.UseBorders = False
        Me.xrtinnumber.Text = " "
        '
        'xrexporter_city
        '
        Me.xrexporter_city.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrexporter_city.Location = New System.Drawing.Point(220, 867)
        Me.xrexporter_city.Name = "xrexporter_city"
        Me.xrexporter_city.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrexporter_city.Size = New System.Drawing.Size(240, 20)
        Me.xrexporter_city.StylePriority.UseBorders = False
        Me.xrexporter_city.Text = " "
        '
        'xrexporter_street
        '
        Me.xrexporter_street.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrexporter_street.Location = New System.Drawing.Point(220, 827)
        Me.xrexporter_street.Name = "xrexporter_street"
        Me.xrexporter_street.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrexporter_street.Size = New System.Drawing.Size(493, 20)
        Me.xrexporter_street.StylePriority.UseBorders = False
        Me.xrexporter_street.Text = " "
        '
        'xrexporter_name
        '
        Me.xrexporter_name.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrexporter_name.Location = New System.Drawing.Point(220, 787)
        Me.xrexporter_name.Name = "xrexporter_name"
        Me.xrexporter_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrexporter_name.Size = New System.Drawing.Size(493, 20)
        Me.xrexporter_name.StylePriority.UseBorders = False
        Me.xrexporter_name.Text = " "
        '
        'xrgrossweight
        '
        Me.xrgrossweight.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrgrossweight.Location = New System.Drawing.Point(707, 640)
        Me.xrgrossweight.Name = "xrgrossweight"
        Me.xrgrossweight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrgrossweight.Size = New System.Drawing.Size(80, 20)
        Me.xrgrossweight.StylePriority.UseBorders = False
        Me.xrgrossweight.Text = " "
        '
        'xrpackagetype
        '
        Me.xrpackagetype.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrpackagetype.Location = New System.Drawing.Point(387, 640)
        Me.xrpackagetype.Name = "xrpackagetype"
        Me.xrpackagetype.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrpackagetype.Size = New System.Drawing.Size(200, 20)
        Me.xrpackagetype.StylePriority.UseBorders = False
        Me.xrpackagetype.Text = " "
        '
        'xrtotalpackages
        '
        Me.xrtotalpackages.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrtotalpackages.Location = New System.Drawing.Point(220, 640)
        Me.xrtotalpackages.Name = "xrtotalpackages"
        Me.xrtotalpackages.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrtotalpackages.Size = New System.Drawing.Size(80, 20)
        Me.xrtotalpackages.StylePriority.UseBorders = False
        Me.xrtotalpackages.Text = " "
        '
        'xrdestination
        '
        Me.xrdestination.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrdestination.Location = New System.Drawing.Point(553, 527)
        Me.xrdestination.Name = "xrdestination"
        Me.xrdestination.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdestination.Size = New System.Drawing.Size(233, 20)
        Me.xrdestination.StylePriority.UseBorders = False
        Me.xrdestination.Text = " "
        '
        'xrnationality
        '
        Me.xrnationality.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrnationality.Location = New System.Drawing.Point(553, 493)
        Me.xrnationality.Name = "xrnationality"
        Me.xrnationality.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrnationality.Size = New System.Drawing.Size(233, 20)
        Me.xrnationality.StylePriority.UseBorders = False
        Me.xrnationality.Text = " "
        '
        'xrloadingplace
        '
        Me.xrloadingplace.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrloadingplace.Location = New System.Drawing.Point(220, 527)
        Me.xrloadingplace.Name = "xrloadingplace"
        Me.xrloadingplace.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrloadingplace.Size = New System.Drawing.Size(213, 20)
        Me.xrloadingplace.StylePriority.UseBorders = False
        Me.xrloadingplace.Text = " "
        '
        'xrplatenumber
        '
        Me.xrplatenumber.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrplatenumber.Location = New System.Drawing.Point(220, 493)
        Me.xrplatenumber.Name = "xrplatenumber"
        Me.xrplatenumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrplatenumber.Size = New System.Drawing.Size(147, 20)
        Me.xrplatenumber.StylePriority.UseBorders = False
        Me.xrplatenumber.Text = " "
        '
        'xrdriver
        '
        Me.xrdriver.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrdriver.Location = New System.Drawing.Point(220, 460)
        Me.xrdriver.Name = "xrdriver"
        Me.xrdriver.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdriver.Size = New System.Drawing.Size(333, 20)
        Me.xrdriver.StylePriority.UseBorders = False
        Me.xrdriver.Text = " "
        '
        'xrcountry
        '
        Me.xrcountry.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrcountry.Location = New System.Drawing.Point(220, 427)
        Me.xrcountry.Name = "xrcountry"
        Me.xrcountry.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrcountry.Size = New System.Drawing.Size(333, 20)
        Me.xrcountry.StylePriority.UseBorders = False
        Me.xrcountry.Text = " "
        '
        'xrmotorcarrieraddress
        '
        Me.xrmotorcarrieraddress.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrmotorcarrieraddress.Location = New System.Drawing.Point(427, 387)
        Me.xrmotorcarrieraddress.Name = "xrmotorcarrieraddress"
        Me.xrmotorcarrieraddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrmotorcarrieraddress.Size = New System.Drawing.Size(360, 20)
        Me.xrmotorcarrieraddress.StylePriority.UseBorders = False
        Me.xrmotorcarrieraddress.Text = " "
        '
        'Xrshipmenttype
        '
        Me.Xrshipmenttype.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Xrshipmenttype.Location = New System.Drawing.Point(527, 253)
        Me.Xrshipmenttype.Name = "Xrshipmenttype"
        Me.Xrshipmenttype.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Xrshipmenttype.Size = New System.Drawing.Size(160, 20)
        Me.Xrshipmenttype.StylePriority.UseBorders = False
        Me.Xrshipmenttype.Text = " "
        '
        'XrDepartureDate
        '
        Me.XrDepartureDate.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrDepartureDate.Location = New System.Drawing.Point(200, 253)
        Me.XrDepartureDate.Name = "XrDepartureDate"
        Me.XrDepartureDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrDepartureDate.Size = New System.Drawing.Size(140, 20)
        Me.XrDepartureDate.StylePriority.UseBorders = False
        Me.XrDepartureDate.Text = " "
        '
        'xrmotorcarrier
        '
        Me.xrmotorcarrier.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrmotorcarrier.Location = New System.Drawing.Point(33, 387)
        Me.xrmotorcarrier.Name = "xrmotorcarrier"
        Me.xrmotorcarrier.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrmotorcarrier.Size = New System.Drawing.Size(333, 20)
        Me.xrmotorcarrier.StylePriority.UseBorders = False
        Me.xrmotorcarrier.Text = " "
        '
        'XrRotation
        '
        Me.XrRotation.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrRotation.Location = New System.Drawing.Point(587, 220)
        Me.XrRotation.Name = "XrRotation"
        Me.XrRotation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrRotation.Size = New System.Drawing.Size(187, 20)
        Me.XrRotation.StylePriority.UseBorders = False
        Me.XrRotation.Text = " "
        '
        'XrReference
        '
        Me.XrReference.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrReference.Location = New System.Drawing.Point(287, 220)
        Me.XrReference.Name = "XrReference"
        Me.XrReference.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrReference.Size = New System.Drawing.Size(267, 20)
        Me.XrReference.StylePriority.UseBorders = False
        Me.XrReference.Text = " "
        '
        'XrVoyage
        '
        Me.XrVoyage.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrVoyage.Location = New System.Drawing.Point(33, 220)
        Me.XrVoyage.Name = "XrVoyage"
        Me.XrVoyage.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrVoyage.Size = New System.Drawing.Size(207, 20)
        Me.XrVoyage.StylePriority.UseBorders = False
        '
        'XrCustomsStation
        '
        Me.XrCustomsStation.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrCustomsStation.Location = New System.Drawing.Point(220, 153)
        Me.XrCustomsStation.Name = "XrCustomsStation"
        Me.XrCustomsStation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrCustomsStation.Size = New System.Drawing.Size(333, 20)
        Me.XrCustomsStation.StylePriority.UseBorders = False
        Me.XrCustomsStation.Text = " "
        '
        'XrLabel32
        '
        Me.XrLabel32.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel32.Location = New System.Drawing.Point(27, 973)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.Size = New System.Drawing.Size(173, 20)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.Text = "Consignee Address:"
        '
        'XrLabel31
        '
        Me.XrLabel31.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel31.Location = New System.Drawing.Point(27, 907)
        Me.XrLabel31.Multiline = True
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.Size = New System.Drawing.Size(173, 47)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.Text = "Consignee TIN:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(If Applicable)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'XrLabel30
        '
        Me.XrLabel30.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel30.Location = New System.Drawing.Point(27, 867)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.Size = New System.Drawing.Size(173, 20)
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.Text = "Exporter City:"
        '
        'XrLabel29
        '
        Me.XrLabel29.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel29.Location = New System.Drawing.Point(27, 827)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.Size = New System.Drawing.Size(173, 20)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.Text = "Exporter Address"
        '
        'XrLabel28
        '
        Me.XrLabel28.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel28.Location = New System.Drawing.Point(27, 787)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.Size = New System.Drawing.Size(173, 20)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.Text = "Exporter/Consignor:"
        '
        'XrLabel27
        '
        Me.XrLabel27.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel27.Location = New System.Drawing.Point(27, 740)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.Size = New System.Drawing.Size(33, 27)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.Text = "IV."
        '
        'XrLabel26
        '
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel26.Location = New System.Drawing.Point(60, 740)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.Size = New System.Drawing.Size(253, 27)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.Text = "TRADERS"
        '
        'XrCoatofArms
        '
        Me.XrCoatofArms.BackColor = System.Drawing.Color.Transparent
        Me.XrCoatofArms.Location = New System.Drawing.Point(693, 7)
        Me.XrCoatofArms.Name = "XrCoatofArms"
        Me.XrCoatofArms.Size = New System.Drawing.Size(107, 87)
        Me.XrCoatofArms.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.XrCoatofArms.StylePriority.UseBackColor = False
        '
        'XrLine3
        '
        Me.XrLine3.LineWidth = 2
        Me.XrLine3.Location = New System.Drawing.Point(27, 707)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.Size = New System.Drawing.Size(753, 13)
        '
        'XrLabel25
        '
        Me.XrLabel25.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel25.Location = New System.Drawing.Point(607, 640)
        Me.XrLabel25.Multiline = True
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.Size = New System.Drawing.Size(93, 40)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.Text = "Total Gross" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mass (Lbs.):"
        '
        'XrLabel24
        '
        Me.XrLabel24.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel24.Location = New System.Drawing.Point(327, 640)
        Me.XrLabel24.Multiline = True
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.Size = New System.Drawing.Size(53, 40)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.Text = "Pkg" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Type:"
        '
        'XrLabel23
        '
        Me.XrLabel23.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel23.Location = New System.Drawing.Point(33, 640)
        Me.XrLabel23.Multiline = True
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.Size = New System.Drawing.Size(93, 40)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.Text = "Total No." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pkgs:"
        '
        'XrLabel22
        '
        Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel22.Location = New System.Drawing.Point(33, 600)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.Size = New System.Drawing.Size(33, 27)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.Text = "III."
        '
        'XrLabel21
        '
        Me.XrLabel21.Font = New System.Drawing.Font("Times New Roman", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel21.Location = New System.Drawing.Point(67, 600)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.Size = New System.Drawing.Size(253, 27)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.Text = "TOTALS"
        '
        'XrLine2
        '
        Me.XrLine2.LineWidth = 2
        Me.XrLine2.Location = New System.Drawing.Point(33, 573)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Size = New System.Drawing.Size(753, 13)
        '
        'XrLabel20
        '
        Me.XrLabel20.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel20.Location = New System.Drawing.Point(453, 527)
        Me.XrLabel20.Multiline = True
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.Size = New System.Drawing.Size(93, 40)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.Text = "Place of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Destination:"
        '
        'XrLabel19
        '
        Me.XrLabel19.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel19.Location = New System.Drawing.Point(453, 493)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.Size = New System.Drawing.Size(93, 20)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.Text = "Nationality"
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.Location = New System.Drawing.Point(33, 527)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.Size = New System.Drawing.Size(173, 20)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.Text = "Place of Loading"
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.Location = New System.Drawing.Point(33, 493)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.Size = New System.Drawing.Size(173, 20)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.Text = "Transport Plate No:"
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.Location = New System.Drawing.Point(33, 460)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.Size = New System.Drawing.Size(173, 20)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.Text = "Driver's Name:"
        '
        'XrLabel15
        '
        Me.XrLabel15.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.Location = New System.Drawing.Point(33, 427)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(173, 20)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "Motor Carrier Country:"
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.Location = New System.Drawing.Point(427, 360)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(220, 20)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.Text = "Motor Carrier Address:"
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.Location = New System.Drawing.Point(33, 360)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.Size = New System.Drawing.Size(133, 20)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "Motor Carrier:"
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel12.Location = New System.Drawing.Point(33, 313)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(27, 27)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "II."
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.Location = New System.Drawing.Point(67, 313)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.Size = New System.Drawing.Size(253, 27)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "TRANSPORT"
        '
        'XrLine1
        '
        Me.XrLine1.LineWidth = 2
        Me.XrLine1.Location = New System.Drawing.Point(33, 287)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Size = New System.Drawing.Size(753, 13)
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.Location = New System.Drawing.Point(407, 253)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.Size = New System.Drawing.Size(113, 20)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "Shipment Type:"
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.Location = New System.Drawing.Point(60, 253)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(133, 20)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "Date of Departure:"
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.Location = New System.Drawing.Point(587, 193)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(133, 20)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "Rotation Number:"
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.Location = New System.Drawing.Point(287, 193)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(240, 20)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "CMR Consignment Note Ref Nbr:"
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.Location = New System.Drawing.Point(33, 193)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(133, 20)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Voyage No:"
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.Location = New System.Drawing.Point(80, 153)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(133, 20)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "Customs Station:"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 14.0!)
        Me.XrLabel4.Location = New System.Drawing.Point(33, 107)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(27, 27)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "I."
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(67, 107)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(253, 27)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "GENERAL INFORMATION"
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(7, 53)
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(687, 40)
        Me.XrLabel2.StylePriority.UseBackColor = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "The goods being declared on this document are subject to the Convention on the Con" & _
            "tract for the International" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Carriage of Goods by Road (CMR)."
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.Transparent
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 28.0!)
        Me.XrLabel1.Location = New System.Drawing.Point(7, 7)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(687, 47)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "CMR Consignment Note"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 30
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XtraConsignmentNote1
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(20, 20, 20, 20)
        Me.Version = "8.3"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrCoatofArms As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Xrshipmenttype As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrDepartureDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrmotorcarrier As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRotation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrReference As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrVoyage As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrCustomsStation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrcountry As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrmotorcarrieraddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrexporter_country As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrconsigneeaddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtinnumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrexporter_city As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrexporter_street As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrexporter_name As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrgrossweight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrpackagetype As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrtotalpackages As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdestination As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrnationality As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrloadingplace As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrplatenumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdriver As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrconsigneecountry As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel59 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrconsigneename As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
End Class
