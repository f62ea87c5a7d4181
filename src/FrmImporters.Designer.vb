<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImporters
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.textselection = New DevExpress.XtraEditors.TextEdit
        Me.btnprintlist = New DevExpress.XtraEditors.SimpleButton
        Me.btnassign = New DevExpress.XtraEditors.SimpleButton
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton
        Me.btnNew = New DevExpress.XtraEditors.SimpleButton
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.btngrant = New DevExpress.XtraEditors.SimpleButton
        Me.btnrevoke = New DevExpress.XtraEditors.SimpleButton
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerTop = New DevExpress.XtraBars.Docking.AutoHideContainer
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnhide = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.lookupcountry = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.textticker = New DevExpress.XtraEditors.TextEdit
        Me.StyleController1 = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.RadioInactive = New System.Windows.Forms.RadioButton
        Me.RadioActive = New System.Windows.Forms.RadioButton
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.textfax = New DevExpress.XtraEditors.TextEdit
        Me.textTin_number = New DevExpress.XtraEditors.TextEdit
        Me.textcpc_dutypaid = New DevExpress.XtraEditors.TextEdit
        Me.textcpc_dutyfree = New DevExpress.XtraEditors.TextEdit
        Me.textcontact = New DevExpress.XtraEditors.TextEdit
        Me.textcellular = New DevExpress.XtraEditors.TextEdit
        Me.textwebsite = New DevExpress.XtraEditors.TextEdit
        Me.textemail = New DevExpress.XtraEditors.TextEdit
        Me.textphone = New DevExpress.XtraEditors.TextEdit
        Me.textpobox = New DevExpress.XtraEditors.TextEdit
        Me.textdistrict = New DevExpress.XtraEditors.TextEdit
        Me.textcity = New DevExpress.XtraEditors.TextEdit
        Me.textstreet = New DevExpress.XtraEditors.TextEdit
        Me.textname = New DevExpress.XtraEditors.TextEdit
        Me.textcode = New DevExpress.XtraEditors.TextEdit
        Me.chkdefault = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.textselection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerTop.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.lookupcountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textticker.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textfax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textTin_number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcpc_dutypaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcpc_dutyfree.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcontact.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcellular.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textwebsite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textemail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textphone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpobox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdistrict.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textstreet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkdefault.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.textselection)
        Me.PanelControl1.Controls.Add(Me.btnprintlist)
        Me.PanelControl1.Controls.Add(Me.btnassign)
        Me.PanelControl1.Controls.Add(Me.btnSave)
        Me.PanelControl1.Controls.Add(Me.btnNew)
        Me.PanelControl1.Controls.Add(Me.btnexit)
        Me.PanelControl1.Location = New System.Drawing.Point(1107, 30)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(135, 295)
        Me.PanelControl1.TabIndex = 1
        '
        'textselection
        '
        Me.textselection.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.textselection.Location = New System.Drawing.Point(36, 221)
        Me.textselection.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textselection.Name = "textselection"
        Me.textselection.Size = New System.Drawing.Size(26, 22)
        Me.textselection.TabIndex = 8
        Me.textselection.Visible = False
        '
        'btnprintlist
        '
        Me.btnprintlist.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprintlist.Appearance.Options.UseFont = True
        Me.btnprintlist.Enabled = False
        Me.btnprintlist.Location = New System.Drawing.Point(6, 106)
        Me.btnprintlist.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnprintlist.Name = "btnprintlist"
        Me.btnprintlist.Size = New System.Drawing.Size(125, 40)
        Me.btnprintlist.TabIndex = 7
        Me.btnprintlist.Text = "Print List"
        '
        'btnassign
        '
        Me.btnassign.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnassign.Appearance.Options.UseFont = True
        Me.btnassign.Enabled = False
        Me.btnassign.Location = New System.Drawing.Point(5, 154)
        Me.btnassign.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnassign.Name = "btnassign"
        Me.btnassign.Size = New System.Drawing.Size(125, 40)
        Me.btnassign.TabIndex = 6
        Me.btnassign.Text = "Assign W/House"
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(5, 59)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(125, 40)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Save Record"
        '
        'btnNew
        '
        Me.btnNew.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Appearance.Options.UseFont = True
        Me.btnNew.Location = New System.Drawing.Point(5, 15)
        Me.btnNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(125, 40)
        Me.btnNew.TabIndex = 4
        Me.btnNew.Text = "New Record"
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnexit.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.Appearance.Options.UseFont = True
        Me.btnexit.Location = New System.Drawing.Point(5, 247)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(125, 40)
        Me.btnexit.TabIndex = 2
        Me.btnexit.Text = "Exit Form"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GridControl2)
        Me.PanelControl2.Location = New System.Drawing.Point(6, 340)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(561, 304)
        Me.PanelControl2.TabIndex = 2
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Location = New System.Drawing.Point(2, 2)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(557, 300)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.Empty.BackColor = System.Drawing.Color.Snow
        Me.GridView2.Appearance.Empty.Options.UseBackColor = True
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Warehouse ID"
        Me.GridColumn1.FieldName = "code"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 112
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Warehouse Name"
        Me.GridColumn2.FieldName = "description"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 311
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Current Location"
        Me.GridColumn3.FieldName = "location"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Width = 487
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Attached?"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn4.FieldName = "selected"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Width = 137
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GridControl3)
        Me.GroupControl1.Location = New System.Drawing.Point(670, 342)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(570, 300)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "Selected Importer allowed to bond in the following Warehouses"
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl3.Location = New System.Drawing.Point(2, 22)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.GridControl3.Size = New System.Drawing.Size(566, 276)
        Me.GridControl3.TabIndex = 1
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.Empty.BackColor = System.Drawing.Color.Snow
        Me.GridView3.Appearance.Empty.Options.UseBackColor = True
        Me.GridView3.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView3.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView3.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.Row.Options.UseFont = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Warehouse ID"
        Me.GridColumn5.FieldName = "warehouse_code"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 112
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Warehouse Name"
        Me.GridColumn6.FieldName = "description"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 311
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Current Location"
        Me.GridColumn7.FieldName = "location"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Width = 487
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Attached?"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn8.FieldName = "selected"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Width = 137
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'btngrant
        '
        Me.btngrant.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngrant.Appearance.Options.UseFont = True
        Me.btngrant.Enabled = False
        Me.btngrant.Location = New System.Drawing.Point(590, 374)
        Me.btngrant.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btngrant.Name = "btngrant"
        Me.btngrant.Size = New System.Drawing.Size(58, 41)
        Me.btngrant.TabIndex = 4
        Me.btngrant.Text = ">"
        Me.btngrant.ToolTip = "Grant rights to this Importer to use this Warehouse"
        '
        'btnrevoke
        '
        Me.btnrevoke.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrevoke.Appearance.Options.UseFont = True
        Me.btnrevoke.Enabled = False
        Me.btnrevoke.Location = New System.Drawing.Point(588, 434)
        Me.btnrevoke.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnrevoke.Name = "btnrevoke"
        Me.btnrevoke.Size = New System.Drawing.Size(58, 41)
        Me.btnrevoke.TabIndex = 5
        Me.btnrevoke.Text = "<"
        Me.btnrevoke.ToolTip = "Revoke the right to use this Warehouse"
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
        Me.hideContainerTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.hideContainerTop.Location = New System.Drawing.Point(0, 0)
        Me.hideContainerTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.hideContainerTop.Name = "hideContainerTop"
        Me.hideContainerTop.Size = New System.Drawing.Size(1254, 22)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.DockPanel1.ID = New System.Guid("230e9e95-b132-4ba2-9521-200d416964c5")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.Options.ShowMaximizeButton = False
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(1254, 695)
        Me.DockPanel1.Text = "Importer / Supplier Listing"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.PanelControl3)
        Me.DockPanel1_Container.Controls.Add(Me.btnhide)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 25)
        Me.DockPanel1_Container.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1248, 667)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GridControl1)
        Me.PanelControl3.Location = New System.Drawing.Point(12, 62)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1226, 543)
        Me.PanelControl3.TabIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1222, 539)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "ID Number"
        Me.GridColumn9.FieldName = "code"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 158
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Name"
        Me.GridColumn10.FieldName = "name"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 1
        Me.GridColumn10.Width = 575
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Street Name"
        Me.GridColumn11.FieldName = "street"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        Me.GridColumn11.Width = 248
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "City / Town"
        Me.GridColumn12.FieldName = "city"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 3
        Me.GridColumn12.Width = 248
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Name of District"
        Me.GridColumn13.FieldName = "district"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 4
        Me.GridColumn13.Width = 189
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Email Address"
        Me.GridColumn14.FieldName = "email"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 5
        Me.GridColumn14.Width = 310
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "GridColumn15"
        Me.GridColumn15.FieldName = "ticker"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "GridColumn16"
        Me.GridColumn16.FieldName = "country_code"
        Me.GridColumn16.Name = "GridColumn16"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "GridColumn17"
        Me.GridColumn17.FieldName = "tin_number"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 6
        '
        'btnhide
        '
        Me.btnhide.Location = New System.Drawing.Point(1102, 12)
        Me.btnhide.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnhide.Name = "btnhide"
        Me.btnhide.Size = New System.Drawing.Size(136, 42)
        Me.btnhide.TabIndex = 0
        Me.btnhide.Text = "Hide Listing"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.LabelControl16)
        Me.PanelControl4.Controls.Add(Me.lookupcountry)
        Me.PanelControl4.Controls.Add(Me.LabelControl15)
        Me.PanelControl4.Controls.Add(Me.textticker)
        Me.PanelControl4.Controls.Add(Me.RadioInactive)
        Me.PanelControl4.Controls.Add(Me.RadioActive)
        Me.PanelControl4.Controls.Add(Me.LabelControl2)
        Me.PanelControl4.Controls.Add(Me.textfax)
        Me.PanelControl4.Controls.Add(Me.textTin_number)
        Me.PanelControl4.Controls.Add(Me.textcpc_dutypaid)
        Me.PanelControl4.Controls.Add(Me.textcpc_dutyfree)
        Me.PanelControl4.Controls.Add(Me.textcontact)
        Me.PanelControl4.Controls.Add(Me.textcellular)
        Me.PanelControl4.Controls.Add(Me.textwebsite)
        Me.PanelControl4.Controls.Add(Me.textemail)
        Me.PanelControl4.Controls.Add(Me.textphone)
        Me.PanelControl4.Controls.Add(Me.textpobox)
        Me.PanelControl4.Controls.Add(Me.textdistrict)
        Me.PanelControl4.Controls.Add(Me.textcity)
        Me.PanelControl4.Controls.Add(Me.textstreet)
        Me.PanelControl4.Controls.Add(Me.textname)
        Me.PanelControl4.Controls.Add(Me.textcode)
        Me.PanelControl4.Controls.Add(Me.chkdefault)
        Me.PanelControl4.Controls.Add(Me.LabelControl14)
        Me.PanelControl4.Controls.Add(Me.LabelControl13)
        Me.PanelControl4.Controls.Add(Me.LabelControl12)
        Me.PanelControl4.Controls.Add(Me.LabelControl11)
        Me.PanelControl4.Controls.Add(Me.LabelControl10)
        Me.PanelControl4.Controls.Add(Me.LabelControl9)
        Me.PanelControl4.Controls.Add(Me.LabelControl8)
        Me.PanelControl4.Controls.Add(Me.LabelControl7)
        Me.PanelControl4.Controls.Add(Me.LabelControl6)
        Me.PanelControl4.Controls.Add(Me.LabelControl5)
        Me.PanelControl4.Controls.Add(Me.LabelControl4)
        Me.PanelControl4.Controls.Add(Me.LabelControl3)
        Me.PanelControl4.Controls.Add(Me.LabelControl1)
        Me.PanelControl4.Controls.Add(Me.LabelControl17)
        Me.PanelControl4.Location = New System.Drawing.Point(9, 32)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1092, 292)
        Me.PanelControl4.TabIndex = 7
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(15, 171)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(59, 18)
        Me.LabelControl16.TabIndex = 112
        Me.LabelControl16.Text = "Country"
        '
        'lookupcountry
        '
        Me.lookupcountry.Location = New System.Drawing.Point(132, 165)
        Me.lookupcountry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lookupcountry.Name = "lookupcountry"
        Me.lookupcountry.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupcountry.Properties.Appearance.Options.UseFont = True
        Me.lookupcountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupcountry.Properties.NullText = ""
        Me.lookupcountry.Size = New System.Drawing.Size(374, 27)
        Me.lookupcountry.TabIndex = 5
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(579, 237)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(100, 18)
        Me.LabelControl15.TabIndex = 110
        Me.LabelControl15.Text = "Initials / Ticker "
        '
        'textticker
        '
        Me.textticker.Location = New System.Drawing.Point(697, 237)
        Me.textticker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textticker.Name = "textticker"
        Me.textticker.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textticker.Properties.Appearance.Options.UseFont = True
        Me.textticker.Properties.MaxLength = 5
        Me.textticker.Size = New System.Drawing.Size(122, 27)
        Me.textticker.StyleController = Me.StyleController1
        Me.textticker.TabIndex = 18
        '
        'StyleController1
        '
        Me.StyleController1.AppearanceFocused.BackColor = System.Drawing.Color.LemonChiffon
        Me.StyleController1.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StyleController1.AppearanceFocused.Options.UseBackColor = True
        Me.StyleController1.AppearanceFocused.Options.UseFont = True
        Me.StyleController1.AppearanceReadOnly.BackColor = System.Drawing.Color.Lavender
        Me.StyleController1.AppearanceReadOnly.Options.UseBackColor = True
        '
        'RadioInactive
        '
        Me.RadioInactive.AutoSize = True
        Me.RadioInactive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioInactive.Location = New System.Drawing.Point(357, 254)
        Me.RadioInactive.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioInactive.Name = "RadioInactive"
        Me.RadioInactive.Size = New System.Drawing.Size(86, 22)
        Me.RadioInactive.TabIndex = 10
        Me.RadioInactive.Text = "Inactive"
        Me.RadioInactive.UseVisualStyleBackColor = True
        '
        'RadioActive
        '
        Me.RadioActive.AutoSize = True
        Me.RadioActive.Checked = True
        Me.RadioActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioActive.Location = New System.Drawing.Point(357, 222)
        Me.RadioActive.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioActive.Name = "RadioActive"
        Me.RadioActive.Size = New System.Drawing.Size(74, 22)
        Me.RadioActive.TabIndex = 9
        Me.RadioActive.TabStop = True
        Me.RadioActive.Text = "Active"
        Me.RadioActive.UseVisualStyleBackColor = True
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(13, 258)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(27, 18)
        Me.LabelControl2.TabIndex = 106
        Me.LabelControl2.Text = "Fax"
        '
        'textfax
        '
        Me.textfax.Location = New System.Drawing.Point(132, 258)
        Me.textfax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textfax.Name = "textfax"
        Me.textfax.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textfax.Properties.Appearance.Options.UseFont = True
        Me.textfax.Size = New System.Drawing.Size(122, 27)
        Me.textfax.StyleController = Me.StyleController1
        Me.textfax.TabIndex = 8
        '
        'textTin_number
        '
        Me.textTin_number.Location = New System.Drawing.Point(697, 205)
        Me.textTin_number.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textTin_number.Name = "textTin_number"
        Me.textTin_number.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textTin_number.Properties.Appearance.Options.UseFont = True
        Me.textTin_number.Size = New System.Drawing.Size(218, 27)
        Me.textTin_number.StyleController = Me.StyleController1
        Me.textTin_number.TabIndex = 17
        '
        'textcpc_dutypaid
        '
        Me.textcpc_dutypaid.Location = New System.Drawing.Point(697, 174)
        Me.textcpc_dutypaid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcpc_dutypaid.Name = "textcpc_dutypaid"
        Me.textcpc_dutypaid.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcpc_dutypaid.Properties.Appearance.Options.UseFont = True
        Me.textcpc_dutypaid.Size = New System.Drawing.Size(218, 27)
        Me.textcpc_dutypaid.StyleController = Me.StyleController1
        Me.textcpc_dutypaid.TabIndex = 16
        '
        'textcpc_dutyfree
        '
        Me.textcpc_dutyfree.Location = New System.Drawing.Point(697, 145)
        Me.textcpc_dutyfree.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcpc_dutyfree.Name = "textcpc_dutyfree"
        Me.textcpc_dutyfree.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcpc_dutyfree.Properties.Appearance.Options.UseFont = True
        Me.textcpc_dutyfree.Size = New System.Drawing.Size(218, 27)
        Me.textcpc_dutyfree.StyleController = Me.StyleController1
        Me.textcpc_dutyfree.TabIndex = 15
        '
        'textcontact
        '
        Me.textcontact.Location = New System.Drawing.Point(696, 110)
        Me.textcontact.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcontact.Name = "textcontact"
        Me.textcontact.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcontact.Properties.Appearance.Options.UseFont = True
        Me.textcontact.Size = New System.Drawing.Size(377, 27)
        Me.textcontact.StyleController = Me.StyleController1
        Me.textcontact.TabIndex = 14
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textcontact, ConditionValidationRule1)
        '
        'textcellular
        '
        Me.textcellular.Location = New System.Drawing.Point(696, 79)
        Me.textcellular.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcellular.Name = "textcellular"
        Me.textcellular.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcellular.Properties.Appearance.Options.UseFont = True
        Me.textcellular.Size = New System.Drawing.Size(218, 27)
        Me.textcellular.StyleController = Me.StyleController1
        Me.textcellular.TabIndex = 13
        '
        'textwebsite
        '
        Me.textwebsite.Location = New System.Drawing.Point(696, 48)
        Me.textwebsite.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textwebsite.Name = "textwebsite"
        Me.textwebsite.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textwebsite.Properties.Appearance.Options.UseFont = True
        Me.textwebsite.Size = New System.Drawing.Size(377, 27)
        Me.textwebsite.StyleController = Me.StyleController1
        Me.textwebsite.TabIndex = 12
        '
        'textemail
        '
        Me.textemail.Location = New System.Drawing.Point(696, 17)
        Me.textemail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textemail.Name = "textemail"
        Me.textemail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textemail.Properties.Appearance.Options.UseFont = True
        Me.textemail.Size = New System.Drawing.Size(377, 27)
        Me.textemail.StyleController = Me.StyleController1
        Me.textemail.TabIndex = 11
        '
        'textphone
        '
        Me.textphone.Location = New System.Drawing.Point(132, 228)
        Me.textphone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textphone.Name = "textphone"
        Me.textphone.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textphone.Properties.Appearance.Options.UseFont = True
        Me.textphone.Size = New System.Drawing.Size(122, 27)
        Me.textphone.StyleController = Me.StyleController1
        Me.textphone.TabIndex = 7
        '
        'textpobox
        '
        Me.textpobox.Location = New System.Drawing.Point(132, 197)
        Me.textpobox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textpobox.Name = "textpobox"
        Me.textpobox.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textpobox.Properties.Appearance.Options.UseFont = True
        Me.textpobox.Size = New System.Drawing.Size(122, 27)
        Me.textpobox.StyleController = Me.StyleController1
        Me.textpobox.TabIndex = 6
        '
        'textdistrict
        '
        Me.textdistrict.Location = New System.Drawing.Point(132, 135)
        Me.textdistrict.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdistrict.Name = "textdistrict"
        Me.textdistrict.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdistrict.Properties.Appearance.Options.UseFont = True
        Me.textdistrict.Size = New System.Drawing.Size(377, 27)
        Me.textdistrict.StyleController = Me.StyleController1
        Me.textdistrict.TabIndex = 4
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textdistrict, ConditionValidationRule2)
        '
        'textcity
        '
        Me.textcity.Location = New System.Drawing.Point(132, 105)
        Me.textcity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcity.Name = "textcity"
        Me.textcity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcity.Properties.Appearance.Options.UseFont = True
        Me.textcity.Size = New System.Drawing.Size(377, 27)
        Me.textcity.StyleController = Me.StyleController1
        Me.textcity.TabIndex = 3
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textcity, ConditionValidationRule3)
        '
        'textstreet
        '
        Me.textstreet.Location = New System.Drawing.Point(132, 74)
        Me.textstreet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textstreet.Name = "textstreet"
        Me.textstreet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textstreet.Properties.Appearance.Options.UseFont = True
        Me.textstreet.Size = New System.Drawing.Size(377, 27)
        Me.textstreet.StyleController = Me.StyleController1
        Me.textstreet.TabIndex = 2
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textstreet, ConditionValidationRule4)
        '
        'textname
        '
        Me.textname.Location = New System.Drawing.Point(132, 43)
        Me.textname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textname.Name = "textname"
        Me.textname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textname.Properties.Appearance.Options.UseFont = True
        Me.textname.Size = New System.Drawing.Size(377, 27)
        Me.textname.StyleController = Me.StyleController1
        Me.textname.TabIndex = 1
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textname, ConditionValidationRule5)
        '
        'textcode
        '
        Me.textcode.Location = New System.Drawing.Point(132, 12)
        Me.textcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcode.Name = "textcode"
        Me.textcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcode.Properties.Appearance.Options.UseFont = True
        Me.textcode.Size = New System.Drawing.Size(98, 27)
        Me.textcode.StyleController = Me.StyleController1
        Me.textcode.TabIndex = 0
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textcode, ConditionValidationRule6)
        '
        'chkdefault
        '
        Me.chkdefault.Location = New System.Drawing.Point(933, 261)
        Me.chkdefault.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkdefault.Name = "chkdefault"
        Me.chkdefault.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkdefault.Properties.Appearance.Options.UseFont = True
        Me.chkdefault.Properties.Caption = "Default Account"
        Me.chkdefault.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkdefault.Size = New System.Drawing.Size(140, 22)
        Me.chkdefault.TabIndex = 19
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(578, 205)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(83, 18)
        Me.LabelControl14.TabIndex = 105
        Me.LabelControl14.Text = "TIN Number"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(578, 174)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(91, 18)
        Me.LabelControl13.TabIndex = 104
        Me.LabelControl13.Text = "CPc Duty Paid"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(578, 145)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(96, 18)
        Me.LabelControl12.TabIndex = 103
        Me.LabelControl12.Text = "CPC Duty Free"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(578, 110)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(113, 18)
        Me.LabelControl11.TabIndex = 102
        Me.LabelControl11.Text = "Contact Person"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(578, 48)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(67, 18)
        Me.LabelControl10.TabIndex = 101
        Me.LabelControl10.Text = "Web Site"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(578, 17)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(105, 18)
        Me.LabelControl9.TabIndex = 100
        Me.LabelControl9.Text = "Email Address"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(578, 79)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(59, 18)
        Me.LabelControl8.TabIndex = 99
        Me.LabelControl8.Text = "Cellular"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(15, 228)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(90, 18)
        Me.LabelControl7.TabIndex = 98
        Me.LabelControl7.Text = "Work Phone"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(15, 197)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(54, 18)
        Me.LabelControl6.TabIndex = 97
        Me.LabelControl6.Text = "PO Box"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(15, 135)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(56, 18)
        Me.LabelControl5.TabIndex = 96
        Me.LabelControl5.Text = "District"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(15, 105)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(30, 18)
        Me.LabelControl4.TabIndex = 95
        Me.LabelControl4.Text = "City"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(15, 74)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(47, 18)
        Me.LabelControl3.TabIndex = 94
        Me.LabelControl3.Text = "Street"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 43)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(43, 18)
        Me.LabelControl1.TabIndex = 93
        Me.LabelControl1.Text = "Name"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(15, 12)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(81, 18)
        Me.LabelControl17.TabIndex = 92
        Me.LabelControl17.Text = "ID Number"
        '
        'FrmImporters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1254, 657)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.btnrevoke)
        Me.Controls.Add(Me.btngrant)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.hideContainerTop)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmImporters"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FrmImporters"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.textselection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerTop.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.lookupcountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textticker.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textfax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textTin_number.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcpc_dutypaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcpc_dutyfree.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcontact.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcellular.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textwebsite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textemail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textphone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textpobox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textdistrict.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textstreet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkdefault.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnassign As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnprintlist As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btngrant As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnrevoke As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents textselection As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents hideContainerTop As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnhide As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RadioInactive As System.Windows.Forms.RadioButton
    Friend WithEvents RadioActive As System.Windows.Forms.RadioButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textfax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textTin_number As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcpc_dutypaid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcpc_dutyfree As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcontact As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcellular As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textwebsite As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textemail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textphone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textpobox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textdistrict As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textstreet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkdefault As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StyleController1 As DevExpress.XtraEditors.StyleController
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textticker As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupcountry As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
End Class
