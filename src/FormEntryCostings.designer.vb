<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEntryCostings
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.components = New System.ComponentModel.Container
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.TextTrueCost = New DevExpress.XtraEditors.TextEdit
        Me.StyleController1 = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.texttotalcost = New DevExpress.XtraEditors.TextEdit
        Me.btncalculateLoss = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.textxchloss = New DevExpress.XtraEditors.TextEdit
        Me.texttotalweight = New DevExpress.XtraEditors.TextEdit
        Me.texttotalcif = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.lookupcalculationmode = New DevExpress.XtraEditors.LookUpEdit
        Me.textcost = New DevExpress.XtraEditors.TextEdit
        Me.lookupexpensetype = New DevExpress.XtraEditors.LookUpEdit
        Me.textdocument = New DevExpress.XtraEditors.TextEdit
        Me.textscope = New DevExpress.XtraEditors.TextEdit
        Me.textentrynumber = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl
        Me.btnnewcostings = New DevExpress.XtraEditors.SimpleButton
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton
        Me.btnsavecostings = New DevExpress.XtraEditors.SimpleButton
        Me.btndelete = New DevExpress.XtraEditors.SimpleButton
        Me.btncalculate = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositorySelected = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryControlled = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.textinvoice = New DevExpress.XtraEditors.TextEdit
        Me.textline = New DevExpress.XtraEditors.TextEdit
        Me.DropDownButton1 = New DevExpress.XtraEditors.DropDownButton
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.barlineitem = New DevExpress.XtraBars.BarButtonItem
        Me.barlineInvoice = New DevExpress.XtraBars.BarButtonItem
        Me.barlineentry = New DevExpress.XtraBars.BarButtonItem
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.textglobal = New DevExpress.XtraEditors.TextEdit
        Me.textlocal = New DevExpress.XtraEditors.TextEdit
        Me.PanelModify = New DevExpress.XtraEditors.PanelControl
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TextTrueCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttotalcost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textxchloss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttotalweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttotalcif.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupcalculationmode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupexpensetype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdocument.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textscope.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentrynumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositorySelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryControlled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinvoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textline.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textglobal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textlocal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelModify, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelModify.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridView3
        '
        Me.GridView3.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView3.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19})
        Me.GridView3.GridControl = Me.GridControl1
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowFooter = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Cost ID"
        Me.GridColumn16.FieldName = "record_number"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 2
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Amount"
        Me.GridColumn17.FieldName = "amount"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 3
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Line #"
        Me.GridColumn18.FieldName = "line_number"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 0
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Item"
        Me.GridColumn19.FieldName = "description"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 1
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GridLevelNode1.LevelTemplate = Me.GridView3
        GridLevelNode1.RelationName = "breakdown"
        Me.GridControl1.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(629, 374)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView3})
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.Ivory
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn3, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.FieldName = "record_number"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.FieldName = "entry_no"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Scope"
        Me.GridColumn3.FieldName = "scope"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 123
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Document / Line #"
        Me.GridColumn4.FieldName = "document_number"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 132
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Item Cost"
        Me.GridColumn5.FieldName = "cost"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 111
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "GridColumn6"
        Me.GridColumn6.FieldName = "ratio"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Calculation Mode"
        Me.GridColumn7.FieldName = "calculation_mode"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        Me.GridColumn7.Width = 111
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Item Description"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn8.FieldName = "item_code"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 3
        Me.GridColumn8.Width = 296
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(8, 238)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(633, 378)
        Me.PanelControl1.TabIndex = 1
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl13)
        Me.PanelControl2.Controls.Add(Me.TextTrueCost)
        Me.PanelControl2.Controls.Add(Me.LabelControl9)
        Me.PanelControl2.Controls.Add(Me.texttotalcost)
        Me.PanelControl2.Controls.Add(Me.btncalculateLoss)
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.textxchloss)
        Me.PanelControl2.Controls.Add(Me.texttotalweight)
        Me.PanelControl2.Controls.Add(Me.texttotalcif)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Controls.Add(Me.lookupcalculationmode)
        Me.PanelControl2.Controls.Add(Me.textcost)
        Me.PanelControl2.Controls.Add(Me.lookupexpensetype)
        Me.PanelControl2.Controls.Add(Me.textdocument)
        Me.PanelControl2.Controls.Add(Me.textscope)
        Me.PanelControl2.Controls.Add(Me.textentrynumber)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.LabelControl42)
        Me.PanelControl2.Enabled = False
        Me.PanelControl2.Location = New System.Drawing.Point(8, 10)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(633, 220)
        Me.PanelControl2.TabIndex = 0
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(436, 86)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(68, 17)
        Me.LabelControl13.TabIndex = 56
        Me.LabelControl13.Text = "True Cost"
        '
        'TextTrueCost
        '
        Me.TextTrueCost.Location = New System.Drawing.Point(514, 81)
        Me.TextTrueCost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextTrueCost.Name = "TextTrueCost"
        Me.TextTrueCost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTrueCost.Properties.Appearance.Options.UseFont = True
        Me.TextTrueCost.Properties.Mask.EditMask = "n2"
        Me.TextTrueCost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextTrueCost.Properties.ReadOnly = True
        Me.TextTrueCost.Size = New System.Drawing.Size(101, 25)
        Me.TextTrueCost.StyleController = Me.StyleController1
        Me.TextTrueCost.TabIndex = 55
        '
        'StyleController1
        '
        Me.StyleController1.AppearanceDisabled.BackColor = System.Drawing.Color.Ivory
        Me.StyleController1.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.StyleController1.AppearanceDisabled.Options.UseBackColor = True
        Me.StyleController1.AppearanceDisabled.Options.UseForeColor = True
        Me.StyleController1.AppearanceReadOnly.BackColor = System.Drawing.Color.Ivory
        Me.StyleController1.AppearanceReadOnly.Options.UseBackColor = True
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(419, 53)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(91, 17)
        Me.LabelControl9.TabIndex = 54
        Me.LabelControl9.Text = "FOB/Ins/Fgt"
        '
        'texttotalcost
        '
        Me.texttotalcost.EditValue = "0"
        Me.texttotalcost.Location = New System.Drawing.Point(514, 48)
        Me.texttotalcost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotalcost.Name = "texttotalcost"
        Me.texttotalcost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttotalcost.Properties.Appearance.Options.UseFont = True
        Me.texttotalcost.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.texttotalcost.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.texttotalcost.Properties.Mask.EditMask = "n2"
        Me.texttotalcost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texttotalcost.Properties.ReadOnly = True
        Me.texttotalcost.Size = New System.Drawing.Size(101, 25)
        Me.texttotalcost.StyleController = Me.StyleController1
        Me.texttotalcost.TabIndex = 53
        '
        'btncalculateLoss
        '
        Me.btncalculateLoss.Appearance.Options.UseTextOptions = True
        Me.btncalculateLoss.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btncalculateLoss.Enabled = False
        Me.btncalculateLoss.Location = New System.Drawing.Point(477, 157)
        Me.btncalculateLoss.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncalculateLoss.Name = "btncalculateLoss"
        Me.btncalculateLoss.Size = New System.Drawing.Size(138, 40)
        Me.btncalculateLoss.TabIndex = 52
        Me.btncalculateLoss.Text = "Loss of Exchange"
        Me.btncalculateLoss.ToolTip = "Calculate Lost of Exchange"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(352, 20)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(156, 17)
        Me.LabelControl8.TabIndex = 51
        Me.LabelControl8.Text = "Exchange Rate of Loss"
        '
        'textxchloss
        '
        Me.textxchloss.EditValue = "0"
        Me.textxchloss.Location = New System.Drawing.Point(514, 15)
        Me.textxchloss.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textxchloss.Name = "textxchloss"
        Me.textxchloss.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textxchloss.Properties.Appearance.Options.UseFont = True
        Me.textxchloss.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.textxchloss.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.textxchloss.Properties.Mask.EditMask = "f2"
        Me.textxchloss.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textxchloss.Size = New System.Drawing.Size(101, 25)
        Me.textxchloss.TabIndex = 50
        '
        'texttotalweight
        '
        Me.texttotalweight.Location = New System.Drawing.Point(302, 19)
        Me.texttotalweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotalweight.Name = "texttotalweight"
        Me.texttotalweight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttotalweight.Properties.Appearance.Options.UseFont = True
        Me.texttotalweight.Properties.ReadOnly = True
        Me.texttotalweight.Size = New System.Drawing.Size(17, 25)
        Me.texttotalweight.TabIndex = 49
        Me.texttotalweight.Visible = False
        '
        'texttotalcif
        '
        Me.texttotalcif.Location = New System.Drawing.Point(514, 114)
        Me.texttotalcif.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotalcif.Name = "texttotalcif"
        Me.texttotalcif.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttotalcif.Properties.Appearance.Options.UseFont = True
        Me.texttotalcif.Properties.Mask.EditMask = "n2"
        Me.texttotalcif.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texttotalcif.Properties.ReadOnly = True
        Me.texttotalcif.Size = New System.Drawing.Size(101, 25)
        Me.texttotalcif.StyleController = Me.StyleController1
        Me.texttotalcif.TabIndex = 48
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(310, 57)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(85, 17)
        Me.LabelControl7.TabIndex = 47
        Me.LabelControl7.Text = "Total Weight"
        Me.LabelControl7.Visible = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(447, 117)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(57, 17)
        Me.LabelControl6.TabIndex = 46
        Me.LabelControl6.Text = "BZ$ CIF"
        '
        'lookupcalculationmode
        '
        Me.lookupcalculationmode.Location = New System.Drawing.Point(175, 174)
        Me.lookupcalculationmode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupcalculationmode.Name = "lookupcalculationmode"
        Me.lookupcalculationmode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupcalculationmode.Properties.Appearance.Options.UseFont = True
        Me.lookupcalculationmode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupcalculationmode.Properties.NullText = ""
        Me.lookupcalculationmode.Size = New System.Drawing.Size(271, 26)
        Me.lookupcalculationmode.TabIndex = 5
        '
        'textcost
        '
        Me.textcost.Location = New System.Drawing.Point(175, 111)
        Me.textcost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcost.Name = "textcost"
        Me.textcost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcost.Properties.Appearance.Options.UseFont = True
        Me.textcost.Properties.Mask.EditMask = "c"
        Me.textcost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textcost.Size = New System.Drawing.Size(108, 27)
        Me.textcost.TabIndex = 3
        '
        'lookupexpensetype
        '
        Me.lookupexpensetype.Location = New System.Drawing.Point(175, 142)
        Me.lookupexpensetype.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupexpensetype.Name = "lookupexpensetype"
        Me.lookupexpensetype.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupexpensetype.Properties.Appearance.Options.UseFont = True
        Me.lookupexpensetype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupexpensetype.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fee_code", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fee_description", "Fee Description", 300), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("calculate_loss", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("third_schedule", "Third Schedule", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.lookupexpensetype.Properties.NullText = ""
        Me.lookupexpensetype.Size = New System.Drawing.Size(271, 26)
        Me.lookupexpensetype.TabIndex = 4
        Me.lookupexpensetype.ToolTip = "Add more descriptions in Admin Controls"
        '
        'textdocument
        '
        Me.textdocument.Location = New System.Drawing.Point(175, 80)
        Me.textdocument.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdocument.Name = "textdocument"
        Me.textdocument.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdocument.Properties.Appearance.Options.UseFont = True
        Me.textdocument.Properties.ReadOnly = True
        Me.textdocument.Size = New System.Drawing.Size(108, 25)
        Me.textdocument.StyleController = Me.StyleController1
        Me.textdocument.TabIndex = 2
        '
        'textscope
        '
        Me.textscope.Location = New System.Drawing.Point(175, 49)
        Me.textscope.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textscope.Name = "textscope"
        Me.textscope.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textscope.Properties.Appearance.Options.UseFont = True
        Me.textscope.Properties.ReadOnly = True
        Me.textscope.Size = New System.Drawing.Size(108, 25)
        Me.textscope.StyleController = Me.StyleController1
        Me.textscope.TabIndex = 1
        '
        'textentrynumber
        '
        Me.textentrynumber.Location = New System.Drawing.Point(175, 18)
        Me.textentrynumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentrynumber.Name = "textentrynumber"
        Me.textentrynumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentrynumber.Properties.Appearance.Options.UseFont = True
        Me.textentrynumber.Properties.ReadOnly = True
        Me.textentrynumber.Size = New System.Drawing.Size(108, 25)
        Me.textentrynumber.StyleController = Me.StyleController1
        Me.textentrynumber.TabIndex = 0
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(20, 180)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(130, 17)
        Me.LabelControl5.TabIndex = 45
        Me.LabelControl5.Text = "Distribute Cost By:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(20, 118)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(70, 17)
        Me.LabelControl4.TabIndex = 44
        Me.LabelControl4.Text = "Item Cost"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(20, 148)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(144, 17)
        Me.LabelControl3.TabIndex = 43
        Me.LabelControl3.Text = "Cost / Expense Type"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(20, 85)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(86, 17)
        Me.LabelControl2.TabIndex = 42
        Me.LabelControl2.Text = "Document #"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(20, 54)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(42, 17)
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "Scope"
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Appearance.Options.UseForeColor = True
        Me.LabelControl42.Location = New System.Drawing.Point(20, 23)
        Me.LabelControl42.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(53, 17)
        Me.LabelControl42.TabIndex = 40
        Me.LabelControl42.Text = "Entry #"
        '
        'btnnewcostings
        '
        Me.btnnewcostings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnnewcostings.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnewcostings.Appearance.Options.UseFont = True
        Me.btnnewcostings.Location = New System.Drawing.Point(5, 5)
        Me.btnnewcostings.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnewcostings.Name = "btnnewcostings"
        Me.btnnewcostings.Size = New System.Drawing.Size(135, 37)
        Me.btnnewcostings.TabIndex = 59
        Me.btnnewcostings.Text = "New Cost"
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnexit.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.Appearance.Options.UseFont = True
        Me.btnexit.Location = New System.Drawing.Point(1194, 623)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(135, 37)
        Me.btnexit.TabIndex = 60
        Me.btnexit.Text = "Exit "
        '
        'btnsavecostings
        '
        Me.btnsavecostings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsavecostings.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsavecostings.Appearance.Options.UseFont = True
        Me.btnsavecostings.Enabled = False
        Me.btnsavecostings.Location = New System.Drawing.Point(146, 5)
        Me.btnsavecostings.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsavecostings.Name = "btnsavecostings"
        Me.btnsavecostings.Size = New System.Drawing.Size(135, 37)
        Me.btnsavecostings.TabIndex = 61
        Me.btnsavecostings.Text = "Save"
        '
        'btndelete
        '
        Me.btndelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btndelete.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndelete.Appearance.Options.UseFont = True
        Me.btndelete.Enabled = False
        Me.btndelete.Location = New System.Drawing.Point(287, 4)
        Me.btndelete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(135, 37)
        Me.btndelete.TabIndex = 62
        Me.btndelete.Text = "Remove Cost"
        '
        'btncalculate
        '
        Me.btncalculate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btncalculate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncalculate.Appearance.Options.UseFont = True
        Me.btncalculate.Enabled = False
        Me.btncalculate.Location = New System.Drawing.Point(793, 639)
        Me.btncalculate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncalculate.Name = "btncalculate"
        Me.btncalculate.Size = New System.Drawing.Size(49, 27)
        Me.btncalculate.TabIndex = 63
        Me.btncalculate.Text = "Calculate Cost"
        Me.btncalculate.Visible = False
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GridControl2)
        Me.PanelControl3.Location = New System.Drawing.Point(649, 61)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(680, 553)
        Me.PanelControl3.TabIndex = 64
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl2.Location = New System.Drawing.Point(2, 2)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositorySelected, Me.RepositoryItemMemoEdit1, Me.RepositoryControlled})
        Me.GridControl2.Size = New System.Drawing.Size(676, 549)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.2!)
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn20})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.RowAutoHeight = True
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Invoice #"
        Me.GridColumn9.FieldName = "invoice_number"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 220
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Line #"
        Me.GridColumn10.FieldName = "line_number"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 1
        Me.GridColumn10.Width = 116
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Item / Description"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn11.FieldName = "description"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        Me.GridColumn11.Width = 1012
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Select"
        Me.GridColumn12.ColumnEdit = Me.RepositorySelected
        Me.GridColumn12.FieldName = "selected"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 3
        Me.GridColumn12.Width = 146
        '
        'RepositorySelected
        '
        Me.RepositorySelected.AutoHeight = False
        Me.RepositorySelected.Name = "RepositorySelected"
        Me.RepositorySelected.ValueChecked = "Y"
        Me.RepositorySelected.ValueUnchecked = "N"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "CIF Value"
        Me.GridColumn13.FieldName = "cif_value"
        Me.GridColumn13.Name = "GridColumn13"
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Gross Weight"
        Me.GridColumn14.FieldName = "gross_weight"
        Me.GridColumn14.Name = "GridColumn14"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "GridColumn15"
        Me.GridColumn15.FieldName = "record_number"
        Me.GridColumn15.Name = "GridColumn15"
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Price Cont."
        Me.GridColumn20.ColumnEdit = Me.RepositoryControlled
        Me.GridColumn20.FieldName = "third_schedule"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 4
        Me.GridColumn20.Width = 234
        '
        'RepositoryControlled
        '
        Me.RepositoryControlled.AutoHeight = False
        Me.RepositoryControlled.Name = "RepositoryControlled"
        Me.RepositoryControlled.ValueChecked = "Y"
        Me.RepositoryControlled.ValueUnchecked = "N"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(847, 5)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(152, 18)
        Me.LabelControl10.TabIndex = 65
        Me.LabelControl10.Text = "Selected Invoice  / Line"
        '
        'textinvoice
        '
        Me.textinvoice.Location = New System.Drawing.Point(845, 27)
        Me.textinvoice.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textinvoice.Name = "textinvoice"
        Me.textinvoice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textinvoice.Properties.Appearance.Options.UseFont = True
        Me.textinvoice.Properties.ReadOnly = True
        Me.textinvoice.Size = New System.Drawing.Size(113, 27)
        Me.textinvoice.TabIndex = 66
        '
        'textline
        '
        Me.textline.Location = New System.Drawing.Point(964, 27)
        Me.textline.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textline.Name = "textline"
        Me.textline.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textline.Properties.Appearance.Options.UseFont = True
        Me.textline.Properties.ReadOnly = True
        Me.textline.Size = New System.Drawing.Size(66, 27)
        Me.textline.TabIndex = 67
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DropDownButton1.Appearance.Options.UseFont = True
        Me.DropDownButton1.DropDownControl = Me.PopupMenu1
        Me.DropDownButton1.Enabled = False
        Me.DropDownButton1.Location = New System.Drawing.Point(863, 630)
        Me.DropDownButton1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DropDownButton1.Name = "DropDownButton1"
        Me.DropDownButton1.Size = New System.Drawing.Size(35, 37)
        Me.DropDownButton1.TabIndex = 68
        Me.DropDownButton1.Text = "Record Selection"
        Me.DropDownButton1.Visible = False
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barlineitem), New DevExpress.XtraBars.LinkPersistInfo(Me.barlineInvoice), New DevExpress.XtraBars.LinkPersistInfo(Me.barlineentry)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'barlineitem
        '
        Me.barlineitem.Caption = "Apply to Line"
        Me.barlineitem.Id = 0
        Me.barlineitem.Name = "barlineitem"
        '
        'barlineInvoice
        '
        Me.barlineInvoice.Caption = "Select all items for Invoice"
        Me.barlineInvoice.Id = 1
        Me.barlineInvoice.Name = "barlineInvoice"
        '
        'barlineentry
        '
        Me.barlineentry.Caption = "Select all items for Entry"
        Me.barlineentry.Id = 2
        Me.barlineentry.Name = "barlineentry"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barlineitem, Me.barlineInvoice, Me.barlineentry})
        Me.BarManager1.MaxItemId = 3
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(649, 5)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl11.TabIndex = 69
        Me.LabelControl11.Text = "Global Cost"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(746, 5)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(96, 18)
        Me.LabelControl12.TabIndex = 70
        Me.LabelControl12.Text = "Line Item Cost"
        '
        'textglobal
        '
        Me.textglobal.Location = New System.Drawing.Point(651, 27)
        Me.textglobal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textglobal.Name = "textglobal"
        Me.textglobal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textglobal.Properties.Appearance.Options.UseFont = True
        Me.textglobal.Properties.ReadOnly = True
        Me.textglobal.Size = New System.Drawing.Size(90, 27)
        Me.textglobal.TabIndex = 71
        '
        'textlocal
        '
        Me.textlocal.Location = New System.Drawing.Point(748, 27)
        Me.textlocal.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textlocal.Name = "textlocal"
        Me.textlocal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textlocal.Properties.Appearance.Options.UseFont = True
        Me.textlocal.Properties.ReadOnly = True
        Me.textlocal.Size = New System.Drawing.Size(90, 27)
        Me.textlocal.TabIndex = 72
        '
        'PanelModify
        '
        Me.PanelModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelModify.Controls.Add(Me.btndelete)
        Me.PanelModify.Controls.Add(Me.btnsavecostings)
        Me.PanelModify.Controls.Add(Me.btnnewcostings)
        Me.PanelModify.Location = New System.Drawing.Point(8, 624)
        Me.PanelModify.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelModify.Name = "PanelModify"
        Me.PanelModify.Size = New System.Drawing.Size(631, 47)
        Me.PanelModify.TabIndex = 73
        '
        'FormEntryCostings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1340, 674)
        Me.Controls.Add(Me.PanelModify)
        Me.Controls.Add(Me.textlocal)
        Me.Controls.Add(Me.textglobal)
        Me.Controls.Add(Me.btncalculate)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.DropDownButton1)
        Me.Controls.Add(Me.textline)
        Me.Controls.Add(Me.textinvoice)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormEntryCostings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Costings Editor"
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.TextTrueCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texttotalcost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textxchloss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texttotalweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texttotalcif.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupcalculationmode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupexpensetype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textdocument.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textscope.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textentrynumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositorySelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryControlled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textinvoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textline.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textglobal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textlocal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelModify, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelModify.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupcalculationmode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents textcost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lookupexpensetype As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents textdocument As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textscope As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textentrynumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnnewcostings As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsavecostings As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents texttotalweight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents texttotalcif As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btndelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btncalculate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents textxchloss As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btncalculateLoss As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texttotalcost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositorySelected As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textinvoice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textline As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DropDownButton1 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents barlineitem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barlineInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barlineentry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents textlocal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textglobal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StyleController1 As DevExpress.XtraEditors.StyleController
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextTrueCost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelModify As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryControlled As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
