<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraAdditionalSummary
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
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel
        Me.Data_entry_taxesTableAdapter = New Entries.reports_datasetTableAdapters.data_entry_taxesTableAdapter
        Me.Reports_dataset1 = New reports_dataset
        Me.View_purchase_ordersTableAdapter = New Entries.reports_datasetTableAdapters.view_purchase_ordersTableAdapter
        Me.View_data_entry_additionalTableAdapter = New Entries.reports_datasetTableAdapters.view_data_entry_additionalTableAdapter
        Me.Reports1 = New reports
        Me.Data_entry_itemsTableAdapter = New Entries.reportsTableAdapters.data_entry_itemsTableAdapter
        Me.Taxes1 = New taxes
        Me._view_entry_totalsTableAdapter = New Entries.taxesTableAdapters._view_entry_totalsTableAdapter
        Me.Costings1 = New Costings
        Me.View_additional_chargesTableAdapter = New Entries.CostingsTableAdapters.view_additional_chargesTableAdapter
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine
        Me.View_cost_sheetTableAdapter = New Entries.reports_datasetTableAdapters.view_cost_sheetTableAdapter
        Me.View_cost_sheet_itemsTableAdapter = New Entries.reports_datasetTableAdapters.view_cost_sheet_itemsTableAdapter
        CType(Me.Reports_dataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reports1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Taxes1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Costings1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.XrLabel1})
        Me.Detail.Height = 24
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "view_additional_charges.total_cost", "{0:$0.00}")})
        Me.XrLabel2.Location = New System.Drawing.Point(280, 0)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(100, 22)
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "XrLabel2"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel1
        '
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "view_additional_charges.fee_description", "")})
        Me.XrLabel1.Location = New System.Drawing.Point(20, 0)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(253, 22)
        Me.XrLabel1.Text = "XrLabel1"
        '
        'XrLabel45
        '
        Me.XrLabel45.Font = New System.Drawing.Font("Times New Roman", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel45.Location = New System.Drawing.Point(20, 7)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.Size = New System.Drawing.Size(233, 20)
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        Me.XrLabel45.Text = "Summary of Additional Charges (local)"
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Data_entry_taxesTableAdapter
        '
        Me.Data_entry_taxesTableAdapter.ClearBeforeFill = True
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
        'View_data_entry_additionalTableAdapter
        '
        Me.View_data_entry_additionalTableAdapter.ClearBeforeFill = True
        '
        'Reports1
        '
        Me.Reports1.DataSetName = "reports"
        Me.Reports1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Data_entry_itemsTableAdapter
        '
        Me.Data_entry_itemsTableAdapter.ClearBeforeFill = True
        '
        'Taxes1
        '
        Me.Taxes1.DataSetName = "taxes"
        Me.Taxes1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '_view_entry_totalsTableAdapter
        '
        Me._view_entry_totalsTableAdapter.ClearBeforeFill = True
        '
        'Costings1
        '
        Me.Costings1.DataSetName = "Costings"
        Me.Costings1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'View_additional_chargesTableAdapter
        '
        Me.View_additional_chargesTableAdapter.ClearBeforeFill = True
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrLine1, Me.XrLabel3})
        Me.ReportFooter.Height = 38
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XrLabel4.Location = New System.Drawing.Point(20, 7)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(233, 20)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Total additional charges"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLine1
        '
        Me.XrLine1.Location = New System.Drawing.Point(20, 0)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Size = New System.Drawing.Size(360, 7)
        '
        'XrLabel3
        '
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "view_additional_charges.total_cost", "")})
        Me.XrLabel3.Location = New System.Drawing.Point(280, 7)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(100, 20)
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel3.Summary = XrSummary1
        Me.XrLabel3.Text = "XrLabel3"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine2, Me.XrLabel45})
        Me.ReportHeader.Height = 36
        Me.ReportHeader.KeepTogether = True
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLine2
        '
        Me.XrLine2.Location = New System.Drawing.Point(20, 27)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.Size = New System.Drawing.Size(360, 7)
        '
        'View_cost_sheetTableAdapter
        '
        Me.View_cost_sheetTableAdapter.ClearBeforeFill = True
        '
        'View_cost_sheet_itemsTableAdapter
        '
        Me.View_cost_sheet_itemsTableAdapter.ClearBeforeFill = True
        '
        'XtraAdditionalSummary
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportFooter, Me.ReportHeader})
        Me.DataAdapter = Me.View_additional_chargesTableAdapter
        Me.DataMember = "view_additional_charges"
        Me.DataSource = Me.Costings1
        Me.Version = "8.3"
        CType(Me.Reports_dataset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Reports1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Taxes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Costings1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Data_entry_taxesTableAdapter As Entries.reports_datasetTableAdapters.data_entry_taxesTableAdapter
    Friend WithEvents Reports_dataset1 As Entries.reports_dataset
    Friend WithEvents View_purchase_ordersTableAdapter As Entries.reports_datasetTableAdapters.view_purchase_ordersTableAdapter
    Friend WithEvents View_data_entry_additionalTableAdapter As Entries.reports_datasetTableAdapters.view_data_entry_additionalTableAdapter
    Friend WithEvents Reports1 As Entries.reports
    Friend WithEvents Data_entry_itemsTableAdapter As Entries.reportsTableAdapters.data_entry_itemsTableAdapter
    Friend WithEvents Taxes1 As Entries.taxes
    Friend WithEvents _view_entry_totalsTableAdapter As Entries.taxesTableAdapters._view_entry_totalsTableAdapter
    Friend WithEvents Costings1 As Entries.Costings
    Friend WithEvents View_additional_chargesTableAdapter As Entries.CostingsTableAdapters.view_additional_chargesTableAdapter
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents View_cost_sheetTableAdapter As Entries.reports_datasetTableAdapters.view_cost_sheetTableAdapter
    Friend WithEvents View_cost_sheet_itemsTableAdapter As Entries.reports_datasetTableAdapters.view_cost_sheet_itemsTableAdapter
End Class
