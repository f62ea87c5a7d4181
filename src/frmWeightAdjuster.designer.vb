Partial Class frmWeightAdjuster
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.btnweight = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.textweight = New DevExpress.XtraEditors.TextEdit
        Me.textcifvalue = New DevExpress.XtraEditors.TextEdit
        Me.textgrossweight = New DevExpress.XtraEditors.TextEdit
        Me.textnetweight = New DevExpress.XtraEditors.TextEdit
        Me.chkCIFValue = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.cboadminfee = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.cbosocialfee = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.textcpcdescription = New DevExpress.XtraEditors.TextEdit
        Me.textregimedescription = New DevExpress.XtraEditors.TextEdit
        Me.textcpc = New DevExpress.XtraEditors.TextEdit
        Me.textregime = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.btnresetregime = New DevExpress.XtraEditors.SimpleButton
        Me.regimescontrol = New DevExpress.XtraGrid.GridControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.btnresetgroups = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.checktariff = New DevExpress.XtraEditors.CheckEdit
        Me.texttariff = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.btnrenumber = New DevExpress.XtraEditors.SimpleButton
        Me.dateInvoice = New DevExpress.XtraEditors.DateEdit
        Me.textponumber = New DevExpress.XtraEditors.TextEdit
        Me.textinvoice = New DevExpress.XtraEditors.TextEdit
        Me.textpage = New DevExpress.XtraEditors.TextEdit
        Me.textending = New DevExpress.XtraEditors.TextEdit
        Me.textstarting = New DevExpress.XtraEditors.TextEdit
        Me.checkupdatepage = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.btnnewsplit = New DevExpress.XtraEditors.SimpleButton
        Me.btnsplitentry = New DevExpress.XtraEditors.SimpleButton
        Me.textentrycode = New DevExpress.XtraEditors.TextEdit
        Me.textendinggroup = New DevExpress.XtraEditors.TextEdit
        Me.textstartinggroup = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnResetCodes = New DevExpress.XtraEditors.SimpleButton
        Me.btnresetrpt = New DevExpress.XtraEditors.SimpleButton
        Me.btnPackageQty = New DevExpress.XtraEditors.SimpleButton
        Me.btnZeroPkgs = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage
        Me.btncountry = New DevExpress.XtraEditors.SimpleButton
        Me.cbo_Cat_countries = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.textendingnumber = New DevExpress.XtraEditors.TextEdit
        Me.textstartingnumber = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage
        Me.btnresetadmin = New DevExpress.XtraEditors.SimpleButton
        Me.btnresetsocial = New DevExpress.XtraEditors.SimpleButton
        Me.Lookupadminfee = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.lookupsocialfee = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.DxValidateInvoices = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.View_cost_sheet_itemsTableAdapter = New Entries.reports_datasetTableAdapters.view_cost_sheet_itemsTableAdapter
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcifvalue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgrossweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textnetweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCIFValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.cboadminfee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbosocialfee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcpcdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textregimedescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcpc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textregime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.regimescontrol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.checktariff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttariff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateInvoice.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateInvoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textponumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinvoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textending.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textstarting.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkupdatepage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.textentrycode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textendinggroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textstartinggroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.cbo_Cat_countries.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textendingnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textstartingnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage8.SuspendLayout()
        CType(Me.Lookupadminfee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupsocialfee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidateInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.btnexit)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(14, 15)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1225, 703)
        Me.PanelControl1.TabIndex = 39
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnexit.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.Appearance.Options.UseFont = True
        Me.btnexit.Location = New System.Drawing.Point(1030, 13)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(163, 34)
        Me.btnexit.TabIndex = 50
        Me.btnexit.Text = "Exit Adjustment Form"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(6, 12)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(359, 17)
        Me.LabelControl6.TabIndex = 47
        Me.LabelControl6.Text = "Select the tab to perform the appropriate Operation"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 55)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1220, 645)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage7, Me.XtraTabPage8})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.btnweight)
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.textweight)
        Me.XtraTabPage1.Controls.Add(Me.textcifvalue)
        Me.XtraTabPage1.Controls.Add(Me.textgrossweight)
        Me.XtraTabPage1.Controls.Add(Me.textnetweight)
        Me.XtraTabPage1.Controls.Add(Me.chkCIFValue)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1211, 612)
        Me.XtraTabPage1.Text = "Weight Adjuster"
        '
        'btnweight
        '
        Me.btnweight.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnweight.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnweight.Appearance.Options.UseFont = True
        Me.btnweight.Enabled = False
        Me.btnweight.Location = New System.Drawing.Point(1025, 598)
        Me.btnweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnweight.Name = "btnweight"
        Me.btnweight.Size = New System.Drawing.Size(163, 33)
        Me.btnweight.TabIndex = 49
        Me.btnweight.Text = "Adjust Weight"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(9, 148)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1179, 442)
        Me.GridControl1.TabIndex = 47
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.Snow
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Entry"
        Me.GridColumn10.FieldName = "entry_code"
        Me.GridColumn10.Name = "GridColumn10"
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Stock #"
        Me.GridColumn11.FieldName = "stock_no"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        Me.GridColumn11.Width = 112
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Tariff #"
        Me.GridColumn12.FieldName = "tariff_no"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        Me.GridColumn12.Width = 95
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Quantity"
        Me.GridColumn13.FieldName = "quantity"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 2
        Me.GridColumn13.Width = 88
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Description"
        Me.GridColumn14.FieldName = "description"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 3
        Me.GridColumn14.Width = 455
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Inv. Amount"
        Me.GridColumn15.FieldName = "invoice_amount"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 4
        Me.GridColumn15.Width = 136
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Gr. Weight"
        Me.GridColumn16.FieldName = "gross_weight"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 5
        Me.GridColumn16.Width = 136
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Net Weight"
        Me.GridColumn17.FieldName = "net_weight"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 6
        Me.GridColumn17.Width = 152
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(9, 598)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(546, 17)
        Me.LabelControl1.TabIndex = 46
        Me.LabelControl1.Text = "N.B. Weight of items to be reported in Gallons will not be adjusted by this utili" & _
            "ty"
        '
        'textweight
        '
        Me.textweight.Location = New System.Drawing.Point(164, 111)
        Me.textweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textweight.Name = "textweight"
        Me.textweight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textweight.Properties.Appearance.Options.UseFont = True
        Me.textweight.Properties.Mask.EditMask = "n2"
        Me.textweight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textweight.Properties.MaxLength = 5
        Me.textweight.Size = New System.Drawing.Size(133, 25)
        Me.textweight.TabIndex = 45
        '
        'textcifvalue
        '
        Me.textcifvalue.Location = New System.Drawing.Point(164, 80)
        Me.textcifvalue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcifvalue.Name = "textcifvalue"
        Me.textcifvalue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcifvalue.Properties.Appearance.Options.UseFont = True
        Me.textcifvalue.Properties.MaxLength = 5
        Me.textcifvalue.Properties.ReadOnly = True
        Me.textcifvalue.Size = New System.Drawing.Size(133, 25)
        Me.textcifvalue.TabIndex = 44
        '
        'textgrossweight
        '
        Me.textgrossweight.Location = New System.Drawing.Point(164, 49)
        Me.textgrossweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgrossweight.Name = "textgrossweight"
        Me.textgrossweight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgrossweight.Properties.Appearance.Options.UseFont = True
        Me.textgrossweight.Properties.MaxLength = 5
        Me.textgrossweight.Properties.ReadOnly = True
        Me.textgrossweight.Size = New System.Drawing.Size(133, 25)
        Me.textgrossweight.TabIndex = 43
        '
        'textnetweight
        '
        Me.textnetweight.Location = New System.Drawing.Point(164, 18)
        Me.textnetweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textnetweight.Name = "textnetweight"
        Me.textnetweight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textnetweight.Properties.Appearance.Options.UseFont = True
        Me.textnetweight.Properties.MaxLength = 5
        Me.textnetweight.Properties.ReadOnly = True
        Me.textnetweight.Size = New System.Drawing.Size(133, 25)
        Me.textnetweight.TabIndex = 42
        '
        'chkCIFValue
        '
        Me.chkCIFValue.Location = New System.Drawing.Point(362, 113)
        Me.chkCIFValue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkCIFValue.Name = "chkCIFValue"
        Me.chkCIFValue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCIFValue.Properties.Appearance.Options.UseFont = True
        Me.chkCIFValue.Properties.Caption = "Ratio weight based on CIF Value"
        Me.chkCIFValue.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkCIFValue.Size = New System.Drawing.Size(272, 24)
        Me.chkCIFValue.TabIndex = 41
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(13, 111)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(121, 17)
        Me.LabelControl5.TabIndex = 40
        Me.LabelControl5.Text = "Adjust Weight To"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(13, 80)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(67, 17)
        Me.LabelControl4.TabIndex = 39
        Me.LabelControl4.Text = "CIF Value"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(13, 49)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(92, 17)
        Me.LabelControl3.TabIndex = 38
        Me.LabelControl3.Text = "Gross Weight"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(13, 18)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(78, 17)
        Me.LabelControl2.TabIndex = 37
        Me.LabelControl2.Text = "Net Weight"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.cboadminfee)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl27)
        Me.XtraTabPage2.Controls.Add(Me.cbosocialfee)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl26)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage2.Controls.Add(Me.textcpcdescription)
        Me.XtraTabPage2.Controls.Add(Me.textregimedescription)
        Me.XtraTabPage2.Controls.Add(Me.textcpc)
        Me.XtraTabPage2.Controls.Add(Me.textregime)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage2.Controls.Add(Me.btnresetregime)
        Me.XtraTabPage2.Controls.Add(Me.regimescontrol)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1211, 611)
        Me.XtraTabPage2.Text = "Reset Regimes"
        '
        'cboadminfee
        '
        Me.cboadminfee.Location = New System.Drawing.Point(757, 532)
        Me.cboadminfee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboadminfee.Name = "cboadminfee"
        Me.cboadminfee.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboadminfee.Properties.Appearance.Options.UseFont = True
        Me.cboadminfee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboadminfee.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fee_code", "Code", 50), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Social Fee", 200)})
        Me.cboadminfee.Properties.NullText = ""
        Me.cboadminfee.Size = New System.Drawing.Size(285, 24)
        Me.cboadminfee.TabIndex = 148
        Me.cboadminfee.ToolTip = "Social Fee Applicable"
        '
        'LabelControl27
        '
        Me.LabelControl27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(677, 533)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(72, 17)
        Me.LabelControl27.TabIndex = 147
        Me.LabelControl27.Text = "Admin Fee"
        '
        'cbosocialfee
        '
        Me.cbosocialfee.Location = New System.Drawing.Point(757, 500)
        Me.cbosocialfee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbosocialfee.Name = "cbosocialfee"
        Me.cbosocialfee.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbosocialfee.Properties.Appearance.Options.UseFont = True
        Me.cbosocialfee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbosocialfee.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fee_code", "Code", 50), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Social Fee", 200)})
        Me.cbosocialfee.Properties.NullText = ""
        Me.cbosocialfee.Size = New System.Drawing.Size(285, 24)
        Me.cbosocialfee.TabIndex = 146
        Me.cbosocialfee.ToolTip = "Social Fee Applicable"
        '
        'LabelControl26
        '
        Me.LabelControl26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(677, 501)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(67, 17)
        Me.LabelControl26.TabIndex = 62
        Me.LabelControl26.Text = "Social Fee"
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(675, 470)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(77, 17)
        Me.LabelControl12.TabIndex = 61
        Me.LabelControl12.Text = "Description"
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(675, 410)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(77, 17)
        Me.LabelControl11.TabIndex = 60
        Me.LabelControl11.Text = "Description"
        '
        'textcpcdescription
        '
        Me.textcpcdescription.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.textcpcdescription.Location = New System.Drawing.Point(757, 470)
        Me.textcpcdescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcpcdescription.Name = "textcpcdescription"
        Me.textcpcdescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcpcdescription.Properties.Appearance.Options.UseFont = True
        Me.textcpcdescription.Properties.ReadOnly = True
        Me.textcpcdescription.Size = New System.Drawing.Size(437, 23)
        Me.textcpcdescription.TabIndex = 59
        '
        'textregimedescription
        '
        Me.textregimedescription.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.textregimedescription.Location = New System.Drawing.Point(757, 410)
        Me.textregimedescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textregimedescription.Name = "textregimedescription"
        Me.textregimedescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textregimedescription.Properties.Appearance.Options.UseFont = True
        Me.textregimedescription.Properties.ReadOnly = True
        Me.textregimedescription.Size = New System.Drawing.Size(437, 23)
        Me.textregimedescription.TabIndex = 58
        '
        'textcpc
        '
        Me.textcpc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.textcpc.Location = New System.Drawing.Point(757, 440)
        Me.textcpc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcpc.Name = "textcpc"
        Me.textcpc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcpc.Properties.Appearance.Options.UseFont = True
        Me.textcpc.Properties.ReadOnly = True
        Me.textcpc.Size = New System.Drawing.Size(66, 23)
        Me.textcpc.TabIndex = 57
        '
        'textregime
        '
        Me.textregime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.textregime.Location = New System.Drawing.Point(757, 382)
        Me.textregime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textregime.Name = "textregime"
        Me.textregime.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textregime.Properties.Appearance.Options.UseFont = True
        Me.textregime.Properties.ReadOnly = True
        Me.textregime.Size = New System.Drawing.Size(66, 23)
        Me.textregime.TabIndex = 56
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(675, 440)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(69, 17)
        Me.LabelControl10.TabIndex = 55
        Me.LabelControl10.Text = "CPC Code"
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(675, 378)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl9.TabIndex = 54
        Me.LabelControl9.Text = "Reg. Code"
        '
        'btnresetregime
        '
        Me.btnresetregime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnresetregime.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnresetregime.Appearance.Options.UseFont = True
        Me.btnresetregime.Enabled = False
        Me.btnresetregime.Location = New System.Drawing.Point(1065, 562)
        Me.btnresetregime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnresetregime.Name = "btnresetregime"
        Me.btnresetregime.Size = New System.Drawing.Size(129, 37)
        Me.btnresetregime.TabIndex = 53
        Me.btnresetregime.Text = "Reset Regimes"
        '
        'regimescontrol
        '
        Me.regimescontrol.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.regimescontrol.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.regimescontrol.Location = New System.Drawing.Point(12, 27)
        Me.regimescontrol.MainView = Me.GridView3
        Me.regimescontrol.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.regimescontrol.Name = "regimescontrol"
        Me.regimescontrol.Size = New System.Drawing.Size(1184, 311)
        Me.regimescontrol.TabIndex = 52
        Me.regimescontrol.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.Empty.BackColor = System.Drawing.Color.Snow
        Me.GridView3.Appearance.Empty.Options.UseBackColor = True
        Me.GridView3.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView3.Appearance.Row.Options.UseFont = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn18, Me.GridColumn19})
        Me.GridView3.GridControl = Me.regimescontrol
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Regime"
        Me.GridColumn5.FieldName = "regime"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 163
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Reg. Description"
        Me.GridColumn6.FieldName = "regime_description"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 431
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "CPC Code"
        Me.GridColumn7.FieldName = "code"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        Me.GridColumn7.Width = 169
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "CPC Description"
        Me.GridColumn8.FieldName = "cpc_description"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 3
        Me.GridColumn8.Width = 500
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Set to Bond"
        Me.GridColumn9.FieldName = "bond"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 4
        Me.GridColumn9.Width = 134
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Social Fee"
        Me.GridColumn18.FieldName = "default_social_fee_code"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 5
        Me.GridColumn18.Width = 167
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Admin Fee"
        Me.GridColumn19.FieldName = "default_admin_fee_code"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 6
        Me.GridColumn19.Width = 164
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(12, 4)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(284, 17)
        Me.LabelControl8.TabIndex = 51
        Me.LabelControl8.Text = "Select the new regime from the list below"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(12, 362)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(372, 17)
        Me.LabelControl7.TabIndex = 50
        Me.LabelControl7.Text = "The following regimes have been defined on this entry"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Location = New System.Drawing.Point(12, 385)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(653, 201)
        Me.GridControl2.TabIndex = 48
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.Empty.BackColor = System.Drawing.Color.Snow
        Me.GridView2.Appearance.Empty.Options.UseBackColor = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Ent#"
        Me.GridColumn4.FieldName = "entry_code"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 112
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Regime "
        Me.GridColumn1.FieldName = "regime_code"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 139
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Description"
        Me.GridColumn2.FieldName = "description"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 780
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Select"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn3.FieldName = "selected"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        Me.GridColumn3.Width = 57
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage3.Controls.Add(Me.btnresetgroups)
        Me.XtraTabPage3.Controls.Add(Me.GridControl3)
        Me.XtraTabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1211, 611)
        Me.XtraTabPage3.Text = "Reset Entry Groups"
        '
        'LabelControl20
        '
        Me.LabelControl20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(15, 22)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(309, 19)
        Me.LabelControl20.TabIndex = 55
        Me.LabelControl20.Text = "Note: Use this Utility to Reset groups "
        '
        'btnresetgroups
        '
        Me.btnresetgroups.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnresetgroups.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnresetgroups.Appearance.Options.UseFont = True
        Me.btnresetgroups.Location = New System.Drawing.Point(1025, 548)
        Me.btnresetgroups.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnresetgroups.Name = "btnresetgroups"
        Me.btnresetgroups.Size = New System.Drawing.Size(163, 46)
        Me.btnresetgroups.TabIndex = 54
        Me.btnresetgroups.Text = "Reset Entry Groups"
        Me.btnresetgroups.ToolTip = "Reset the Entry Number to 1."
        '
        'GridControl3
        '
        Me.GridControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl3.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl3.Location = New System.Drawing.Point(15, 68)
        Me.GridControl3.MainView = Me.GridView4
        Me.GridControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(1179, 473)
        Me.GridControl3.TabIndex = 48
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.Row.Options.UseFont = True
        Me.GridView4.GridControl = Me.GridControl3
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsView.EnableAppearanceEvenRow = True
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.checktariff)
        Me.XtraTabPage4.Controls.Add(Me.texttariff)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl25)
        Me.XtraTabPage4.Controls.Add(Me.btnrenumber)
        Me.XtraTabPage4.Controls.Add(Me.dateInvoice)
        Me.XtraTabPage4.Controls.Add(Me.textponumber)
        Me.XtraTabPage4.Controls.Add(Me.textinvoice)
        Me.XtraTabPage4.Controls.Add(Me.textpage)
        Me.XtraTabPage4.Controls.Add(Me.textending)
        Me.XtraTabPage4.Controls.Add(Me.textstarting)
        Me.XtraTabPage4.Controls.Add(Me.checkupdatepage)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl18)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl17)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl16)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1211, 611)
        Me.XtraTabPage4.Text = "Reset Invoice Number"
        '
        'checktariff
        '
        Me.checktariff.Location = New System.Drawing.Point(656, 386)
        Me.checktariff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checktariff.Name = "checktariff"
        Me.checktariff.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checktariff.Properties.Appearance.Options.UseFont = True
        Me.checktariff.Properties.Caption = "Update Tariff #"
        Me.checktariff.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checktariff.Size = New System.Drawing.Size(161, 24)
        Me.checktariff.TabIndex = 58
        '
        'texttariff
        '
        Me.texttariff.Location = New System.Drawing.Point(302, 387)
        Me.texttariff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttariff.Name = "texttariff"
        Me.texttariff.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttariff.Properties.Appearance.Options.UseFont = True
        Me.texttariff.Properties.Mask.EditMask = "n0"
        Me.texttariff.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texttariff.Size = New System.Drawing.Size(316, 26)
        Me.texttariff.TabIndex = 56
        '
        'LabelControl25
        '
        Me.LabelControl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(188, 391)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(55, 19)
        Me.LabelControl25.TabIndex = 57
        Me.LabelControl25.Text = "Tariff #"
        '
        'btnrenumber
        '
        Me.btnrenumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnrenumber.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrenumber.Appearance.Options.UseFont = True
        Me.btnrenumber.Location = New System.Drawing.Point(1043, 560)
        Me.btnrenumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnrenumber.Name = "btnrenumber"
        Me.btnrenumber.Size = New System.Drawing.Size(163, 33)
        Me.btnrenumber.TabIndex = 55
        Me.btnrenumber.Text = "Renumber Invoice"
        '
        'dateInvoice
        '
        Me.dateInvoice.EditValue = Nothing
        Me.dateInvoice.Location = New System.Drawing.Point(302, 245)
        Me.dateInvoice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dateInvoice.Name = "dateInvoice"
        Me.dateInvoice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateInvoice.Properties.Appearance.Options.UseFont = True
        Me.dateInvoice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateInvoice.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateInvoice.Size = New System.Drawing.Size(117, 26)
        Me.dateInvoice.TabIndex = 3
        '
        'textponumber
        '
        Me.textponumber.Location = New System.Drawing.Point(302, 290)
        Me.textponumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textponumber.Name = "textponumber"
        Me.textponumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textponumber.Properties.Appearance.Options.UseFont = True
        Me.textponumber.Properties.Mask.EditMask = "n0"
        Me.textponumber.Size = New System.Drawing.Size(316, 26)
        Me.textponumber.TabIndex = 4
        '
        'textinvoice
        '
        Me.textinvoice.Location = New System.Drawing.Point(302, 201)
        Me.textinvoice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textinvoice.Name = "textinvoice"
        Me.textinvoice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textinvoice.Properties.Appearance.Options.UseFont = True
        Me.textinvoice.Properties.Mask.EditMask = "n0"
        Me.textinvoice.Size = New System.Drawing.Size(316, 26)
        Me.textinvoice.TabIndex = 2
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidateInvoices.SetValidationRule(Me.textinvoice, ConditionValidationRule1)
        '
        'textpage
        '
        Me.textpage.EditValue = "1"
        Me.textpage.Location = New System.Drawing.Point(302, 340)
        Me.textpage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textpage.Name = "textpage"
        Me.textpage.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textpage.Properties.Appearance.Options.UseFont = True
        Me.textpage.Properties.Mask.EditMask = "n0"
        Me.textpage.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textpage.Size = New System.Drawing.Size(101, 26)
        Me.textpage.TabIndex = 5
        '
        'textending
        '
        Me.textending.EditValue = "0"
        Me.textending.Location = New System.Drawing.Point(302, 153)
        Me.textending.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textending.Name = "textending"
        Me.textending.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textending.Properties.Appearance.Options.UseFont = True
        Me.textending.Properties.Mask.EditMask = "n0"
        Me.textending.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textending.Size = New System.Drawing.Size(115, 26)
        Me.textending.TabIndex = 1
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule2.ErrorText = "This value is not valid"
        ConditionValidationRule2.Value1 = 0
        Me.DxValidateInvoices.SetValidationRule(Me.textending, ConditionValidationRule2)
        '
        'textstarting
        '
        Me.textstarting.EditValue = "0"
        Me.textstarting.Location = New System.Drawing.Point(302, 106)
        Me.textstarting.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textstarting.Name = "textstarting"
        Me.textstarting.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textstarting.Properties.Appearance.Options.UseFont = True
        Me.textstarting.Properties.Mask.EditMask = "n0"
        Me.textstarting.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textstarting.Size = New System.Drawing.Size(117, 26)
        Me.textstarting.TabIndex = 0
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule3.ErrorText = "This value is not valid"
        ConditionValidationRule3.Value1 = 0
        Me.DxValidateInvoices.SetValidationRule(Me.textstarting, ConditionValidationRule3)
        '
        'checkupdatepage
        '
        Me.checkupdatepage.Location = New System.Drawing.Point(424, 340)
        Me.checkupdatepage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkupdatepage.Name = "checkupdatepage"
        Me.checkupdatepage.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkupdatepage.Properties.Appearance.Options.UseFont = True
        Me.checkupdatepage.Properties.Caption = "Update Invoice Page #"
        Me.checkupdatepage.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkupdatepage.Size = New System.Drawing.Size(194, 24)
        Me.checkupdatepage.TabIndex = 6
        '
        'LabelControl19
        '
        Me.LabelControl19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(188, 343)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(102, 19)
        Me.LabelControl19.TabIndex = 54
        Me.LabelControl19.Text = "Page Number:"
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(188, 294)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(94, 19)
        Me.LabelControl18.TabIndex = 53
        Me.LabelControl18.Text = "PO  Number:"
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(188, 251)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(94, 19)
        Me.LabelControl17.TabIndex = 52
        Me.LabelControl17.Text = "Invoice Date:"
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(188, 204)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(74, 19)
        Me.LabelControl16.TabIndex = 51
        Me.LabelControl16.Text = "Invoice #:"
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(188, 156)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(100, 19)
        Me.LabelControl15.TabIndex = 50
        Me.LabelControl15.Text = "Ending Line #"
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(16, 106)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(272, 19)
        Me.LabelControl14.TabIndex = 49
        Me.LabelControl14.Text = "Range to Renumber      Starting Line#"
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(16, 31)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(437, 19)
        Me.LabelControl13.TabIndex = 48
        Me.LabelControl13.Text = "Note: Use this Utility to renumber the invoice number"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.btnnewsplit)
        Me.XtraTabPage5.Controls.Add(Me.btnsplitentry)
        Me.XtraTabPage5.Controls.Add(Me.textentrycode)
        Me.XtraTabPage5.Controls.Add(Me.textendinggroup)
        Me.XtraTabPage5.Controls.Add(Me.textstartinggroup)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl24)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl23)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl22)
        Me.XtraTabPage5.Controls.Add(Me.LabelControl21)
        Me.XtraTabPage5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(1211, 611)
        Me.XtraTabPage5.Text = "Split into Multiple Entries"
        '
        'btnnewsplit
        '
        Me.btnnewsplit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnnewsplit.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnewsplit.Appearance.Options.UseFont = True
        Me.btnnewsplit.Location = New System.Drawing.Point(1036, 503)
        Me.btnnewsplit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnewsplit.Name = "btnnewsplit"
        Me.btnnewsplit.Size = New System.Drawing.Size(163, 43)
        Me.btnnewsplit.TabIndex = 65
        Me.btnnewsplit.Text = "New Split"
        '
        'btnsplitentry
        '
        Me.btnsplitentry.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnsplitentry.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsplitentry.Appearance.Options.UseFont = True
        Me.btnsplitentry.Enabled = False
        Me.btnsplitentry.Location = New System.Drawing.Point(1036, 554)
        Me.btnsplitentry.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsplitentry.Name = "btnsplitentry"
        Me.btnsplitentry.Size = New System.Drawing.Size(163, 43)
        Me.btnsplitentry.TabIndex = 64
        Me.btnsplitentry.Text = "Split Entry"
        '
        'textentrycode
        '
        Me.textentrycode.Location = New System.Drawing.Point(177, 222)
        Me.textentrycode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentrycode.Name = "textentrycode"
        Me.textentrycode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentrycode.Properties.Appearance.Options.UseFont = True
        Me.textentrycode.Properties.Mask.EditMask = "n0"
        Me.textentrycode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textentrycode.Properties.MaxLength = 5
        Me.textentrycode.Size = New System.Drawing.Size(84, 25)
        Me.textentrycode.TabIndex = 63
        '
        'textendinggroup
        '
        Me.textendinggroup.Location = New System.Drawing.Point(177, 169)
        Me.textendinggroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textendinggroup.Name = "textendinggroup"
        Me.textendinggroup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textendinggroup.Properties.Appearance.Options.UseFont = True
        Me.textendinggroup.Properties.Mask.EditMask = "n0"
        Me.textendinggroup.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textendinggroup.Properties.MaxLength = 5
        Me.textendinggroup.Size = New System.Drawing.Size(133, 25)
        Me.textendinggroup.TabIndex = 62
        '
        'textstartinggroup
        '
        Me.textstartinggroup.Location = New System.Drawing.Point(177, 114)
        Me.textstartinggroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textstartinggroup.Name = "textstartinggroup"
        Me.textstartinggroup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textstartinggroup.Properties.Appearance.Options.UseFont = True
        Me.textstartinggroup.Properties.Mask.EditMask = "n0"
        Me.textstartinggroup.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textstartinggroup.Properties.MaxLength = 5
        Me.textstartinggroup.Size = New System.Drawing.Size(133, 25)
        Me.textstartinggroup.TabIndex = 61
        '
        'LabelControl24
        '
        Me.LabelControl24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(19, 223)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(143, 19)
        Me.LabelControl24.TabIndex = 60
        Me.LabelControl24.Text = "Set Entry Code to"
        '
        'LabelControl23
        '
        Me.LabelControl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(19, 171)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(127, 19)
        Me.LabelControl23.TabIndex = 59
        Me.LabelControl23.Text = "Ending Group #"
        '
        'LabelControl22
        '
        Me.LabelControl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(19, 117)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(138, 19)
        Me.LabelControl22.TabIndex = 58
        Me.LabelControl22.Text = "Starting Group #"
        '
        'LabelControl21
        '
        Me.LabelControl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(19, 33)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(291, 19)
        Me.LabelControl21.TabIndex = 57
        Me.LabelControl21.Text = "Use this feature to split the entries "
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.BtnResetCodes)
        Me.XtraTabPage6.Controls.Add(Me.btnresetrpt)
        Me.XtraTabPage6.Controls.Add(Me.btnPackageQty)
        Me.XtraTabPage6.Controls.Add(Me.btnZeroPkgs)
        Me.XtraTabPage6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(1211, 611)
        Me.XtraTabPage6.Text = "Reset Package Count"
        '
        'BtnResetCodes
        '
        Me.BtnResetCodes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnResetCodes.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetCodes.Appearance.Options.UseFont = True
        Me.BtnResetCodes.Location = New System.Drawing.Point(405, 336)
        Me.BtnResetCodes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnResetCodes.Name = "BtnResetCodes"
        Me.BtnResetCodes.Size = New System.Drawing.Size(292, 43)
        Me.BtnResetCodes.TabIndex = 69
        Me.BtnResetCodes.Text = "Reset Entry Code to #1"
        '
        'btnresetrpt
        '
        Me.btnresetrpt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnresetrpt.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnresetrpt.Appearance.Options.UseFont = True
        Me.btnresetrpt.Location = New System.Drawing.Point(405, 276)
        Me.btnresetrpt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnresetrpt.Name = "btnresetrpt"
        Me.btnresetrpt.Size = New System.Drawing.Size(292, 43)
        Me.btnresetrpt.TabIndex = 68
        Me.btnresetrpt.Text = "Reset Reporting Unit based on Tariff"
        '
        'btnPackageQty
        '
        Me.btnPackageQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPackageQty.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPackageQty.Appearance.Options.UseFont = True
        Me.btnPackageQty.Location = New System.Drawing.Point(405, 215)
        Me.btnPackageQty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnPackageQty.Name = "btnPackageQty"
        Me.btnPackageQty.Size = New System.Drawing.Size(292, 43)
        Me.btnPackageQty.TabIndex = 67
        Me.btnPackageQty.Text = "Reset packages to equal Invoiced items"
        '
        'btnZeroPkgs
        '
        Me.btnZeroPkgs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZeroPkgs.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZeroPkgs.Appearance.Options.UseFont = True
        Me.btnZeroPkgs.Location = New System.Drawing.Point(405, 144)
        Me.btnZeroPkgs.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnZeroPkgs.Name = "btnZeroPkgs"
        Me.btnZeroPkgs.Size = New System.Drawing.Size(292, 43)
        Me.btnZeroPkgs.TabIndex = 66
        Me.btnZeroPkgs.Text = "Reset packages to 0"
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.btncountry)
        Me.XtraTabPage7.Controls.Add(Me.cbo_Cat_countries)
        Me.XtraTabPage7.Controls.Add(Me.LabelControl30)
        Me.XtraTabPage7.Controls.Add(Me.textendingnumber)
        Me.XtraTabPage7.Controls.Add(Me.textstartingnumber)
        Me.XtraTabPage7.Controls.Add(Me.LabelControl28)
        Me.XtraTabPage7.Controls.Add(Me.LabelControl29)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(1211, 611)
        Me.XtraTabPage7.Text = "Country Code"
        '
        'btncountry
        '
        Me.btncountry.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btncountry.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncountry.Appearance.Options.UseFont = True
        Me.btncountry.Location = New System.Drawing.Point(1032, 555)
        Me.btncountry.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncountry.Name = "btncountry"
        Me.btncountry.Size = New System.Drawing.Size(163, 33)
        Me.btncountry.TabIndex = 57
        Me.btncountry.Text = "Reset Country Code"
        '
        'cbo_Cat_countries
        '
        Me.cbo_Cat_countries.EnterMoveNextControl = True
        Me.cbo_Cat_countries.Location = New System.Drawing.Point(327, 126)
        Me.cbo_Cat_countries.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_Cat_countries.Name = "cbo_Cat_countries"
        Me.cbo_Cat_countries.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_Cat_countries.Properties.Appearance.Options.UseFont = True
        Me.cbo_Cat_countries.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_Cat_countries.Properties.NullText = ""
        Me.cbo_Cat_countries.Size = New System.Drawing.Size(358, 27)
        Me.cbo_Cat_countries.TabIndex = 56
        Me.cbo_Cat_countries.ToolTip = "Country where the goods coming from."
        '
        'LabelControl30
        '
        Me.LabelControl30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseForeColor = True
        Me.LabelControl30.Location = New System.Drawing.Point(191, 130)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(107, 19)
        Me.LabelControl30.TabIndex = 55
        Me.LabelControl30.Text = "Set Country To"
        '
        'textendingnumber
        '
        Me.textendingnumber.EditValue = "0"
        Me.textendingnumber.Location = New System.Drawing.Point(327, 81)
        Me.textendingnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textendingnumber.Name = "textendingnumber"
        Me.textendingnumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textendingnumber.Properties.Appearance.Options.UseFont = True
        Me.textendingnumber.Properties.Mask.EditMask = "n0"
        Me.textendingnumber.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textendingnumber.Size = New System.Drawing.Size(66, 26)
        Me.textendingnumber.TabIndex = 52
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule4.ErrorText = "This value is not valid"
        ConditionValidationRule4.Value1 = 0
        Me.DxValidateInvoices.SetValidationRule(Me.textendingnumber, ConditionValidationRule4)
        '
        'textstartingnumber
        '
        Me.textstartingnumber.EditValue = "0"
        Me.textstartingnumber.Location = New System.Drawing.Point(327, 34)
        Me.textstartingnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textstartingnumber.Name = "textstartingnumber"
        Me.textstartingnumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textstartingnumber.Properties.Appearance.Options.UseFont = True
        Me.textstartingnumber.Properties.Mask.EditMask = "n0"
        Me.textstartingnumber.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textstartingnumber.Size = New System.Drawing.Size(66, 26)
        Me.textstartingnumber.TabIndex = 51
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule5.ErrorText = "This value is not valid"
        ConditionValidationRule5.Value1 = 0
        Me.DxValidateInvoices.SetValidationRule(Me.textstartingnumber, ConditionValidationRule5)
        '
        'LabelControl28
        '
        Me.LabelControl28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseForeColor = True
        Me.LabelControl28.Location = New System.Drawing.Point(191, 84)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(100, 19)
        Me.LabelControl28.TabIndex = 54
        Me.LabelControl28.Text = "Ending Line #"
        '
        'LabelControl29
        '
        Me.LabelControl29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseForeColor = True
        Me.LabelControl29.Location = New System.Drawing.Point(19, 34)
        Me.LabelControl29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(272, 19)
        Me.LabelControl29.TabIndex = 53
        Me.LabelControl29.Text = "Range to Renumber      Starting Line#"
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.btnresetadmin)
        Me.XtraTabPage8.Controls.Add(Me.btnresetsocial)
        Me.XtraTabPage8.Controls.Add(Me.Lookupadminfee)
        Me.XtraTabPage8.Controls.Add(Me.LabelControl32)
        Me.XtraTabPage8.Controls.Add(Me.lookupsocialfee)
        Me.XtraTabPage8.Controls.Add(Me.LabelControl31)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(1211, 611)
        Me.XtraTabPage8.Text = "Adm. / Soc. Fee"
        Me.XtraTabPage8.Tooltip = "Reset all Admin / Social Fee"
        '
        'btnresetadmin
        '
        Me.btnresetadmin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnresetadmin.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnresetadmin.Appearance.Options.UseFont = True
        Me.btnresetadmin.Location = New System.Drawing.Point(512, 176)
        Me.btnresetadmin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnresetadmin.Name = "btnresetadmin"
        Me.btnresetadmin.Size = New System.Drawing.Size(101, 30)
        Me.btnresetadmin.TabIndex = 62
        Me.btnresetadmin.Text = "Reset"
        '
        'btnresetsocial
        '
        Me.btnresetsocial.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnresetsocial.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnresetsocial.Appearance.Options.UseFont = True
        Me.btnresetsocial.Location = New System.Drawing.Point(512, 78)
        Me.btnresetsocial.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnresetsocial.Name = "btnresetsocial"
        Me.btnresetsocial.Size = New System.Drawing.Size(101, 30)
        Me.btnresetsocial.TabIndex = 61
        Me.btnresetsocial.Text = "Reset"
        '
        'Lookupadminfee
        '
        Me.Lookupadminfee.EnterMoveNextControl = True
        Me.Lookupadminfee.Location = New System.Drawing.Point(33, 179)
        Me.Lookupadminfee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lookupadminfee.Name = "Lookupadminfee"
        Me.Lookupadminfee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lookupadminfee.Properties.Appearance.Options.UseFont = True
        Me.Lookupadminfee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Lookupadminfee.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fee_code", "Social Fee Code", 25), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Code Description", 200)})
        Me.Lookupadminfee.Properties.NullText = ""
        Me.Lookupadminfee.Size = New System.Drawing.Size(458, 27)
        Me.Lookupadminfee.TabIndex = 60
        Me.Lookupadminfee.ToolTip = "Country where the goods coming from."
        '
        'LabelControl32
        '
        Me.LabelControl32.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseForeColor = True
        Me.LabelControl32.Location = New System.Drawing.Point(33, 152)
        Me.LabelControl32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(146, 19)
        Me.LabelControl32.TabIndex = 59
        Me.LabelControl32.Text = "Set All Admin Fee to"
        '
        'lookupsocialfee
        '
        Me.lookupsocialfee.EnterMoveNextControl = True
        Me.lookupsocialfee.Location = New System.Drawing.Point(33, 81)
        Me.lookupsocialfee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupsocialfee.Name = "lookupsocialfee"
        Me.lookupsocialfee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupsocialfee.Properties.Appearance.Options.UseFont = True
        Me.lookupsocialfee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupsocialfee.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fee_code", "Social Fee Code", 25), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Code Description", 200)})
        Me.lookupsocialfee.Properties.NullText = ""
        Me.lookupsocialfee.Size = New System.Drawing.Size(458, 27)
        Me.lookupsocialfee.TabIndex = 58
        Me.lookupsocialfee.ToolTip = "Country where the goods coming from."
        '
        'LabelControl31
        '
        Me.LabelControl31.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseForeColor = True
        Me.LabelControl31.Location = New System.Drawing.Point(33, 54)
        Me.LabelControl31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(137, 19)
        Me.LabelControl31.TabIndex = 57
        Me.LabelControl31.Text = "Set all Social Fee to"
        '
        'View_cost_sheet_itemsTableAdapter
        '
        Me.View_cost_sheet_itemsTableAdapter.ClearBeforeFill = True
        '
        'frmWeightAdjuster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1246, 732)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmWeightAdjuster"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reset Entry Values"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcifvalue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textgrossweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textnetweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCIFValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.cboadminfee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbosocialfee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcpcdescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textregimedescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcpc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textregime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.regimescontrol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        CType(Me.checktariff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texttariff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateInvoice.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateInvoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textponumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textinvoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textpage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textending.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textstarting.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkupdatepage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage5.PerformLayout()
        CType(Me.textentrycode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textendinggroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textstartinggroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        Me.XtraTabPage7.ResumeLayout(False)
        Me.XtraTabPage7.PerformLayout()
        CType(Me.cbo_Cat_countries.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textendingnumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textstartingnumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage8.ResumeLayout(False)
        Me.XtraTabPage8.PerformLayout()
        CType(Me.Lookupadminfee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupsocialfee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidateInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
