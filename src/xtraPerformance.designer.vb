<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xtraPerformance
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.xrdatedelivered = New DevExpress.XtraReports.UI.XRLabel
        Me.xrintervaldelivery = New DevExpress.XtraReports.UI.XRLabel
        Me.xrintervalsubmission = New DevExpress.XtraReports.UI.XRLabel
        Me.xrintervalapproval = New DevExpress.XtraReports.UI.XRLabel
        Me.xrintervalprocess = New DevExpress.XtraReports.UI.XRLabel
        Me.xrapproved = New DevExpress.XtraReports.UI.XRLabel
        Me.xrsubmitted = New DevExpress.XtraReports.UI.XRLabel
        Me.xrnew = New DevExpress.XtraReports.UI.XRLabel
        Me.xrarrival = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdateapproved = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdatesubmitted = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdateprocessed = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdatereceived = New DevExpress.XtraReports.UI.XRLabel
        Me.xrdatearrived = New DevExpress.XtraReports.UI.XRLabel
        Me.xrsupplier = New DevExpress.XtraReports.UI.XRLabel
        Me.XrEntryNo = New DevExpress.XtraReports.UI.XRLabel
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrreportperiod = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.XrCustomer = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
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
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.xrreportname = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.Reports_dataset1 = New Entries.reports_dataset
        Me.View_purchase_ordersTableAdapter = New Entries.reports_datasetTableAdapters.view_purchase_ordersTableAdapter
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport
        Me.XtraSummary1 = New Entries.XtraSummary
        CType(Me.Reports_dataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraSummary1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrdatedelivered, Me.xrintervaldelivery, Me.xrintervalsubmission, Me.xrintervalapproval, Me.xrintervalprocess, Me.xrapproved, Me.xrsubmitted, Me.xrnew, Me.xrarrival, Me.xrdateapproved, Me.xrdatesubmitted, Me.xrdateprocessed, Me.xrdatereceived, Me.xrdatearrived, Me.xrsupplier, Me.XrEntryNo})
        Me.Detail.Height = 20
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'xrdatedelivered
        '
        Me.xrdatedelivered.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdatedelivered.Location = New System.Drawing.Point(560, 0)
        Me.xrdatedelivered.Name = "xrdatedelivered"
        Me.xrdatedelivered.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdatedelivered.Size = New System.Drawing.Size(60, 20)
        Me.xrdatedelivered.StylePriority.UseFont = False
        Me.xrdatedelivered.StylePriority.UseTextAlignment = False
        Me.xrdatedelivered.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrintervaldelivery
        '
        Me.xrintervaldelivery.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrintervaldelivery.Location = New System.Drawing.Point(1000, 0)
        Me.xrintervaldelivery.Name = "xrintervaldelivery"
        Me.xrintervaldelivery.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrintervaldelivery.Size = New System.Drawing.Size(53, 20)
        Me.xrintervaldelivery.StylePriority.UseFont = False
        Me.xrintervaldelivery.StylePriority.UseTextAlignment = False
        Me.xrintervaldelivery.Text = " "
        Me.xrintervaldelivery.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrintervalsubmission
        '
        Me.xrintervalsubmission.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrintervalsubmission.Location = New System.Drawing.Point(847, 0)
        Me.xrintervalsubmission.Name = "xrintervalsubmission"
        Me.xrintervalsubmission.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrintervalsubmission.Size = New System.Drawing.Size(53, 20)
        Me.xrintervalsubmission.StylePriority.UseFont = False
        Me.xrintervalsubmission.StylePriority.UseTextAlignment = False
        Me.xrintervalsubmission.Text = " "
        Me.xrintervalsubmission.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrintervalapproval
        '
        Me.xrintervalapproval.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrintervalapproval.Location = New System.Drawing.Point(920, 0)
        Me.xrintervalapproval.Name = "xrintervalapproval"
        Me.xrintervalapproval.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrintervalapproval.Size = New System.Drawing.Size(60, 20)
        Me.xrintervalapproval.StylePriority.UseFont = False
        Me.xrintervalapproval.StylePriority.UseTextAlignment = False
        Me.xrintervalapproval.Text = " "
        Me.xrintervalapproval.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrintervalprocess
        '
        Me.xrintervalprocess.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrintervalprocess.Location = New System.Drawing.Point(767, 0)
        Me.xrintervalprocess.Name = "xrintervalprocess"
        Me.xrintervalprocess.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrintervalprocess.Size = New System.Drawing.Size(60, 20)
        Me.xrintervalprocess.StylePriority.UseFont = False
        Me.xrintervalprocess.StylePriority.UseTextAlignment = False
        Me.xrintervalprocess.Text = " "
        Me.xrintervalprocess.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'xrapproved
        '
        Me.xrapproved.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrapproved.Location = New System.Drawing.Point(733, 0)
        Me.xrapproved.Name = "xrapproved"
        Me.xrapproved.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrapproved.Size = New System.Drawing.Size(30, 20)
        Me.xrapproved.StylePriority.UseFont = False
        Me.xrapproved.StylePriority.UseTextAlignment = False
        Me.xrapproved.Text = " "
        Me.xrapproved.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'xrsubmitted
        '
        Me.xrsubmitted.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrsubmitted.Location = New System.Drawing.Point(700, 0)
        Me.xrsubmitted.Name = "xrsubmitted"
        Me.xrsubmitted.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrsubmitted.Size = New System.Drawing.Size(30, 20)
        Me.xrsubmitted.StylePriority.UseFont = False
        Me.xrsubmitted.StylePriority.UseTextAlignment = False
        Me.xrsubmitted.Text = " "
        Me.xrsubmitted.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'xrnew
        '
        Me.xrnew.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrnew.Location = New System.Drawing.Point(667, 0)
        Me.xrnew.Name = "xrnew"
        Me.xrnew.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrnew.Size = New System.Drawing.Size(30, 20)
        Me.xrnew.StylePriority.UseFont = False
        Me.xrnew.StylePriority.UseTextAlignment = False
        Me.xrnew.Text = " "
        Me.xrnew.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'xrarrival
        '
        Me.xrarrival.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrarrival.Location = New System.Drawing.Point(633, 0)
        Me.xrarrival.Name = "xrarrival"
        Me.xrarrival.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrarrival.Size = New System.Drawing.Size(30, 20)
        Me.xrarrival.StylePriority.UseFont = False
        Me.xrarrival.StylePriority.UseTextAlignment = False
        Me.xrarrival.Text = " "
        Me.xrarrival.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'xrdateapproved
        '
        Me.xrdateapproved.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdateapproved.Location = New System.Drawing.Point(493, 0)
        Me.xrdateapproved.Name = "xrdateapproved"
        Me.xrdateapproved.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdateapproved.Size = New System.Drawing.Size(60, 20)
        Me.xrdateapproved.StylePriority.UseFont = False
        Me.xrdateapproved.StylePriority.UseTextAlignment = False
        Me.xrdateapproved.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrdatesubmitted
        '
        Me.xrdatesubmitted.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdatesubmitted.Location = New System.Drawing.Point(427, 0)
        Me.xrdatesubmitted.Name = "xrdatesubmitted"
        Me.xrdatesubmitted.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdatesubmitted.Size = New System.Drawing.Size(60, 20)
        Me.xrdatesubmitted.StylePriority.UseFont = False
        Me.xrdatesubmitted.StylePriority.UseTextAlignment = False
        Me.xrdatesubmitted.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrdateprocessed
        '
        Me.xrdateprocessed.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdateprocessed.Location = New System.Drawing.Point(360, 0)
        Me.xrdateprocessed.Name = "xrdateprocessed"
        Me.xrdateprocessed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdateprocessed.Size = New System.Drawing.Size(60, 20)
        Me.xrdateprocessed.StylePriority.UseFont = False
        Me.xrdateprocessed.StylePriority.UseTextAlignment = False
        Me.xrdateprocessed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrdatereceived
        '
        Me.xrdatereceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdatereceived.Location = New System.Drawing.Point(293, 0)
        Me.xrdatereceived.Name = "xrdatereceived"
        Me.xrdatereceived.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdatereceived.Size = New System.Drawing.Size(60, 20)
        Me.xrdatereceived.StylePriority.UseFont = False
        Me.xrdatereceived.StylePriority.UseTextAlignment = False
        Me.xrdatereceived.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrdatearrived
        '
        Me.xrdatearrived.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrdatearrived.Location = New System.Drawing.Point(227, 0)
        Me.xrdatearrived.Name = "xrdatearrived"
        Me.xrdatearrived.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrdatearrived.Size = New System.Drawing.Size(60, 20)
        Me.xrdatearrived.StylePriority.UseFont = False
        Me.xrdatearrived.StylePriority.UseTextAlignment = False
        Me.xrdatearrived.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrsupplier
        '
        Me.xrsupplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrsupplier.Location = New System.Drawing.Point(60, 0)
        Me.xrsupplier.Name = "xrsupplier"
        Me.xrsupplier.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrsupplier.Size = New System.Drawing.Size(160, 20)
        Me.xrsupplier.StylePriority.UseFont = False
        Me.xrsupplier.StylePriority.UseTextAlignment = False
        Me.xrsupplier.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrEntryNo
        '
        Me.XrEntryNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrEntryNo.Location = New System.Drawing.Point(7, 0)
        Me.XrEntryNo.Name = "XrEntryNo"
        Me.XrEntryNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrEntryNo.Size = New System.Drawing.Size(47, 20)
        Me.XrEntryNo.StylePriority.UseFont = False
        Me.XrEntryNo.StylePriority.UseTextAlignment = False
        Me.XrEntryNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel19, Me.xrreportperiod, Me.XrLine1, Me.XrCustomer, Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLabel15, Me.XrLabel14, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.xrreportname})
        Me.PageHeader.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.PageHeader.Height = 103
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.StylePriority.UseFont = False
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel19
        '
        Me.XrLabel19.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel19.Location = New System.Drawing.Point(560, 73)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.Size = New System.Drawing.Size(60, 20)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Delivered"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrreportperiod
        '
        Me.xrreportperiod.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrreportperiod.Location = New System.Drawing.Point(620, 7)
        Me.xrreportperiod.Name = "xrreportperiod"
        Me.xrreportperiod.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrreportperiod.Size = New System.Drawing.Size(453, 20)
        Me.xrreportperiod.StylePriority.UseFont = False
        Me.xrreportperiod.StylePriority.UseTextAlignment = False
        Me.xrreportperiod.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine1
        '
        Me.XrLine1.Location = New System.Drawing.Point(7, 93)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Size = New System.Drawing.Size(1066, 7)
        '
        'XrCustomer
        '
        Me.XrCustomer.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrCustomer.Location = New System.Drawing.Point(13, 7)
        Me.XrCustomer.Name = "XrCustomer"
        Me.XrCustomer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrCustomer.Size = New System.Drawing.Size(407, 20)
        Me.XrCustomer.StylePriority.UseFont = False
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrLabel18.Location = New System.Drawing.Point(1000, 53)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.Size = New System.Drawing.Size(73, 40)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Submission / Delivery"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrLabel17.Location = New System.Drawing.Point(920, 53)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.Size = New System.Drawing.Size(80, 40)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "Submission / Approval"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrLabel16.Location = New System.Drawing.Point(847, 53)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.Size = New System.Drawing.Size(73, 40)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "Arrival / Submission"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrLabel15.Location = New System.Drawing.Point(767, 53)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(80, 40)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Arrival / Begin process"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.Location = New System.Drawing.Point(760, 33)
        Me.XrLabel14.Multiline = True
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(313, 20)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = " -------------------   Interval (days)   -------------------" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel13.Location = New System.Drawing.Point(733, 73)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.Size = New System.Drawing.Size(33, 20)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "App"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.Location = New System.Drawing.Point(700, 73)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(30, 20)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Sub"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.Location = New System.Drawing.Point(667, 73)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.Size = New System.Drawing.Size(30, 20)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "New"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.Location = New System.Drawing.Point(633, 73)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.Size = New System.Drawing.Size(30, 20)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Arr."
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.Location = New System.Drawing.Point(633, 53)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(133, 20)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Period Activity"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.Location = New System.Drawing.Point(493, 73)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(60, 20)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Approved"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.Location = New System.Drawing.Point(427, 73)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(60, 20)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Submitted"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.Location = New System.Drawing.Point(353, 73)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(67, 20)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Processed"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.Location = New System.Drawing.Point(293, 73)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(60, 20)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Doc. R'cd"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(227, 73)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(60, 20)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Arr. Date"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(60, 73)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(160, 20)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Name of Supplier"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(7, 73)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(47, 20)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Ent #"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'xrreportname
        '
        Me.xrreportname.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrreportname.Location = New System.Drawing.Point(13, 33)
        Me.xrreportname.Name = "xrreportname"
        Me.xrreportname.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrreportname.Size = New System.Drawing.Size(407, 20)
        Me.xrreportname.StylePriority.UseFont = False
        Me.xrreportname.Text = "Customs Brokerage Performance Report"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.XrPageInfo2, Me.XrPageInfo1, Me.XrLabel1})
        Me.PageFooter.Height = 38
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine2
        '
        Me.XrLine2.Location = New System.Drawing.Point(7, 0)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Size = New System.Drawing.Size(1066, 7)
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Location = New System.Drawing.Point(793, 7)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo2.Size = New System.Drawing.Size(227, 20)
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Location = New System.Drawing.Point(1027, 7)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.Size = New System.Drawing.Size(47, 20)
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.Location = New System.Drawing.Point(7, 7)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(313, 20)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Generated by Alreno CE"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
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
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrSubreport1})
        Me.ReportFooter.Height = 40
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrSubreport1
        '
        Me.XrSubreport1.Location = New System.Drawing.Point(7, 7)
        Me.XrSubreport1.Name = "XrSubreport1"
        Me.XrSubreport1.ReportSource = Me.XtraSummary1
        Me.XrSubreport1.Size = New System.Drawing.Size(613, 27)
        '
        'xtraPerformance
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportFooter})
        Me.DataAdapter = Me.View_purchase_ordersTableAdapter
        Me.DataMember = "view_purchase_orders"
        Me.DataSource = Me.Reports_dataset1
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(10, 10, 10, 10)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Version = "8.3"
        CType(Me.Reports_dataset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraSummary1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrreportname As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Reports_dataset1 As Entries.reports_dataset
    Friend WithEvents View_purchase_ordersTableAdapter As Entries.reports_datasetTableAdapters.view_purchase_ordersTableAdapter
    Friend WithEvents XrEntryNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrsupplier As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdatereceived As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdatearrived As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdateapproved As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdatesubmitted As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdateprocessed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrnew As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrarrival As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrapproved As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrsubmitted As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrintervaldelivery As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrintervalsubmission As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrintervalapproval As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrintervalprocess As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrCustomer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents xrreportperiod As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
    Private WithEvents XtraSummary1 As Entries.XtraSummary
    Friend WithEvents xrdatedelivered As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
End Class
