Partial Class frmTariff
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim ConditionValidationRule20 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule21 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule22 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule23 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule24 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule25 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule26 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerTop = New DevExpress.XtraBars.Docking.AutoHideContainer
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit
        Me.btnlocate = New DevExpress.XtraEditors.SimpleButton
        Me.textdescription = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.texttariff = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.btnclear = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.btnrrd = New DevExpress.XtraEditors.SimpleButton
        Me.btnclone = New DevExpress.XtraEditors.SimpleButton
        Me.btnupdater = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.gridchapters = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemrrd = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemExcise = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositorySocialFee = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryAdminFee = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton
        Me.btnattach = New DevExpress.XtraEditors.SimpleButton
        Me.textsearchchapter = New DevExpress.XtraEditors.TextEdit
        Me.btnlocaterecord = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.texthsdescription = New DevExpress.XtraEditors.MemoEdit
        Me.checkvin = New DevExpress.XtraEditors.CheckEdit
        Me.cbo_reporting3 = New DevExpress.XtraEditors.LookUpEdit
        Me.cbo_reporting2 = New DevExpress.XtraEditors.LookUpEdit
        Me.cbo_reporting1 = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.BTNNewItem = New DevExpress.XtraEditors.SimpleButton
        Me.btnsavetariff = New DevExpress.XtraEditors.SimpleButton
        Me.Texthsitem = New DevExpress.XtraEditors.TextEdit
        Me.texthsnumber = New DevExpress.XtraEditors.TextEdit
        Me.checkdiscontinued = New DevExpress.XtraEditors.CheckEdit
        Me.checkpermit = New DevExpress.XtraEditors.CheckEdit
        Me.checkprice = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.TextIDMode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.Lookuprrdrate = New DevExpress.XtraEditors.LookUpEdit
        Me.lookupexcisetax = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.cboadminfee = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.cbosocialfee = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.textratestariff = New DevExpress.XtraEditors.TextEdit
        Me.textunits = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.labelmode = New DevExpress.XtraEditors.LabelControl
        Me.btnsaverate = New DevExpress.XtraEditors.SimpleButton
        Me.btnnewrate = New DevExpress.XtraEditors.SimpleButton
        Me.checkstatus = New DevExpress.XtraEditors.CheckEdit
        Me.textfeetype = New DevExpress.XtraEditors.TextEdit
        Me.textrrdmode = New DevExpress.XtraEditors.TextEdit
        Me.textgstrate = New DevExpress.XtraEditors.TextEdit
        Me.textrrdrate = New DevExpress.XtraEditors.TextEdit
        Me.textetrate = New DevExpress.XtraEditors.TextEdit
        Me.textidrate = New DevExpress.XtraEditors.TextEdit
        Me.cbo_cat_agreements = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.cboIDCalcMode = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerTop.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttariff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel2.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gridchapters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemrrd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemExcise, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositorySocialFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryAdminFee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsearchchapter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthsdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkvin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_reporting3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_reporting2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_reporting1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texthsitem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthsnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkdiscontinued.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkpermit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkprice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.TextIDMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lookuprrdrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupexcisetax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboadminfee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbosocialfee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textratestariff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textunits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkstatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textfeetype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrrdmode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgstrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrrdrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textetrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textidrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_agreements.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.cboIDCalcMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn22
        '
        Me.GridColumn22.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.Caption = "Mode"
        Me.GridColumn22.FieldName = "mode"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 7
        Me.GridColumn22.Width = 48
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "GST"
        Me.GridColumn27.FieldName = "mfn_gst"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 12
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Discontinued"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemCheckEdit3
        Me.GridColumn7.FieldName = "discontinued"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 73
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemCheckEdit3.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit3.ValueUnchecked = "N"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "GST Rate"
        Me.GridColumn13.DisplayFormat.FormatString = "n2"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.GridColumn13.FieldName = "gst_rate"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 6
        Me.GridColumn13.Width = 100
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Price Controlled Items"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Items Paying RRD"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Items requiring Supplies Control License"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "RRD Exceptions Listing"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Tariff Chapter"
        Me.BarButtonItem5.Id = 4
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5})
        Me.BarManager1.MaxItemId = 5
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerTop})
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerTop
        '
        Me.hideContainerTop.Controls.Add(Me.DockPanel1)
        Me.hideContainerTop.Controls.Add(Me.DockPanel2)
        Me.hideContainerTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.hideContainerTop.Location = New System.Drawing.Point(0, 0)
        Me.hideContainerTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.hideContainerTop.Name = "hideContainerTop"
        Me.hideContainerTop.Size = New System.Drawing.Size(1361, 22)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.DockPanel1.ID = New System.Guid("761994fd-0157-4b5a-b80d-3525facf9427")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.Options.ShowMaximizeButton = False
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(1361, 804)
        Me.DockPanel1.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Top
        Me.DockPanel1.Text = "Tariff Look-Up"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.TextEdit12)
        Me.DockPanel1_Container.Controls.Add(Me.btnlocate)
        Me.DockPanel1_Container.Controls.Add(Me.textdescription)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl10)
        Me.DockPanel1_Container.Controls.Add(Me.texttariff)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl9)
        Me.DockPanel1_Container.Controls.Add(Me.btnclear)
        Me.DockPanel1_Container.Controls.Add(Me.PanelControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 25)
        Me.DockPanel1_Container.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1355, 776)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'TextEdit12
        '
        Me.TextEdit12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit12.EditValue = "GST EXEMPT"
        Me.TextEdit12.Location = New System.Drawing.Point(1150, 15)
        Me.TextEdit12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.TextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseFont = True
        Me.TextEdit12.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit12.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Size = New System.Drawing.Size(199, 23)
        Me.TextEdit12.TabIndex = 359
        '
        'btnlocate
        '
        Me.btnlocate.Location = New System.Drawing.Point(668, 5)
        Me.btnlocate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnlocate.Name = "btnlocate"
        Me.btnlocate.Size = New System.Drawing.Size(117, 37)
        Me.btnlocate.TabIndex = 59
        Me.btnlocate.Text = "Search"
        '
        'textdescription
        '
        Me.textdescription.Location = New System.Drawing.Point(339, 15)
        Me.textdescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdescription.Name = "textdescription"
        Me.textdescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdescription.Properties.Appearance.Options.UseFont = True
        Me.textdescription.Size = New System.Drawing.Size(293, 25)
        Me.textdescription.TabIndex = 58
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(261, 21)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl10.TabIndex = 57
        Me.LabelControl10.Text = "Description"
        '
        'texttariff
        '
        Me.texttariff.Location = New System.Drawing.Point(66, 16)
        Me.texttariff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttariff.Name = "texttariff"
        Me.texttariff.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttariff.Properties.Appearance.Options.UseFont = True
        Me.texttariff.Properties.MaxLength = 20
        Me.texttariff.Size = New System.Drawing.Size(173, 25)
        Me.texttariff.TabIndex = 56
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(16, 20)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl9.TabIndex = 55
        Me.LabelControl9.Text = "Tariff #"
        '
        'btnclear
        '
        Me.btnclear.Location = New System.Drawing.Point(805, 5)
        Me.btnclear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(124, 37)
        Me.btnclear.TabIndex = 7
        Me.btnclear.Text = "Hide Panel"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(13, 68)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1325, 561)
        Me.PanelControl2.TabIndex = 6
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView3
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2, Me.RepositoryItemCheckEdit3, Me.RepositoryItemMemoEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(1321, 557)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridView3.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridView3.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView3.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView3.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView3.Appearance.Row.Options.UseFont = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn17, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27})
        StyleFormatCondition1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        StyleFormatCondition1.Appearance.Options.UseFont = True
        StyleFormatCondition1.Column = Me.GridColumn22
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "$"
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.Honeydew
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.GridColumn27
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = 0
        StyleFormatCondition3.Appearance.BackColor = System.Drawing.Color.LightSalmon
        StyleFormatCondition3.Appearance.Options.UseBackColor = True
        StyleFormatCondition3.ApplyToRow = True
        StyleFormatCondition3.Column = Me.GridColumn7
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition3.Value1 = "Y"
        Me.GridView3.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2, StyleFormatCondition3})
        Me.GridView3.GridControl = Me.GridControl1
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView3.OptionsView.RowAutoHeight = True
        Me.GridView3.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Tariff No."
        Me.GridColumn1.FieldName = "tariff_no"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 99
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Item"
        Me.GridColumn2.FieldName = "item"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 193
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Description"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn3.FieldName = "description"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 174
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Report Unit"
        Me.GridColumn4.FieldName = "rpt_unit"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 67
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Price Controlled"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn5.FieldName = "price_controlled"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 70
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "License"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn6.FieldName = "license_required"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 59
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Vin Required"
        Me.GridColumn17.FieldName = "vin_required"
        Me.GridColumn17.Name = "GridColumn17"
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.Caption = "MFN "
        Me.GridColumn23.FieldName = "mfn_rate"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 8
        Me.GridColumn23.Width = 43
        '
        'GridColumn24
        '
        Me.GridColumn24.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.Caption = "CAR"
        Me.GridColumn24.FieldName = "car_rate"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 9
        Me.GridColumn24.Width = 52
        '
        'GridColumn25
        '
        Me.GridColumn25.AppearanceCell.BackColor = System.Drawing.Color.LemonChiffon
        Me.GridColumn25.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn25.Caption = "RRD(MFN)"
        Me.GridColumn25.FieldName = "rrd_type"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 10
        '
        'GridColumn26
        '
        Me.GridColumn26.AppearanceCell.BackColor = System.Drawing.Color.LemonChiffon
        Me.GridColumn26.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn26.Caption = "Excise(MFN)"
        Me.GridColumn26.FieldName = "ex_type"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 11
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.DockPanel2.Enabled = False
        Me.DockPanel2.ID = New System.Guid("a7264873-a920-4d80-9e44-305caaa58394")
        Me.DockPanel2.Location = New System.Drawing.Point(0, -657)
        Me.DockPanel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DockPanel2.Name = "DockPanel2"
        Me.DockPanel2.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.DockPanel2.SavedIndex = 0
        Me.DockPanel2.Size = New System.Drawing.Size(1361, 657)
        Me.DockPanel2.Text = "Tariff Updates"
        Me.DockPanel2.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.SimpleButton1)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl32)
        Me.DockPanel2_Container.Controls.Add(Me.ComboBox1)
        Me.DockPanel2_Container.Controls.Add(Me.TextEdit8)
        Me.DockPanel2_Container.Controls.Add(Me.TextEdit7)
        Me.DockPanel2_Container.Controls.Add(Me.TextEdit6)
        Me.DockPanel2_Container.Controls.Add(Me.TextEdit5)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl31)
        Me.DockPanel2_Container.Controls.Add(Me.TextEdit4)
        Me.DockPanel2_Container.Controls.Add(Me.TextEdit3)
        Me.DockPanel2_Container.Controls.Add(Me.TextEdit2)
        Me.DockPanel2_Container.Controls.Add(Me.TextEdit1)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl30)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl29)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl28)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl27)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl26)
        Me.DockPanel2_Container.Controls.Add(Me.LabelControl25)
        Me.DockPanel2_Container.Controls.Add(Me.btnrrd)
        Me.DockPanel2_Container.Controls.Add(Me.btnclone)
        Me.DockPanel2_Container.Controls.Add(Me.btnupdater)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(3, 25)
        Me.DockPanel2_Container.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DockPanel2_Container.Name = "DockPanel2_Container"
        Me.DockPanel2_Container.Size = New System.Drawing.Size(1161, 506)
        Me.DockPanel2_Container.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(794, 375)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(135, 37)
        Me.SimpleButton1.TabIndex = 97
        Me.SimpleButton1.Text = "Hide Panel"
        '
        'LabelControl32
        '
        Me.LabelControl32.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Location = New System.Drawing.Point(520, 18)
        Me.LabelControl32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(207, 18)
        Me.LabelControl32.TabIndex = 96
        Me.LabelControl32.Text = "Import Source Table for Update"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"IMPORT DUTY", "RRD", "EXCISE", "GST", "ET"})
        Me.ComboBox1.Location = New System.Drawing.Point(579, 48)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(140, 24)
        Me.ComboBox1.TabIndex = 95
        '
        'TextEdit8
        '
        Me.TextEdit8.Location = New System.Drawing.Point(579, 213)
        Me.TextEdit8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.MaxLength = 15
        Me.TextEdit8.Size = New System.Drawing.Size(134, 30)
        Me.TextEdit8.TabIndex = 94
        '
        'TextEdit7
        '
        Me.TextEdit7.Location = New System.Drawing.Point(579, 164)
        Me.TextEdit7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.MaxLength = 15
        Me.TextEdit7.Size = New System.Drawing.Size(134, 30)
        Me.TextEdit7.TabIndex = 93
        '
        'TextEdit6
        '
        Me.TextEdit6.Location = New System.Drawing.Point(398, 261)
        Me.TextEdit6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.MaxLength = 15
        Me.TextEdit6.Size = New System.Drawing.Size(134, 30)
        Me.TextEdit6.TabIndex = 92
        '
        'TextEdit5
        '
        Me.TextEdit5.Location = New System.Drawing.Point(234, 261)
        Me.TextEdit5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.MaxLength = 15
        Me.TextEdit5.Size = New System.Drawing.Size(134, 30)
        Me.TextEdit5.TabIndex = 91
        '
        'LabelControl31
        '
        Me.LabelControl31.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Location = New System.Drawing.Point(579, 132)
        Me.LabelControl31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(165, 18)
        Me.LabelControl31.TabIndex = 90
        Me.LabelControl31.Text = "Pending Update Available"
        '
        'TextEdit4
        '
        Me.TextEdit4.Location = New System.Drawing.Point(398, 213)
        Me.TextEdit4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.MaxLength = 15
        Me.TextEdit4.Size = New System.Drawing.Size(134, 30)
        Me.TextEdit4.TabIndex = 89
        '
        'TextEdit3
        '
        Me.TextEdit3.Location = New System.Drawing.Point(233, 213)
        Me.TextEdit3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.MaxLength = 15
        Me.TextEdit3.Size = New System.Drawing.Size(134, 30)
        Me.TextEdit3.TabIndex = 88
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(398, 165)
        Me.TextEdit2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.MaxLength = 15
        Me.TextEdit2.Size = New System.Drawing.Size(134, 30)
        Me.TextEdit2.TabIndex = 87
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(233, 167)
        Me.TextEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.MaxLength = 15
        Me.TextEdit1.Size = New System.Drawing.Size(134, 30)
        Me.TextEdit1.TabIndex = 86
        '
        'LabelControl30
        '
        Me.LabelControl30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Location = New System.Drawing.Point(16, 321)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(188, 18)
        Me.LabelControl30.TabIndex = 85
        Me.LabelControl30.Text = "Last Agreement Code Added"
        '
        'LabelControl29
        '
        Me.LabelControl29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Location = New System.Drawing.Point(402, 135)
        Me.LabelControl29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(90, 18)
        Me.LabelControl29.TabIndex = 84
        Me.LabelControl29.Text = "Date Updated"
        '
        'LabelControl28
        '
        Me.LabelControl28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Location = New System.Drawing.Point(234, 138)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(91, 18)
        Me.LabelControl28.TabIndex = 83
        Me.LabelControl28.Text = "Effective Date"
        '
        'LabelControl27
        '
        Me.LabelControl27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(16, 266)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(155, 18)
        Me.LabelControl27.TabIndex = 82
        Me.LabelControl27.Text = "Last Excise Tax Update"
        '
        'LabelControl26
        '
        Me.LabelControl26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(16, 218)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(116, 18)
        Me.LabelControl26.TabIndex = 81
        Me.LabelControl26.Text = "Last RRD Update"
        '
        'LabelControl25
        '
        Me.LabelControl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Location = New System.Drawing.Point(16, 171)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(161, 18)
        Me.LabelControl25.TabIndex = 80
        Me.LabelControl25.Text = "Current Version of Tariff "
        '
        'btnrrd
        '
        Me.btnrrd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnrrd.Enabled = False
        Me.btnrrd.Location = New System.Drawing.Point(794, 220)
        Me.btnrrd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnrrd.Name = "btnrrd"
        Me.btnrrd.Size = New System.Drawing.Size(135, 37)
        Me.btnrrd.TabIndex = 77
        Me.btnrrd.Text = "Update RRD Rates"
        Me.btnrrd.ToolTip = "Update the Customs Tariff from an external source"
        '
        'btnclone
        '
        Me.btnclone.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnclone.Appearance.Options.UseTextOptions = True
        Me.btnclone.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnclone.Location = New System.Drawing.Point(794, 304)
        Me.btnclone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclone.Name = "btnclone"
        Me.btnclone.Size = New System.Drawing.Size(135, 55)
        Me.btnclone.TabIndex = 79
        Me.btnclone.Text = "Clone Rates for New Agreement Code"
        Me.btnclone.ToolTip = "Create rate structure for a new region"
        '
        'btnupdater
        '
        Me.btnupdater.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnupdater.Enabled = False
        Me.btnupdater.Location = New System.Drawing.Point(794, 165)
        Me.btnupdater.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnupdater.Name = "btnupdater"
        Me.btnupdater.Size = New System.Drawing.Size(135, 37)
        Me.btnupdater.TabIndex = 59
        Me.btnupdater.Text = "Tariff Updater"
        Me.btnupdater.ToolTip = "Update the Customs Tariff from an external source"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.OrangeRed
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelControl1.Appearance.BorderColor = System.Drawing.Color.Teal
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseBorderColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.PanelControl1.Controls.Add(Me.gridchapters)
        Me.PanelControl1.Location = New System.Drawing.Point(14, 31)
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(355, 602)
        Me.PanelControl1.TabIndex = 4
        '
        'gridchapters
        '
        Me.gridchapters.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.gridchapters.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gridchapters.Location = New System.Drawing.Point(2, 2)
        Me.gridchapters.MainView = Me.GridView1
        Me.gridchapters.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gridchapters.Name = "gridchapters"
        Me.gridchapters.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.gridchapters.Size = New System.Drawing.Size(351, 598)
        Me.gridchapters.TabIndex = 0
        Me.gridchapters.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn18, Me.GridColumn19})
        Me.GridView1.GridControl = Me.gridchapters
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Chapter"
        Me.GridColumn18.FieldName = "chapter"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 0
        Me.GridColumn18.Width = 55
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Description"
        Me.GridColumn19.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn19.FieldName = "description"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 1
        Me.GridColumn19.Width = 224
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.gridchapters
        Me.GridView2.Name = "GridView2"
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Controls.Add(Me.GridControl2)
        Me.PanelControl5.Location = New System.Drawing.Point(9, 20)
        Me.PanelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(973, 197)
        Me.PanelControl5.TabIndex = 8
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Location = New System.Drawing.Point(2, 2)
        Me.GridControl2.MainView = Me.GridView4
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemrrd, Me.RepositoryItemExcise, Me.RepositorySocialFee, Me.RepositoryAdminFee})
        Me.GridControl2.Size = New System.Drawing.Size(969, 193)
        Me.GridControl2.TabIndex = 1
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView4.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView4.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridView4.Appearance.Row.Options.UseFont = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn28, Me.GridColumn11, Me.GridColumn13, Me.GridColumn14, Me.GridColumn12, Me.GridColumn20, Me.GridColumn15, Me.GridColumn21, Me.GridColumn16})
        StyleFormatCondition4.Appearance.BackColor = System.Drawing.Color.Honeydew
        StyleFormatCondition4.Appearance.Options.UseBackColor = True
        StyleFormatCondition4.Column = Me.GridColumn13
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Greater
        StyleFormatCondition4.Value1 = 0
        Me.GridView4.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition4})
        Me.GridView4.GridControl = Me.GridControl2
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "HS Number"
        Me.GridColumn8.FieldName = "tariff_no"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Agrmt."
        Me.GridColumn9.FieldName = "agreement_code"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 80
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "ID Rate "
        Me.GridColumn10.DisplayFormat.FormatString = "n2"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "id_rate"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 1
        Me.GridColumn10.Width = 97
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridColumn28.AppearanceCell.Options.UseFont = True
        Me.GridColumn28.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn28.Caption = "Mode"
        Me.GridColumn28.FieldName = "mode"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 2
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "ET Rate"
        Me.GridColumn11.DisplayFormat.FormatString = "n2"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.GridColumn11.FieldName = "et_rate"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 5
        Me.GridColumn11.Width = 86
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.BackColor = System.Drawing.Color.White
        Me.GridColumn14.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn14.Caption = "RRD Mode"
        Me.GridColumn14.FieldName = "rrd_mode"
        Me.GridColumn14.Name = "GridColumn14"
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.BackColor = System.Drawing.Color.LemonChiffon
        Me.GridColumn12.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn12.Caption = "RRD Rate"
        Me.GridColumn12.ColumnEdit = Me.RepositoryItemrrd
        Me.GridColumn12.FieldName = "rrdrate_id"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 3
        Me.GridColumn12.Width = 157
        '
        'RepositoryItemrrd
        '
        Me.RepositoryItemrrd.AutoHeight = False
        Me.RepositoryItemrrd.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemrrd.Name = "RepositoryItemrrd"
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.BackColor = System.Drawing.Color.LemonChiffon
        Me.GridColumn20.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn20.Caption = "Excise"
        Me.GridColumn20.ColumnEdit = Me.RepositoryItemExcise
        Me.GridColumn20.FieldName = "exciserate_id"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 4
        Me.GridColumn20.Width = 158
        '
        'RepositoryItemExcise
        '
        Me.RepositoryItemExcise.AutoHeight = False
        Me.RepositoryItemExcise.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemExcise.Name = "RepositoryItemExcise"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Soc. Fee"
        Me.GridColumn15.ColumnEdit = Me.RepositorySocialFee
        Me.GridColumn15.FieldName = "social_fee"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 7
        Me.GridColumn15.Width = 185
        '
        'RepositorySocialFee
        '
        Me.RepositorySocialFee.AutoHeight = False
        Me.RepositorySocialFee.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositorySocialFee.Name = "RepositorySocialFee"
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Adm. Fee"
        Me.GridColumn21.ColumnEdit = Me.RepositoryAdminFee
        Me.GridColumn21.FieldName = "admin_fee"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 8
        Me.GridColumn21.Width = 149
        '
        'RepositoryAdminFee
        '
        Me.RepositoryAdminFee.AutoHeight = False
        Me.RepositoryAdminFee.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryAdminFee.Name = "RepositoryAdminFee"
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Status"
        Me.GridColumn16.FieldName = "tax_status"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 9
        Me.GridColumn16.Width = 162
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnexit.Location = New System.Drawing.Point(1252, 639)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(100, 37)
        Me.btnexit.TabIndex = 51
        Me.btnexit.Text = "Exit Tariff"
        '
        'btnattach
        '
        Me.btnattach.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnattach.Enabled = False
        Me.btnattach.Location = New System.Drawing.Point(378, 640)
        Me.btnattach.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnattach.Name = "btnattach"
        Me.btnattach.Size = New System.Drawing.Size(117, 37)
        Me.btnattach.TabIndex = 52
        Me.btnattach.Text = "Attach HS #"
        Me.btnattach.ToolTip = "Attached the selected tariff number to the Inventory"
        '
        'textsearchchapter
        '
        Me.textsearchchapter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.textsearchchapter.EditValue = "20"
        Me.textsearchchapter.Location = New System.Drawing.Point(146, 650)
        Me.textsearchchapter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsearchchapter.Name = "textsearchchapter"
        Me.textsearchchapter.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsearchchapter.Properties.Appearance.Options.UseFont = True
        Me.textsearchchapter.Properties.Appearance.Options.UseTextOptions = True
        Me.textsearchchapter.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textsearchchapter.Properties.MaxLength = 15
        Me.textsearchchapter.Size = New System.Drawing.Size(75, 26)
        Me.textsearchchapter.TabIndex = 0
        '
        'btnlocaterecord
        '
        Me.btnlocaterecord.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnlocaterecord.Location = New System.Drawing.Point(238, 640)
        Me.btnlocaterecord.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnlocaterecord.Name = "btnlocaterecord"
        Me.btnlocaterecord.Size = New System.Drawing.Size(128, 37)
        Me.btnlocaterecord.TabIndex = 63
        Me.btnlocaterecord.Text = "Locate / Display"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.Teal
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.Location = New System.Drawing.Point(1178, 640)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(59, 10)
        Me.PanelControl3.TabIndex = 69
        Me.PanelControl3.Visible = False
        '
        'texthsdescription
        '
        Me.texthsdescription.Location = New System.Drawing.Point(96, 92)
        Me.texthsdescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthsdescription.Name = "texthsdescription"
        Me.texthsdescription.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthsdescription.Properties.Appearance.Options.UseFont = True
        Me.texthsdescription.Size = New System.Drawing.Size(353, 66)
        Me.texthsdescription.TabIndex = 70
        ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule20.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.texthsdescription, ConditionValidationRule20)
        '
        'checkvin
        '
        Me.checkvin.Location = New System.Drawing.Point(819, 81)
        Me.checkvin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkvin.Name = "checkvin"
        Me.checkvin.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkvin.Properties.Appearance.Options.UseFont = True
        Me.checkvin.Properties.Caption = "VIN # required"
        Me.checkvin.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkvin.Size = New System.Drawing.Size(145, 23)
        Me.checkvin.TabIndex = 77
        '
        'cbo_reporting3
        '
        Me.cbo_reporting3.Location = New System.Drawing.Point(608, 81)
        Me.cbo_reporting3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_reporting3.Name = "cbo_reporting3"
        Me.cbo_reporting3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_reporting3.Properties.Appearance.Options.UseFont = True
        Me.cbo_reporting3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_reporting3.Size = New System.Drawing.Size(189, 24)
        Me.cbo_reporting3.TabIndex = 75
        Me.cbo_reporting3.ToolTip = "Trade Agreement"
        ConditionValidationRule21.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule21.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.cbo_reporting3, ConditionValidationRule21)
        '
        'cbo_reporting2
        '
        Me.cbo_reporting2.Location = New System.Drawing.Point(608, 48)
        Me.cbo_reporting2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_reporting2.Name = "cbo_reporting2"
        Me.cbo_reporting2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_reporting2.Properties.Appearance.Options.UseFont = True
        Me.cbo_reporting2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_reporting2.Size = New System.Drawing.Size(189, 24)
        Me.cbo_reporting2.TabIndex = 73
        Me.cbo_reporting2.ToolTip = "Trade Agreement"
        ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule22.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.cbo_reporting2, ConditionValidationRule22)
        '
        'cbo_reporting1
        '
        Me.cbo_reporting1.Location = New System.Drawing.Point(608, 14)
        Me.cbo_reporting1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_reporting1.Name = "cbo_reporting1"
        Me.cbo_reporting1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_reporting1.Properties.Appearance.Options.UseFont = True
        Me.cbo_reporting1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_reporting1.Size = New System.Drawing.Size(189, 24)
        Me.cbo_reporting1.TabIndex = 71
        Me.cbo_reporting1.ToolTip = "Trade Agreement"
        ConditionValidationRule23.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule23.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.cbo_reporting1, ConditionValidationRule23)
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(495, 85)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(91, 18)
        Me.LabelControl17.TabIndex = 85
        Me.LabelControl17.Text = "Suppl. Unit #2"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(495, 54)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(91, 18)
        Me.LabelControl16.TabIndex = 84
        Me.LabelControl16.Text = "Suppl. Unit #1"
        '
        'BTNNewItem
        '
        Me.BTNNewItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTNNewItem.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNNewItem.Appearance.Options.UseFont = True
        Me.BTNNewItem.Location = New System.Drawing.Point(725, 142)
        Me.BTNNewItem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BTNNewItem.Name = "BTNNewItem"
        Me.BTNNewItem.Size = New System.Drawing.Size(119, 31)
        Me.BTNNewItem.TabIndex = 83
        Me.BTNNewItem.Text = "New HS #"
        '
        'btnsavetariff
        '
        Me.btnsavetariff.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnsavetariff.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsavetariff.Appearance.Options.UseFont = True
        Me.btnsavetariff.Enabled = False
        Me.btnsavetariff.Location = New System.Drawing.Point(850, 143)
        Me.btnsavetariff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsavetariff.Name = "btnsavetariff"
        Me.btnsavetariff.Size = New System.Drawing.Size(113, 31)
        Me.btnsavetariff.TabIndex = 78
        Me.btnsavetariff.Text = "Save HS #"
        '
        'Texthsitem
        '
        Me.Texthsitem.Location = New System.Drawing.Point(96, 59)
        Me.Texthsitem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Texthsitem.Name = "Texthsitem"
        Me.Texthsitem.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texthsitem.Properties.Appearance.Options.UseFont = True
        Me.Texthsitem.Properties.MaxLength = 50
        Me.Texthsitem.Size = New System.Drawing.Size(353, 24)
        Me.Texthsitem.TabIndex = 69
        ConditionValidationRule24.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule24.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.Texthsitem, ConditionValidationRule24)
        '
        'texthsnumber
        '
        Me.texthsnumber.Location = New System.Drawing.Point(96, 22)
        Me.texthsnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthsnumber.Name = "texthsnumber"
        Me.texthsnumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthsnumber.Properties.Appearance.Options.UseFont = True
        Me.texthsnumber.Properties.MaxLength = 15
        Me.texthsnumber.Size = New System.Drawing.Size(191, 30)
        Me.texthsnumber.TabIndex = 68
        ConditionValidationRule25.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule25.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.texthsnumber, ConditionValidationRule25)
        '
        'checkdiscontinued
        '
        Me.checkdiscontinued.Location = New System.Drawing.Point(819, 111)
        Me.checkdiscontinued.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkdiscontinued.Name = "checkdiscontinued"
        Me.checkdiscontinued.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkdiscontinued.Properties.Appearance.Options.UseFont = True
        Me.checkdiscontinued.Properties.Caption = "Discontinued"
        Me.checkdiscontinued.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkdiscontinued.Size = New System.Drawing.Size(145, 23)
        Me.checkdiscontinued.TabIndex = 76
        '
        'checkpermit
        '
        Me.checkpermit.Location = New System.Drawing.Point(819, 15)
        Me.checkpermit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkpermit.Name = "checkpermit"
        Me.checkpermit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkpermit.Properties.Appearance.Options.UseFont = True
        Me.checkpermit.Properties.Caption = "License Required"
        Me.checkpermit.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkpermit.Size = New System.Drawing.Size(145, 23)
        Me.checkpermit.TabIndex = 74
        '
        'checkprice
        '
        Me.checkprice.Location = New System.Drawing.Point(819, 50)
        Me.checkprice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkprice.Name = "checkprice"
        Me.checkprice.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkprice.Properties.Appearance.Options.UseFont = True
        Me.checkprice.Properties.Caption = "Price Controlled"
        Me.checkprice.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkprice.Size = New System.Drawing.Size(145, 23)
        Me.checkprice.TabIndex = 72
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(495, 17)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(75, 18)
        Me.LabelControl4.TabIndex = 82
        Me.LabelControl4.Text = "Report Unit"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(15, 98)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(75, 18)
        Me.LabelControl3.TabIndex = 81
        Me.LabelControl3.Text = "Description"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(15, 62)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(28, 18)
        Me.LabelControl2.TabIndex = 80
        Me.LabelControl2.Text = "Item"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 28)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(45, 18)
        Me.LabelControl1.TabIndex = 79
        Me.LabelControl1.Text = "Tariff #"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.MintCream
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.TextIDMode)
        Me.PanelControl4.Controls.Add(Me.LabelControl21)
        Me.PanelControl4.Controls.Add(Me.Lookuprrdrate)
        Me.PanelControl4.Controls.Add(Me.lookupexcisetax)
        Me.PanelControl4.Controls.Add(Me.LabelControl20)
        Me.PanelControl4.Controls.Add(Me.LabelControl19)
        Me.PanelControl4.Controls.Add(Me.cboadminfee)
        Me.PanelControl4.Controls.Add(Me.LabelControl18)
        Me.PanelControl4.Controls.Add(Me.cbosocialfee)
        Me.PanelControl4.Controls.Add(Me.LabelControl15)
        Me.PanelControl4.Controls.Add(Me.textratestariff)
        Me.PanelControl4.Controls.Add(Me.textunits)
        Me.PanelControl4.Controls.Add(Me.LabelControl14)
        Me.PanelControl4.Controls.Add(Me.labelmode)
        Me.PanelControl4.Controls.Add(Me.btnsaverate)
        Me.PanelControl4.Controls.Add(Me.btnnewrate)
        Me.PanelControl4.Controls.Add(Me.checkstatus)
        Me.PanelControl4.Controls.Add(Me.textfeetype)
        Me.PanelControl4.Controls.Add(Me.textrrdmode)
        Me.PanelControl4.Controls.Add(Me.textgstrate)
        Me.PanelControl4.Controls.Add(Me.textrrdrate)
        Me.PanelControl4.Controls.Add(Me.textetrate)
        Me.PanelControl4.Controls.Add(Me.textidrate)
        Me.PanelControl4.Controls.Add(Me.cbo_cat_agreements)
        Me.PanelControl4.Controls.Add(Me.LabelControl13)
        Me.PanelControl4.Controls.Add(Me.LabelControl12)
        Me.PanelControl4.Controls.Add(Me.LabelControl11)
        Me.PanelControl4.Controls.Add(Me.LabelControl8)
        Me.PanelControl4.Controls.Add(Me.LabelControl7)
        Me.PanelControl4.Controls.Add(Me.LabelControl6)
        Me.PanelControl4.Controls.Add(Me.LabelControl5)
        Me.PanelControl4.Location = New System.Drawing.Point(9, 220)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(973, 197)
        Me.PanelControl4.TabIndex = 70
        '
        'TextIDMode
        '
        Me.TextIDMode.Location = New System.Drawing.Point(322, 50)
        Me.TextIDMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextIDMode.Name = "TextIDMode"
        Me.TextIDMode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextIDMode.Properties.Appearance.Options.UseFont = True
        Me.TextIDMode.Properties.MaxLength = 11
        Me.TextIDMode.Properties.ReadOnly = True
        Me.TextIDMode.Size = New System.Drawing.Size(30, 24)
        Me.TextIDMode.TabIndex = 153
        Me.TextIDMode.ToolTip = "Double click here to change RRD Calculation Mode"
        Me.TextIDMode.Visible = False
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(238, 89)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(68, 18)
        Me.LabelControl21.TabIndex = 152
        Me.LabelControl21.Text = "RRD Rate"
        '
        'Lookuprrdrate
        '
        Me.Lookuprrdrate.Location = New System.Drawing.Point(322, 82)
        Me.Lookuprrdrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lookuprrdrate.Name = "Lookuprrdrate"
        Me.Lookuprrdrate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lookuprrdrate.Properties.Appearance.Options.UseFont = True
        Me.Lookuprrdrate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Lookuprrdrate.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("rrdrate_id", "Rate #", 100, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "RRD Rate", 200, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.Lookuprrdrate.Size = New System.Drawing.Size(255, 26)
        Me.Lookuprrdrate.TabIndex = 151
        Me.Lookuprrdrate.ToolTip = "Trade Agreement"
        '
        'lookupexcisetax
        '
        Me.lookupexcisetax.Location = New System.Drawing.Point(322, 117)
        Me.lookupexcisetax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupexcisetax.Name = "lookupexcisetax"
        Me.lookupexcisetax.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupexcisetax.Properties.Appearance.Options.UseFont = True
        Me.lookupexcisetax.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupexcisetax.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("exciserate_id", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Excise Rate", 200, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.lookupexcisetax.Size = New System.Drawing.Size(255, 26)
        Me.lookupexcisetax.TabIndex = 150
        Me.lookupexcisetax.ToolTip = "Trade Agreement"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(14, 165)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(76, 18)
        Me.LabelControl20.TabIndex = 149
        Me.LabelControl20.Text = "RRD Desc."
        Me.LabelControl20.Visible = False
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(238, 121)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(79, 18)
        Me.LabelControl19.TabIndex = 148
        Me.LabelControl19.Text = "Excise Rate"
        '
        'cboadminfee
        '
        Me.cboadminfee.Location = New System.Drawing.Point(679, 86)
        Me.cboadminfee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboadminfee.Name = "cboadminfee"
        Me.cboadminfee.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboadminfee.Properties.Appearance.Options.UseFont = True
        Me.cboadminfee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboadminfee.Size = New System.Drawing.Size(164, 24)
        Me.cboadminfee.TabIndex = 147
        Me.cboadminfee.ToolTip = "Trade Agreement"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(597, 89)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(70, 18)
        Me.LabelControl18.TabIndex = 146
        Me.LabelControl18.Text = "Admin Fee"
        '
        'cbosocialfee
        '
        Me.cbosocialfee.Location = New System.Drawing.Point(679, 54)
        Me.cbosocialfee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbosocialfee.Name = "cbosocialfee"
        Me.cbosocialfee.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbosocialfee.Properties.Appearance.Options.UseFont = True
        Me.cbosocialfee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbosocialfee.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Social Fee", 200), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("social_fee", "fee_type", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.cbosocialfee.Size = New System.Drawing.Size(164, 24)
        Me.cbosocialfee.TabIndex = 145
        Me.cbosocialfee.ToolTip = "Trade Agreement"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(470, 169)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(33, 18)
        Me.LabelControl15.TabIndex = 144
        Me.LabelControl15.Text = "Tariff"
        Me.LabelControl15.Visible = False
        '
        'textratestariff
        '
        Me.textratestariff.Location = New System.Drawing.Point(602, 162)
        Me.textratestariff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textratestariff.Name = "textratestariff"
        Me.textratestariff.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textratestariff.Properties.Appearance.Options.UseFont = True
        Me.textratestariff.Properties.MaxLength = 11
        Me.textratestariff.Properties.ReadOnly = True
        Me.textratestariff.Size = New System.Drawing.Size(85, 24)
        Me.textratestariff.TabIndex = 143
        Me.textratestariff.TabStop = False
        Me.textratestariff.Visible = False
        '
        'textunits
        '
        Me.textunits.Location = New System.Drawing.Point(146, 161)
        Me.textunits.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textunits.Name = "textunits"
        Me.textunits.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textunits.Properties.Appearance.Options.UseFont = True
        Me.textunits.Properties.Mask.EditMask = "n2"
        Me.textunits.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textunits.Properties.MaxLength = 11
        Me.textunits.Size = New System.Drawing.Size(42, 24)
        Me.textunits.TabIndex = 129
        Me.textunits.Visible = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(94, 166)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(34, 18)
        Me.LabelControl14.TabIndex = 142
        Me.LabelControl14.Text = "Units"
        Me.LabelControl14.Visible = False
        '
        'labelmode
        '
        Me.labelmode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelmode.Appearance.Options.UseFont = True
        Me.labelmode.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.labelmode.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.labelmode.Location = New System.Drawing.Point(195, 162)
        Me.labelmode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.labelmode.Name = "labelmode"
        Me.labelmode.Size = New System.Drawing.Size(42, 26)
        Me.labelmode.TabIndex = 141
        Me.labelmode.Visible = False
        '
        'btnsaverate
        '
        Me.btnsaverate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnsaverate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsaverate.Appearance.Options.UseFont = True
        Me.btnsaverate.Enabled = False
        Me.btnsaverate.Location = New System.Drawing.Point(864, 150)
        Me.btnsaverate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsaverate.Name = "btnsaverate"
        Me.btnsaverate.Size = New System.Drawing.Size(100, 37)
        Me.btnsaverate.TabIndex = 131
        Me.btnsaverate.Text = "Save Rates"
        '
        'btnnewrate
        '
        Me.btnnewrate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnnewrate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnewrate.Appearance.Options.UseFont = True
        Me.btnnewrate.Enabled = False
        Me.btnnewrate.Location = New System.Drawing.Point(758, 150)
        Me.btnnewrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnewrate.Name = "btnnewrate"
        Me.btnnewrate.Size = New System.Drawing.Size(100, 37)
        Me.btnnewrate.TabIndex = 140
        Me.btnnewrate.Text = "New Rates"
        '
        'checkstatus
        '
        Me.checkstatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.checkstatus.EditValue = True
        Me.checkstatus.Location = New System.Drawing.Point(597, 119)
        Me.checkstatus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkstatus.Name = "checkstatus"
        Me.checkstatus.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkstatus.Properties.Appearance.Options.UseFont = True
        Me.checkstatus.Properties.Caption = "Active"
        Me.checkstatus.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkstatus.Size = New System.Drawing.Size(107, 25)
        Me.checkstatus.TabIndex = 139
        '
        'textfeetype
        '
        Me.textfeetype.Location = New System.Drawing.Point(509, 165)
        Me.textfeetype.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textfeetype.Name = "textfeetype"
        Me.textfeetype.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textfeetype.Properties.Appearance.Options.UseFont = True
        Me.textfeetype.Properties.MaxLength = 11
        Me.textfeetype.Size = New System.Drawing.Size(86, 24)
        Me.textfeetype.TabIndex = 130
        Me.textfeetype.Visible = False
        '
        'textrrdmode
        '
        Me.textrrdmode.Location = New System.Drawing.Point(323, 162)
        Me.textrrdmode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrrdmode.Name = "textrrdmode"
        Me.textrrdmode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrrdmode.Properties.Appearance.Options.UseFont = True
        Me.textrrdmode.Properties.MaxLength = 11
        Me.textrrdmode.Properties.ReadOnly = True
        Me.textrrdmode.Size = New System.Drawing.Size(30, 24)
        Me.textrrdmode.TabIndex = 128
        Me.textrrdmode.ToolTip = "Double click here to change RRD Calculation Mode"
        Me.textrrdmode.Visible = False
        '
        'textgstrate
        '
        Me.textgstrate.Location = New System.Drawing.Point(94, 117)
        Me.textgstrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgstrate.Name = "textgstrate"
        Me.textgstrate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgstrate.Properties.Appearance.Options.UseFont = True
        Me.textgstrate.Properties.Mask.EditMask = "n2"
        Me.textgstrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textgstrate.Properties.MaxLength = 11
        Me.textgstrate.Size = New System.Drawing.Size(125, 24)
        Me.textgstrate.TabIndex = 127
        '
        'textrrdrate
        '
        Me.textrrdrate.Location = New System.Drawing.Point(433, 165)
        Me.textrrdrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrrdrate.Name = "textrrdrate"
        Me.textrrdrate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrrdrate.Properties.Appearance.Options.UseFont = True
        Me.textrrdrate.Properties.Mask.EditMask = "n2"
        Me.textrrdrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textrrdrate.Properties.MaxLength = 11
        Me.textrrdrate.Size = New System.Drawing.Size(30, 24)
        Me.textrrdrate.TabIndex = 126
        Me.textrrdrate.Visible = False
        '
        'textetrate
        '
        Me.textetrate.Location = New System.Drawing.Point(94, 86)
        Me.textetrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textetrate.Name = "textetrate"
        Me.textetrate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textetrate.Properties.Appearance.Options.UseFont = True
        Me.textetrate.Properties.Mask.EditMask = "n2"
        Me.textetrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textetrate.Properties.MaxLength = 11
        Me.textetrate.Size = New System.Drawing.Size(125, 24)
        Me.textetrate.TabIndex = 125
        '
        'textidrate
        '
        Me.textidrate.Location = New System.Drawing.Point(94, 55)
        Me.textidrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textidrate.Name = "textidrate"
        Me.textidrate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textidrate.Properties.Appearance.Options.UseFont = True
        Me.textidrate.Properties.Mask.EditMask = "n2"
        Me.textidrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textidrate.Properties.MaxLength = 11
        Me.textidrate.Size = New System.Drawing.Size(125, 24)
        Me.textidrate.TabIndex = 124
        '
        'cbo_cat_agreements
        '
        Me.cbo_cat_agreements.Location = New System.Drawing.Point(94, 17)
        Me.cbo_cat_agreements.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_agreements.Name = "cbo_cat_agreements"
        Me.cbo_cat_agreements.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_agreements.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_agreements.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_agreements.Size = New System.Drawing.Size(483, 24)
        Me.cbo_cat_agreements.TabIndex = 123
        Me.cbo_cat_agreements.ToolTip = "Trade Agreement"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(597, 57)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(70, 18)
        Me.LabelControl13.TabIndex = 138
        Me.LabelControl13.Text = "Social Fee"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(244, 169)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(75, 18)
        Me.LabelControl12.TabIndex = 137
        Me.LabelControl12.Text = "RRD Mode"
        Me.LabelControl12.Visible = False
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(14, 117)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(66, 18)
        Me.LabelControl11.TabIndex = 136
        Me.LabelControl11.Text = "GST Rate"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(360, 170)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(68, 18)
        Me.LabelControl8.TabIndex = 135
        Me.LabelControl8.Text = "RRD Rate"
        Me.LabelControl8.Visible = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(14, 90)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(54, 18)
        Me.LabelControl7.TabIndex = 134
        Me.LabelControl7.Text = "ET Rate"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(14, 59)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(49, 18)
        Me.LabelControl6.TabIndex = 133
        Me.LabelControl6.Text = "ID Rate"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(14, 21)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(71, 18)
        Me.LabelControl5.TabIndex = 132
        Me.LabelControl5.Text = "Agreement"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.LabelControl24)
        Me.GroupBox1.Controls.Add(Me.cboIDCalcMode)
        Me.GroupBox1.Controls.Add(Me.btnsavetariff)
        Me.GroupBox1.Controls.Add(Me.BTNNewItem)
        Me.GroupBox1.Controls.Add(Me.checkvin)
        Me.GroupBox1.Controls.Add(Me.texthsdescription)
        Me.GroupBox1.Controls.Add(Me.checkdiscontinued)
        Me.GroupBox1.Controls.Add(Me.cbo_reporting3)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.LabelControl17)
        Me.GroupBox1.Controls.Add(Me.cbo_reporting2)
        Me.GroupBox1.Controls.Add(Me.texthsnumber)
        Me.GroupBox1.Controls.Add(Me.cbo_reporting1)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.checkprice)
        Me.GroupBox1.Controls.Add(Me.checkpermit)
        Me.GroupBox1.Controls.Add(Me.Texthsitem)
        Me.GroupBox1.Controls.Add(Me.LabelControl16)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Teal
        Me.GroupBox1.Location = New System.Drawing.Point(378, 22)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(985, 180)
        Me.GroupBox1.TabIndex = 72
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tariff Classification"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(495, 117)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(90, 18)
        Me.LabelControl24.TabIndex = 87
        Me.LabelControl24.Text = "ID Calc Mode"
        '
        'cboIDCalcMode
        '
        Me.cboIDCalcMode.Location = New System.Drawing.Point(609, 114)
        Me.cboIDCalcMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboIDCalcMode.Name = "cboIDCalcMode"
        Me.cboIDCalcMode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIDCalcMode.Properties.Appearance.Options.UseFont = True
        Me.cboIDCalcMode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboIDCalcMode.Properties.Items.AddRange(New Object() {"P", "D"})
        Me.cboIDCalcMode.Size = New System.Drawing.Size(87, 25)
        Me.cboIDCalcMode.TabIndex = 86
        Me.cboIDCalcMode.ToolTip = "P(ercent CIF) D(ollars per  Suppl. Unit #2)"
        ConditionValidationRule26.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule26.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.cboIDCalcMode, ConditionValidationRule26)
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GroupBox2.Controls.Add(Me.PanelControl5)
        Me.GroupBox2.Controls.Add(Me.PanelControl4)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(378, 203)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(989, 427)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Agreement Rates"
        '
        'LabelControl22
        '
        Me.LabelControl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Location = New System.Drawing.Point(14, 659)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(103, 18)
        Me.LabelControl22.TabIndex = 77
        Me.LabelControl22.Text = "Enter Chapter #"
        '
        'LabelControl23
        '
        Me.LabelControl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(515, 658)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(312, 18)
        Me.LabelControl23.TabIndex = 78
        Me.LabelControl23.Text = "Double Click Agreement to Change Rates"
        '
        'frmTariff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1361, 692)
        Me.Controls.Add(Me.LabelControl23)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnlocaterecord)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.textsearchchapter)
        Me.Controls.Add(Me.btnattach)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.hideContainerTop)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmTariff"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "TariffBook"
        Me.Text = "Customs Tariff"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerTop.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel1_Container.PerformLayout()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textdescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texttariff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel2.ResumeLayout(False)
        Me.DockPanel2_Container.ResumeLayout(False)
        Me.DockPanel2_Container.PerformLayout()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.gridchapters, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemrrd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemExcise, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositorySocialFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryAdminFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textsearchchapter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texthsdescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkvin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_reporting3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_reporting2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_reporting1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texthsitem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texthsnumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkdiscontinued.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkpermit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkprice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.TextIDMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lookuprrdrate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupexcisetax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboadminfee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbosocialfee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textratestariff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textunits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkstatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textfeetype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textrrdmode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textgstrate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textrrdrate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textetrate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textidrate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_agreements.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.cboIDCalcMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
