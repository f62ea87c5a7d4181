Partial Class FormBills
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim CacheCondition1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim CacheCondition7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim CacheCondition6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim CacheCondition2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn208 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerTop = New DevExpress.XtraBars.Docking.AutoHideContainer
        Me.EntriesPanel = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnhide = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.mainsearchcontrolgrid = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn66 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn67 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn68 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn69 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn70 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn142 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn71 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn179 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryTracking = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
        Me.GridColumn209 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryInclude = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BillHistoryPanel = New DevExpress.XtraBars.Docking.DockPanel
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer
        Me.btnhidehistory = New DevExpress.XtraEditors.SimpleButton
        Me.dateending = New DevExpress.XtraEditors.DateEdit
        Me.datestarting = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.btndisplay = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryActivity = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnnew = New DevExpress.XtraEditors.SimpleButton
        Me.panelheader = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.texttelephone = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.textaddress = New DevExpress.XtraEditors.TextEdit
        Me.textheadercomments = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.textlinecount = New DevExpress.XtraEditors.TextEdit
        Me.textentrycount = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.textinvoicetotal = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.lookuppaymentterms = New DevExpress.XtraEditors.LookUpEdit
        Me.textcreatedby = New DevExpress.XtraEditors.TextEdit
        Me.textinvoicedate = New DevExpress.XtraEditors.TextEdit
        Me.textclient = New DevExpress.XtraEditors.TextEdit
        Me.textinvoice = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btnissue = New DevExpress.XtraEditors.SimpleButton
        Me.btnclose = New DevExpress.XtraEditors.SimpleButton
        Me.btnprint = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.textcomments = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.textcharges = New DevExpress.XtraEditors.TextEdit
        Me.textquantity = New DevExpress.XtraEditors.TextEdit
        Me.lookupitems = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.textmode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemtype = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryDelete = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemHyperLinkEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.btnvoid = New DevExpress.XtraEditors.SimpleButton
        Me.btncostitems = New DevExpress.XtraEditors.SimpleButton
        Me.View_purchase_ordersTableAdapter = New Entries.reports_datasetTableAdapters.view_purchase_ordersTableAdapter
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton
        Me.btncontinue = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerTop.SuspendLayout()
        Me.EntriesPanel.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.mainsearchcontrolgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryInclude, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BillHistoryPanel.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.dateending.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateending.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datestarting.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datestarting.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryActivity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelheader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelheader.SuspendLayout()
        CType(Me.texttelephone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textaddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textheadercomments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textlinecount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentrycount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinvoicetotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookuppaymentterms.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcreatedby.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinvoicedate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textclient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinvoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.textcomments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textquantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupitems.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textmode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemtype, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Currently Used by"
        Me.GridColumn10.FieldName = "used_by"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Width = 88
        '
        'GridColumn208
        '
        Me.GridColumn208.Caption = "Grouped"
        Me.GridColumn208.FieldName = "grouping_mode"
        Me.GridColumn208.Name = "GridColumn208"
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerTop})
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerTop
        '
        Me.hideContainerTop.Controls.Add(Me.EntriesPanel)
        Me.hideContainerTop.Controls.Add(Me.BillHistoryPanel)
        Me.hideContainerTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.hideContainerTop.Location = New System.Drawing.Point(0, 0)
        Me.hideContainerTop.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.hideContainerTop.Name = "hideContainerTop"
        Me.hideContainerTop.Size = New System.Drawing.Size(1310, 22)
        '
        'EntriesPanel
        '
        Me.EntriesPanel.Controls.Add(Me.DockPanel1_Container)
        Me.EntriesPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.EntriesPanel.ID = New System.Guid("d58e3bb9-ce35-414e-beb7-1f7a5fb08e78")
        Me.EntriesPanel.Location = New System.Drawing.Point(0, 0)
        Me.EntriesPanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.EntriesPanel.Name = "EntriesPanel"
        Me.EntriesPanel.Options.ShowAutoHideButton = False
        Me.EntriesPanel.Options.ShowCloseButton = False
        Me.EntriesPanel.Options.ShowMaximizeButton = False
        Me.EntriesPanel.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.EntriesPanel.SavedIndex = 0
        Me.EntriesPanel.Size = New System.Drawing.Size(1310, 610)
        Me.EntriesPanel.Text = "Display Unbilled Entries"
        Me.EntriesPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.Panel1)
        Me.DockPanel1_Container.Controls.Add(Me.mainsearchcontrolgrid)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 25)
        Me.DockPanel1_Container.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1304, 582)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel1.Controls.Add(Me.btnhide)
        Me.Panel1.Controls.Add(Me.LabelControl19)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1303, 43)
        Me.Panel1.TabIndex = 3
        '
        'btnhide
        '
        Me.btnhide.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnhide.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnhide.Appearance.Options.UseFont = True
        Me.btnhide.Location = New System.Drawing.Point(1162, 4)
        Me.btnhide.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnhide.Name = "btnhide"
        Me.btnhide.Size = New System.Drawing.Size(133, 32)
        Me.btnhide.TabIndex = 199
        Me.btnhide.Text = "Hide List"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(24, 12)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(928, 18)
        Me.LabelControl19.TabIndex = 0
        Me.LabelControl19.Text = "Select entries to be invoiced for ONE client only.   Then click  Select from Cost" & _
            " Sheet.  If none found, add line items  from Additional Charges. "
        '
        'mainsearchcontrolgrid
        '
        Me.mainsearchcontrolgrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mainsearchcontrolgrid.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.mainsearchcontrolgrid.Location = New System.Drawing.Point(0, 43)
        Me.mainsearchcontrolgrid.MainView = Me.GridView2
        Me.mainsearchcontrolgrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.mainsearchcontrolgrid.Name = "mainsearchcontrolgrid"
        Me.mainsearchcontrolgrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryTracking, Me.RepositoryInclude})
        Me.mainsearchcontrolgrid.Size = New System.Drawing.Size(1305, 533)
        Me.mainsearchcontrolgrid.TabIndex = 2
        Me.mainsearchcontrolgrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.GroupRow.BackColor = System.Drawing.Color.Ivory
        Me.GridView2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView2.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn66, Me.GridColumn67, Me.GridColumn68, Me.GridColumn69, Me.GridColumn70, Me.GridColumn142, Me.GridColumn71, Me.GridColumn179, Me.GridColumn208, Me.GridColumn209, Me.GridColumn11, Me.GridColumn48})
        Me.GridView2.CustomizationFormBounds = New System.Drawing.Rectangle(854, 430, 208, 170)
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.LightSalmon
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.GridColumn10
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.NotEqual
        StyleFormatCondition1.Value1 = "UNLOCKED"
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.LightYellow
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.GridColumn208
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "UNGROUPED"
        Me.GridView2.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2})
        Me.GridView2.GridControl = Me.mainsearchcontrolgrid
        Me.GridView2.GroupCount = 1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn3, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Decl.  #"
        Me.GridColumn1.FieldName = "entry_no"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 44
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Declaration Type"
        Me.GridColumn2.FieldName = "transaction_type"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 89
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Importer"
        Me.GridColumn3.FieldName = "importer"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 6
        Me.GridColumn3.Width = 153
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Supplier"
        Me.GridColumn4.FieldName = "supplier"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        Me.GridColumn4.Width = 141
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Tracking #"
        Me.GridColumn5.FieldName = "reference_number"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 103
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Enforce Invent. Control"
        Me.GridColumn6.FieldName = "inventory_mode"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Width = 171
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Transport Used"
        Me.GridColumn7.FieldName = "Transport"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 136
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Created by"
        Me.GridColumn8.FieldName = "created_by"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Width = 71
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "Items"
        Me.GridColumn9.FieldName = "items"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 4
        Me.GridColumn9.Width = 43
        '
        'GridColumn66
        '
        Me.GridColumn66.Caption = "Manifest Ref."
        Me.GridColumn66.FieldName = "Manifest_reference"
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.OptionsColumn.AllowEdit = False
        '
        'GridColumn67
        '
        Me.GridColumn67.Caption = "Tracking #"
        Me.GridColumn67.FieldName = "reference_number"
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.OptionsColumn.AllowEdit = False
        '
        'GridColumn68
        '
        Me.GridColumn68.Caption = "Created by"
        Me.GridColumn68.FieldName = "created_by"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.OptionsColumn.AllowEdit = False
        '
        'GridColumn69
        '
        Me.GridColumn69.Caption = "Date Created"
        Me.GridColumn69.FieldName = "date_created"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.OptionsColumn.AllowEdit = False
        '
        'GridColumn70
        '
        Me.GridColumn70.Caption = "Vessel"
        Me.GridColumn70.FieldName = "vessel_code"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.OptionsColumn.AllowEdit = False
        '
        'GridColumn142
        '
        Me.GridColumn142.Caption = "Regime"
        Me.GridColumn142.FieldName = "declaration_type"
        Me.GridColumn142.Name = "GridColumn142"
        Me.GridColumn142.OptionsColumn.AllowEdit = False
        Me.GridColumn142.Width = 60
        '
        'GridColumn71
        '
        Me.GridColumn71.Caption = "Status"
        Me.GridColumn71.FieldName = "entry_status"
        Me.GridColumn71.Name = "GridColumn71"
        Me.GridColumn71.OptionsColumn.AllowEdit = False
        '
        'GridColumn179
        '
        Me.GridColumn179.Caption = "Tracking"
        Me.GridColumn179.ColumnEdit = Me.RepositoryTracking
        Me.GridColumn179.FieldName = "tracking"
        Me.GridColumn179.Name = "GridColumn179"
        Me.GridColumn179.Width = 84
        '
        'RepositoryTracking
        '
        Me.RepositoryTracking.AutoHeight = False
        Me.RepositoryTracking.Name = "RepositoryTracking"
        '
        'GridColumn209
        '
        Me.GridColumn209.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.GridColumn209.AppearanceCell.Options.UseFont = True
        Me.GridColumn209.Caption = "Date"
        Me.GridColumn209.DisplayFormat.FormatString = "g"
        Me.GridColumn209.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn209.FieldName = "date_created"
        Me.GridColumn209.Name = "GridColumn209"
        Me.GridColumn209.OptionsColumn.AllowEdit = False
        Me.GridColumn209.Visible = True
        Me.GridColumn209.VisibleIndex = 1
        Me.GridColumn209.Width = 100
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Include"
        Me.GridColumn11.ColumnEdit = Me.RepositoryInclude
        Me.GridColumn11.FieldName = "selected"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 7
        '
        'RepositoryInclude
        '
        Me.RepositoryInclude.AutoHeight = False
        Me.RepositoryInclude.Name = "RepositoryInclude"
        Me.RepositoryInclude.ValueChecked = "Y"
        Me.RepositoryInclude.ValueUnchecked = "N"
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "GridColumn48"
        Me.GridColumn48.FieldName = "importer_code"
        Me.GridColumn48.Name = "GridColumn48"
        '
        'BillHistoryPanel
        '
        Me.BillHistoryPanel.Controls.Add(Me.ControlContainer1)
        Me.BillHistoryPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.BillHistoryPanel.ID = New System.Guid("19d4e185-a492-48ec-935e-8a09eca9fde3")
        Me.BillHistoryPanel.Location = New System.Drawing.Point(0, 0)
        Me.BillHistoryPanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BillHistoryPanel.Name = "BillHistoryPanel"
        Me.BillHistoryPanel.Options.ShowAutoHideButton = False
        Me.BillHistoryPanel.Options.ShowCloseButton = False
        Me.BillHistoryPanel.Options.ShowMaximizeButton = False
        Me.BillHistoryPanel.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.BillHistoryPanel.SavedIndex = 0
        Me.BillHistoryPanel.Size = New System.Drawing.Size(1310, 610)
        Me.BillHistoryPanel.Text = "Locate / Display Bills Issued"
        Me.BillHistoryPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.btnhidehistory)
        Me.ControlContainer1.Controls.Add(Me.dateending)
        Me.ControlContainer1.Controls.Add(Me.datestarting)
        Me.ControlContainer1.Controls.Add(Me.LabelControl16)
        Me.ControlContainer1.Controls.Add(Me.LabelControl15)
        Me.ControlContainer1.Controls.Add(Me.btndisplay)
        Me.ControlContainer1.Controls.Add(Me.PanelControl3)
        Me.ControlContainer1.Location = New System.Drawing.Point(3, 25)
        Me.ControlContainer1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(1304, 582)
        Me.ControlContainer1.TabIndex = 0
        '
        'btnhidehistory
        '
        Me.btnhidehistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnhidehistory.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnhidehistory.Appearance.Options.UseFont = True
        Me.btnhidehistory.Location = New System.Drawing.Point(1159, 25)
        Me.btnhidehistory.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnhidehistory.Name = "btnhidehistory"
        Me.btnhidehistory.Size = New System.Drawing.Size(133, 32)
        Me.btnhidehistory.TabIndex = 207
        Me.btnhidehistory.Text = "Hide List"
        '
        'dateending
        '
        Me.dateending.EditValue = Nothing
        Me.dateending.Location = New System.Drawing.Point(215, 30)
        Me.dateending.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dateending.Name = "dateending"
        Me.dateending.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateending.Properties.Appearance.Options.UseFont = True
        Me.dateending.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateending.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateending.Size = New System.Drawing.Size(180, 27)
        Me.dateending.TabIndex = 206
        '
        'datestarting
        '
        Me.datestarting.EditValue = Nothing
        Me.datestarting.Location = New System.Drawing.Point(10, 30)
        Me.datestarting.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.datestarting.Name = "datestarting"
        Me.datestarting.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datestarting.Properties.Appearance.Options.UseFont = True
        Me.datestarting.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datestarting.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.datestarting.Size = New System.Drawing.Size(180, 27)
        Me.datestarting.TabIndex = 205
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(215, 10)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(89, 18)
        Me.LabelControl16.TabIndex = 204
        Me.LabelControl16.Text = "Ending Date"
        Me.LabelControl16.Visible = False
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(10, 10)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(100, 18)
        Me.LabelControl15.TabIndex = 203
        Me.LabelControl15.Text = "Starting Date"
        Me.LabelControl15.Visible = False
        '
        'btndisplay
        '
        Me.btndisplay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btndisplay.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndisplay.Appearance.Options.UseFont = True
        Me.btndisplay.Location = New System.Drawing.Point(428, 27)
        Me.btndisplay.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btndisplay.Name = "btndisplay"
        Me.btndisplay.Size = New System.Drawing.Size(134, 30)
        Me.btndisplay.TabIndex = 194
        Me.btndisplay.Text = "Display List"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GridControl3)
        Me.PanelControl3.Location = New System.Drawing.Point(9, 63)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1285, 504)
        Me.PanelControl3.TabIndex = 0
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl3.Location = New System.Drawing.Point(2, 2)
        Me.GridControl3.MainView = Me.GridView4
        Me.GridControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryActivity})
        Me.GridControl3.Size = New System.Drawing.Size(1281, 500)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView4.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.2!)
        Me.GridView4.Appearance.Row.Options.UseFont = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn49})
        Me.GridView4.GridControl = Me.GridControl3
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Bill / Invoice"
        Me.GridColumn40.FieldName = "bill_no"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.OptionsColumn.AllowEdit = False
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 0
        Me.GridColumn40.Width = 152
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Date Issued"
        Me.GridColumn41.FieldName = "date_created"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.AllowEdit = False
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 1
        Me.GridColumn41.Width = 158
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "Issued by"
        Me.GridColumn42.FieldName = "created_by"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 2
        Me.GridColumn42.Width = 202
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "Payment Term"
        Me.GridColumn43.FieldName = "payment_terms"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.OptionsColumn.AllowEdit = False
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 3
        Me.GridColumn43.Width = 243
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "Client / Customer"
        Me.GridColumn44.FieldName = "issued_to"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.OptionsColumn.AllowEdit = False
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 4
        Me.GridColumn44.Width = 365
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "Invoice Total"
        Me.GridColumn45.FieldName = "invoice_total"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.OptionsColumn.AllowEdit = False
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 5
        Me.GridColumn45.Width = 140
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "# of Lines"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.OptionsColumn.AllowEdit = False
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 6
        Me.GridColumn46.Width = 97
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Activity"
        Me.GridColumn47.ColumnEdit = Me.RepositoryActivity
        Me.GridColumn47.FieldName = "activity"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 7
        Me.GridColumn47.Width = 178
        '
        'RepositoryActivity
        '
        Me.RepositoryActivity.AutoHeight = False
        Me.RepositoryActivity.Name = "RepositoryActivity"
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Status"
        Me.GridColumn49.FieldName = "current_status"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.OptionsColumn.AllowEdit = False
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 8
        Me.GridColumn49.Width = 193
        '
        'btnnew
        '
        Me.btnnew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnnew.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.Appearance.Options.UseFont = True
        Me.btnnew.Location = New System.Drawing.Point(104, 645)
        Me.btnnew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(120, 37)
        Me.btnnew.TabIndex = 190
        Me.btnnew.Text = "Select Entries"
        Me.btnnew.ToolTip = "Start the process to create an invoice"
        '
        'panelheader
        '
        Me.panelheader.Controls.Add(Me.LabelControl18)
        Me.panelheader.Controls.Add(Me.texttelephone)
        Me.panelheader.Controls.Add(Me.LabelControl17)
        Me.panelheader.Controls.Add(Me.textaddress)
        Me.panelheader.Controls.Add(Me.textheadercomments)
        Me.panelheader.Controls.Add(Me.LabelControl9)
        Me.panelheader.Controls.Add(Me.LabelControl8)
        Me.panelheader.Controls.Add(Me.textlinecount)
        Me.panelheader.Controls.Add(Me.textentrycount)
        Me.panelheader.Controls.Add(Me.LabelControl7)
        Me.panelheader.Controls.Add(Me.textinvoicetotal)
        Me.panelheader.Controls.Add(Me.LabelControl6)
        Me.panelheader.Controls.Add(Me.lookuppaymentterms)
        Me.panelheader.Controls.Add(Me.textcreatedby)
        Me.panelheader.Controls.Add(Me.textinvoicedate)
        Me.panelheader.Controls.Add(Me.textclient)
        Me.panelheader.Controls.Add(Me.textinvoice)
        Me.panelheader.Controls.Add(Me.LabelControl5)
        Me.panelheader.Controls.Add(Me.LabelControl4)
        Me.panelheader.Controls.Add(Me.LabelControl3)
        Me.panelheader.Controls.Add(Me.LabelControl2)
        Me.panelheader.Controls.Add(Me.LabelControl1)
        Me.panelheader.Location = New System.Drawing.Point(13, 28)
        Me.panelheader.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.panelheader.Name = "panelheader"
        Me.panelheader.Size = New System.Drawing.Size(1277, 142)
        Me.panelheader.TabIndex = 192
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(923, 75)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(135, 18)
        Me.LabelControl18.TabIndex = 21
        Me.LabelControl18.Text = "Telephone / email"
        '
        'texttelephone
        '
        Me.texttelephone.Location = New System.Drawing.Point(923, 98)
        Me.texttelephone.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.texttelephone.Name = "texttelephone"
        Me.texttelephone.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttelephone.Properties.Appearance.Options.UseFont = True
        Me.texttelephone.Properties.MaxLength = 75
        Me.texttelephone.Size = New System.Drawing.Size(338, 27)
        Me.texttelephone.TabIndex = 4
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(428, 75)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(280, 18)
        Me.LabelControl17.TabIndex = 19
        Me.LabelControl17.Text = "Physical Address (Street, City, Town)"
        '
        'textaddress
        '
        Me.textaddress.Location = New System.Drawing.Point(428, 98)
        Me.textaddress.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textaddress.Name = "textaddress"
        Me.textaddress.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textaddress.Properties.Appearance.Options.UseFont = True
        Me.textaddress.Properties.MaxLength = 120
        Me.textaddress.Size = New System.Drawing.Size(489, 27)
        Me.textaddress.TabIndex = 3
        Me.textaddress.TabStop = False
        '
        'textheadercomments
        '
        Me.textheadercomments.Location = New System.Drawing.Point(923, 34)
        Me.textheadercomments.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textheadercomments.Name = "textheadercomments"
        Me.textheadercomments.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textheadercomments.Properties.Appearance.Options.UseFont = True
        Me.textheadercomments.Properties.MaxLength = 45
        Me.textheadercomments.Properties.ReadOnly = True
        Me.textheadercomments.Size = New System.Drawing.Size(338, 27)
        Me.textheadercomments.TabIndex = 1
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(923, 12)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(121, 18)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "Entry Reference"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(611, 12)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(66, 18)
        Me.LabelControl8.TabIndex = 16
        Me.LabelControl8.Text = "Line Cnt."
        '
        'textlinecount
        '
        Me.textlinecount.Location = New System.Drawing.Point(605, 34)
        Me.textlinecount.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textlinecount.Name = "textlinecount"
        Me.textlinecount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textlinecount.Properties.Appearance.Options.UseFont = True
        Me.textlinecount.Properties.ReadOnly = True
        Me.textlinecount.Size = New System.Drawing.Size(71, 27)
        Me.textlinecount.TabIndex = 15
        Me.textlinecount.TabStop = False
        '
        'textentrycount
        '
        Me.textentrycount.Location = New System.Drawing.Point(548, 34)
        Me.textentrycount.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textentrycount.Name = "textentrycount"
        Me.textentrycount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentrycount.Properties.Appearance.Options.UseFont = True
        Me.textentrycount.Properties.ReadOnly = True
        Me.textentrycount.Size = New System.Drawing.Size(52, 27)
        Me.textentrycount.TabIndex = 14
        Me.textentrycount.TabStop = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(548, 12)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(53, 18)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "Entries"
        '
        'textinvoicetotal
        '
        Me.textinvoicetotal.Location = New System.Drawing.Point(428, 34)
        Me.textinvoicetotal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textinvoicetotal.Name = "textinvoicetotal"
        Me.textinvoicetotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textinvoicetotal.Properties.Appearance.Options.UseFont = True
        Me.textinvoicetotal.Properties.ReadOnly = True
        Me.textinvoicetotal.Size = New System.Drawing.Size(115, 27)
        Me.textinvoicetotal.TabIndex = 12
        Me.textinvoicetotal.TabStop = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(437, 12)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "Inv. Total"
        '
        'lookuppaymentterms
        '
        Me.lookuppaymentterms.Location = New System.Drawing.Point(682, 34)
        Me.lookuppaymentterms.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lookuppaymentterms.Name = "lookuppaymentterms"
        Me.lookuppaymentterms.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookuppaymentterms.Properties.Appearance.Options.UseFont = True
        Me.lookuppaymentterms.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookuppaymentterms.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("code", "Code", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Payment Term", 200)})
        Me.lookuppaymentterms.Properties.NullText = ""
        Me.lookuppaymentterms.Size = New System.Drawing.Size(234, 27)
        Me.lookuppaymentterms.TabIndex = 0
        '
        'textcreatedby
        '
        Me.textcreatedby.Location = New System.Drawing.Point(244, 34)
        Me.textcreatedby.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textcreatedby.Name = "textcreatedby"
        Me.textcreatedby.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcreatedby.Properties.Appearance.Options.UseFont = True
        Me.textcreatedby.Properties.ReadOnly = True
        Me.textcreatedby.Size = New System.Drawing.Size(168, 27)
        Me.textcreatedby.TabIndex = 9
        Me.textcreatedby.TabStop = False
        '
        'textinvoicedate
        '
        Me.textinvoicedate.Location = New System.Drawing.Point(101, 34)
        Me.textinvoicedate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textinvoicedate.Name = "textinvoicedate"
        Me.textinvoicedate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textinvoicedate.Properties.Appearance.Options.UseFont = True
        Me.textinvoicedate.Properties.ReadOnly = True
        Me.textinvoicedate.Size = New System.Drawing.Size(136, 27)
        Me.textinvoicedate.TabIndex = 8
        Me.textinvoicedate.TabStop = False
        '
        'textclient
        '
        Me.textclient.Location = New System.Drawing.Point(15, 98)
        Me.textclient.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textclient.Name = "textclient"
        Me.textclient.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textclient.Properties.Appearance.Options.UseFont = True
        Me.textclient.Properties.MaxLength = 75
        Me.textclient.Size = New System.Drawing.Size(397, 27)
        Me.textclient.TabIndex = 2
        Me.textclient.TabStop = False
        '
        'textinvoice
        '
        Me.textinvoice.Location = New System.Drawing.Point(15, 34)
        Me.textinvoice.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textinvoice.Name = "textinvoice"
        Me.textinvoice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textinvoice.Properties.Appearance.Options.UseFont = True
        Me.textinvoice.Properties.ReadOnly = True
        Me.textinvoice.Size = New System.Drawing.Size(80, 27)
        Me.textinvoice.TabIndex = 6
        Me.textinvoice.TabStop = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(244, 12)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(81, 18)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Created by"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(682, 12)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(115, 18)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Payment Terms"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(101, 12)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(98, 18)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Date Created"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(15, 75)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(241, 18)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Issue invoice to (name of client)"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 12)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Invoice #"
        '
        'btnissue
        '
        Me.btnissue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnissue.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnissue.Appearance.Options.UseFont = True
        Me.btnissue.Enabled = False
        Me.btnissue.Location = New System.Drawing.Point(422, 644)
        Me.btnissue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnissue.Name = "btnissue"
        Me.btnissue.Size = New System.Drawing.Size(134, 37)
        Me.btnissue.TabIndex = 197
        Me.btnissue.Text = "Issue Invoice"
        '
        'btnclose
        '
        Me.btnclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnclose.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.Appearance.Options.UseFont = True
        Me.btnclose.Location = New System.Drawing.Point(1141, 644)
        Me.btnclose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(133, 37)
        Me.btnclose.TabIndex = 198
        Me.btnclose.Text = "Close / Exit"
        '
        'btnprint
        '
        Me.btnprint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnprint.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprint.Appearance.Options.UseFont = True
        Me.btnprint.Enabled = False
        Me.btnprint.Location = New System.Drawing.Point(563, 644)
        Me.btnprint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnprint.Name = "btnprint"
        Me.btnprint.Size = New System.Drawing.Size(134, 37)
        Me.btnprint.TabIndex = 199
        Me.btnprint.Text = "Print Invoice"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.textcomments)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.textcharges)
        Me.PanelControl1.Controls.Add(Me.textquantity)
        Me.PanelControl1.Controls.Add(Me.lookupitems)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Enabled = False
        Me.PanelControl1.Location = New System.Drawing.Point(7, 23)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1093, 71)
        Me.PanelControl1.TabIndex = 201
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(664, 5)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(238, 18)
        Me.LabelControl13.TabIndex = 28
        Me.LabelControl13.Text = "Additional description of charge"
        '
        'textcomments
        '
        Me.textcomments.Location = New System.Drawing.Point(650, 27)
        Me.textcomments.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textcomments.Name = "textcomments"
        Me.textcomments.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcomments.Properties.Appearance.Options.UseFont = True
        Me.textcomments.Size = New System.Drawing.Size(429, 27)
        Me.textcomments.TabIndex = 26
        CacheCondition1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CacheCondition1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textcomments, CacheCondition1)
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(559, 5)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(70, 18)
        Me.LabelControl12.TabIndex = 27
        Me.LabelControl12.Text = "$ Amount"
        '
        'textcharges
        '
        Me.textcharges.Location = New System.Drawing.Point(548, 27)
        Me.textcharges.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textcharges.Name = "textcharges"
        Me.textcharges.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcharges.Properties.Appearance.Options.UseFont = True
        Me.textcharges.Size = New System.Drawing.Size(99, 27)
        Me.textcharges.TabIndex = 25
        CacheCondition7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CacheCondition7.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textcharges, CacheCondition7)
        '
        'textquantity
        '
        Me.textquantity.Location = New System.Drawing.Point(14, 27)
        Me.textquantity.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textquantity.Name = "textquantity"
        Me.textquantity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textquantity.Properties.Appearance.Options.UseFont = True
        Me.textquantity.Size = New System.Drawing.Size(99, 27)
        Me.textquantity.TabIndex = 21
        CacheCondition6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CacheCondition6.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textquantity, CacheCondition6)
        '
        'lookupitems
        '
        Me.lookupitems.Location = New System.Drawing.Point(120, 27)
        Me.lookupitems.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lookupitems.Name = "lookupitems"
        Me.lookupitems.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupitems.Properties.Appearance.Options.UseFont = True
        Me.lookupitems.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupitems.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Item Description / Charge Type", 200), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name4", "code", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fee_amount", "amount", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.lookupitems.Properties.NullText = ""
        Me.lookupitems.Size = New System.Drawing.Size(419, 27)
        Me.lookupitems.TabIndex = 22
        Me.lookupitems.ToolTip = "Add line item charges not on the Cost Sheet"
        CacheCondition2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        CacheCondition2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.lookupitems, CacheCondition2)
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(127, 6)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(155, 18)
        Me.LabelControl11.TabIndex = 24
        Me.LabelControl11.Text = "Select item from List"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(27, 6)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(65, 18)
        Me.LabelControl10.TabIndex = 23
        Me.LabelControl10.Text = "Quantity"
        '
        'textmode
        '
        Me.textmode.Location = New System.Drawing.Point(905, 651)
        Me.textmode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textmode.Name = "textmode"
        Me.textmode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textmode.Properties.Appearance.Options.UseFont = True
        Me.textmode.Properties.ReadOnly = True
        Me.textmode.Size = New System.Drawing.Size(120, 25)
        Me.textmode.TabIndex = 203
        Me.textmode.Visible = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(905, 633)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(101, 18)
        Me.LabelControl14.TabIndex = 202
        Me.LabelControl14.Text = "Current Mode"
        Me.LabelControl14.Visible = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GridControl2)
        Me.PanelControl2.Location = New System.Drawing.Point(13, 175)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1277, 362)
        Me.PanelControl2.TabIndex = 204
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl2.Location = New System.Drawing.Point(2, 2)
        Me.GridControl2.MainView = Me.GridView3
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemtype, Me.RepositoryDelete})
        Me.GridControl2.Size = New System.Drawing.Size(1273, 358)
        Me.GridControl2.TabIndex = 1
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridView3.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView3.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.2!)
        Me.GridView3.Appearance.Row.Options.UseFont = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn39, Me.GridColumn37, Me.GridColumn38})
        Me.GridView3.GridControl = Me.GridControl2
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView3.OptionsView.ShowFooter = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Line #"
        Me.GridColumn33.FieldName = "line_number"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 0
        Me.GridColumn33.Width = 97
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Quantity"
        Me.GridColumn34.FieldName = "quantity"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 1
        Me.GridColumn34.Width = 110
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Item Description"
        Me.GridColumn35.ColumnEdit = Me.RepositoryItemtype
        Me.GridColumn35.FieldName = "item_code"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 2
        Me.GridColumn35.Width = 475
        '
        'RepositoryItemtype
        '
        Me.RepositoryItemtype.AutoHeight = False
        Me.RepositoryItemtype.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemtype.Name = "RepositoryItemtype"
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Charges"
        Me.GridColumn36.FieldName = "amount"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowEdit = False
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 4
        Me.GridColumn36.Width = 156
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Extended"
        Me.GridColumn39.FieldName = "extended"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.OptionsColumn.AllowEdit = False
        Me.GridColumn39.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 5
        Me.GridColumn39.Width = 171
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Additional Comments"
        Me.GridColumn37.FieldName = "comments"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.AllowEdit = False
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 3
        Me.GridColumn37.Width = 540
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Activity"
        Me.GridColumn38.ColumnEdit = Me.RepositoryDelete
        Me.GridColumn38.FieldName = "activity"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 6
        Me.GridColumn38.Width = 179
        '
        'RepositoryDelete
        '
        Me.RepositoryDelete.AutoHeight = False
        Me.RepositoryDelete.Name = "RepositoryDelete"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(1052, 639)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(52, 37)
        Me.GroupControl1.TabIndex = 206
        Me.GroupControl1.Text = "Entries included in this Invoice / Bill"
        Me.GroupControl1.Visible = False
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(2, 22)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemHyperLinkEdit1, Me.RepositoryItemCheckEdit1, Me.RepositoryItemHyperLinkEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(48, 13)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(854, 430, 208, 170)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Decl.  #"
        Me.GridColumn12.FieldName = "entry_no"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 0
        Me.GridColumn12.Width = 44
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Declaration Type"
        Me.GridColumn13.FieldName = "transaction_type"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 2
        Me.GridColumn13.Width = 89
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Importer"
        Me.GridColumn14.FieldName = "importer"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 6
        Me.GridColumn14.Width = 153
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Supplier"
        Me.GridColumn15.FieldName = "supplier"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 5
        Me.GridColumn15.Width = 141
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Tracking #"
        Me.GridColumn16.FieldName = "reference_number"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 3
        Me.GridColumn16.Width = 103
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Enforce Invent. Control"
        Me.GridColumn17.FieldName = "inventory_mode"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Width = 171
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Transport Used"
        Me.GridColumn18.FieldName = "Transport"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 7
        Me.GridColumn18.Width = 136
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Created by"
        Me.GridColumn19.FieldName = "created_by"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Width = 71
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.Caption = "Items"
        Me.GridColumn20.FieldName = "items"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 4
        Me.GridColumn20.Width = 43
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Currently Used by"
        Me.GridColumn21.FieldName = "used_by"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Width = 88
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Manifest Ref."
        Me.GridColumn22.FieldName = "Manifest_reference"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Tracking #"
        Me.GridColumn23.FieldName = "reference_number"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Created by"
        Me.GridColumn24.FieldName = "created_by"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Date Created"
        Me.GridColumn25.FieldName = "date_created"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Vessel"
        Me.GridColumn26.FieldName = "vessel_code"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Regime"
        Me.GridColumn27.FieldName = "declaration_type"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.Width = 60
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Status"
        Me.GridColumn28.FieldName = "entry_status"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Tracking"
        Me.GridColumn29.ColumnEdit = Me.RepositoryItemHyperLinkEdit1
        Me.GridColumn29.FieldName = "tracking"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Width = 84
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Grouped"
        Me.GridColumn30.FieldName = "grouping_mode"
        Me.GridColumn30.Name = "GridColumn30"
        '
        'GridColumn31
        '
        Me.GridColumn31.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.GridColumn31.AppearanceCell.Options.UseFont = True
        Me.GridColumn31.Caption = "Date"
        Me.GridColumn31.DisplayFormat.FormatString = "g"
        Me.GridColumn31.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn31.FieldName = "date_created"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 1
        Me.GridColumn31.Width = 100
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Remove"
        Me.GridColumn32.ColumnEdit = Me.RepositoryItemHyperLinkEdit2
        Me.GridColumn32.FieldName = "activity"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 8
        '
        'RepositoryItemHyperLinkEdit2
        '
        Me.RepositoryItemHyperLinkEdit2.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit2.Name = "RepositoryItemHyperLinkEdit2"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'btnvoid
        '
        Me.btnvoid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnvoid.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnvoid.Appearance.Options.UseFont = True
        Me.btnvoid.Enabled = False
        Me.btnvoid.Location = New System.Drawing.Point(706, 644)
        Me.btnvoid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnvoid.Name = "btnvoid"
        Me.btnvoid.Size = New System.Drawing.Size(134, 37)
        Me.btnvoid.TabIndex = 208
        Me.btnvoid.Text = "Void Invoice"
        '
        'btncostitems
        '
        Me.btncostitems.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btncostitems.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncostitems.Appearance.Options.UseFont = True
        Me.btncostitems.Enabled = False
        Me.btncostitems.Location = New System.Drawing.Point(231, 645)
        Me.btncostitems.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncostitems.Name = "btncostitems"
        Me.btncostitems.Size = New System.Drawing.Size(185, 37)
        Me.btncostitems.TabIndex = 210
        Me.btncostitems.Text = "Select from Cost Sheet"
        Me.btncostitems.ToolTip = "Add out of pocket expenses that were entered on the cost sheet"
        '
        'View_purchase_ordersTableAdapter
        '
        Me.View_purchase_ordersTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.GroupBox1.Controls.Add(Me.btnsave)
        Me.GroupBox1.Controls.Add(Me.btncontinue)
        Me.GroupBox1.Controls.Add(Me.PanelControl1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.GroupBox1.Location = New System.Drawing.Point(13, 539)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(1277, 98)
        Me.GroupBox1.TabIndex = 212
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Add Charges"
        '
        'btnsave
        '
        Me.btnsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.Appearance.Options.UseFont = True
        Me.btnsave.Enabled = False
        Me.btnsave.Location = New System.Drawing.Point(1128, 56)
        Me.btnsave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(133, 31)
        Me.btnsave.TabIndex = 202
        Me.btnsave.Text = "Save"
        '
        'btncontinue
        '
        Me.btncontinue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btncontinue.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncontinue.Appearance.Options.UseFont = True
        Me.btncontinue.Enabled = False
        Me.btncontinue.Location = New System.Drawing.Point(1127, 23)
        Me.btncontinue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncontinue.Name = "btncontinue"
        Me.btncontinue.Size = New System.Drawing.Size(134, 31)
        Me.btncontinue.TabIndex = 203
        Me.btncontinue.Text = "New Charge"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(24, 651)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(76, 23)
        Me.LabelControl20.TabIndex = 215
        Me.LabelControl20.Text = "Begin >"
        '
        'FormBills
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1310, 689)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btncostitems)
        Me.Controls.Add(Me.btnvoid)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.textmode)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.panelheader)
        Me.Controls.Add(Me.btnprint)
        Me.Controls.Add(Me.hideContainerTop)
        Me.Controls.Add(Me.btnissue)
        Me.Controls.Add(Me.btnnew)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "FormBills"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "BILLING"
        Me.Text = "Issue Client Invoices"
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerTop.ResumeLayout(False)
        Me.EntriesPanel.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.mainsearchcontrolgrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryTracking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryInclude, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BillHistoryPanel.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        Me.ControlContainer1.PerformLayout()
        CType(Me.dateending.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateending.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datestarting.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datestarting.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryActivity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelheader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelheader.ResumeLayout(False)
        Me.panelheader.PerformLayout()
        CType(Me.texttelephone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textaddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textheadercomments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textlinecount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textentrycount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textinvoicetotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookuppaymentterms.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcreatedby.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textinvoicedate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textclient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textinvoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.textcomments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcharges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textquantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupitems.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textmode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemtype, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
