Partial Class FormWarehouseManager
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        '
        'GridColumn21
        '
        Me.GridColumn21.FieldName = "natl_status"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Width = 49
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Orig.Ent#"
        Me.GridColumn41.FieldName = "entry_no"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 7
        Me.GridColumn41.Width = 57
        '
        'GridColumn22
        '
        Me.GridColumn22.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.Caption = "Assess #"
        Me.GridColumn22.FieldName = "assessment_number"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 9
        Me.GridColumn22.Width = 50
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Asst. Date"
        Me.GridColumn23.FieldName = "assessment_date"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 8
        Me.GridColumn23.Width = 63
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Confirmation #"
        Me.GridColumn24.FieldName = "bonding_number"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 11
        Me.GridColumn24.Width = 56
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Audit"
        Me.GridColumn27.ColumnEdit = Me.RepositoryItemHyperLinkEdit1
        Me.GridColumn27.FieldName = "movements"
        Me.GridColumn27.Name = "GridColumn27"
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        '
        'GridColumn37
        '
        Me.GridColumn37.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn37.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn37.Caption = "Value"
        Me.GridColumn37.FieldName = "value_remaining"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.SummaryItem.DisplayFormat = "{0:c2}"
        Me.GridColumn37.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 10
        Me.GridColumn37.Width = 56
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "CO"
        Me.GridColumn43.FieldName = "customs_office"
        Me.GridColumn43.Name = "GridColumn43"
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "Dept"
        Me.GridColumn44.FieldName = "deptname"
        Me.GridColumn44.Name = "GridColumn44"
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "VIN"
        Me.GridColumn45.FieldName = "vin_number"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 14
        Me.GridColumn45.Width = 79
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "Importer"
        Me.GridColumn46.FieldName = "consignee"
        Me.GridColumn46.Name = "GridColumn46"
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Color"
        Me.GridColumn47.FieldName = "vehicle_color"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 15
        Me.GridColumn47.Width = 102
        '
        'InventoryPanel
        '
        Me.InventoryPanel.Controls.Add(Me.ControlContainer1)
        Me.InventoryPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.InventoryPanel.ID = New System.Guid("3f09b69e-2998-4132-a3f1-fee4c32f6ef4")
        Me.InventoryPanel.Location = New System.Drawing.Point(0, 0)
        Me.InventoryPanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.InventoryPanel.Name = "InventoryPanel"
        Me.InventoryPanel.Options.ShowAutoHideButton = False
        Me.InventoryPanel.Options.ShowCloseButton = False
        Me.InventoryPanel.Options.ShowMaximizeButton = False
        Me.InventoryPanel.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.InventoryPanel.SavedIndex = 0
        Me.InventoryPanel.Size = New System.Drawing.Size(1256, 799)
        Me.InventoryPanel.Text = "Display Inventory Listing"
        Me.InventoryPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.btnclear)
        Me.ControlContainer1.Controls.Add(Me.btndisplayitems)
        Me.ControlContainer1.Controls.Add(Me.lookupwarehouses)
        Me.ControlContainer1.Controls.Add(Me.lookupdepartments)
        Me.ControlContainer1.Controls.Add(Me.textsearchitemname)
        Me.ControlContainer1.Controls.Add(Me.textsearchstock)
        Me.ControlContainer1.Controls.Add(Me.LabelControl28)
        Me.ControlContainer1.Controls.Add(Me.LabelControl29)
        Me.ControlContainer1.Controls.Add(Me.LabelControl30)
        Me.ControlContainer1.Controls.Add(Me.LabelControl35)
        Me.ControlContainer1.Controls.Add(Me.GroupControl1)
        Me.ControlContainer1.Controls.Add(Me.btnhideinventory)
        Me.ControlContainer1.Location = New System.Drawing.Point(3, 25)
        Me.ControlContainer1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(1250, 771)
        Me.ControlContainer1.TabIndex = 0
        '
        'btnclear
        '
        Me.btnclear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclear.Appearance.Options.UseFont = True
        Me.btnclear.Location = New System.Drawing.Point(910, 31)
        Me.btnclear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(112, 37)
        Me.btnclear.TabIndex = 20
        Me.btnclear.Text = "Clear Screen"
        '
        'btndisplayitems
        '
        Me.btndisplayitems.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndisplayitems.Appearance.Options.UseFont = True
        Me.btndisplayitems.Location = New System.Drawing.Point(791, 31)
        Me.btndisplayitems.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btndisplayitems.Name = "btndisplayitems"
        Me.btndisplayitems.Size = New System.Drawing.Size(112, 37)
        Me.btndisplayitems.TabIndex = 19
        Me.btndisplayitems.Text = "Display Items"
        '
        'lookupwarehouses
        '
        Me.lookupwarehouses.Location = New System.Drawing.Point(476, 49)
        Me.lookupwarehouses.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupwarehouses.Name = "lookupwarehouses"
        Me.lookupwarehouses.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupwarehouses.Properties.Appearance.Options.UseFont = True
        Me.lookupwarehouses.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupwarehouses.Properties.NullText = ""
        Me.lookupwarehouses.Size = New System.Drawing.Size(285, 25)
        Me.lookupwarehouses.TabIndex = 17
        Me.lookupwarehouses.ToolTip = "Where are the goods coming from."
        '
        'lookupdepartments
        '
        Me.lookupdepartments.Location = New System.Drawing.Point(476, 18)
        Me.lookupdepartments.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupdepartments.Name = "lookupdepartments"
        Me.lookupdepartments.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupdepartments.Properties.Appearance.Options.UseFont = True
        Me.lookupdepartments.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupdepartments.Properties.NullText = ""
        Me.lookupdepartments.Size = New System.Drawing.Size(285, 25)
        Me.lookupdepartments.TabIndex = 16
        Me.lookupdepartments.ToolTip = "Where are the goods coming from."
        '
        'textsearchitemname
        '
        Me.textsearchitemname.Location = New System.Drawing.Point(101, 47)
        Me.textsearchitemname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsearchitemname.Name = "textsearchitemname"
        Me.textsearchitemname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsearchitemname.Properties.Appearance.Options.UseFont = True
        Me.textsearchitemname.Size = New System.Drawing.Size(232, 25)
        Me.textsearchitemname.TabIndex = 14
        '
        'textsearchstock
        '
        Me.textsearchstock.Location = New System.Drawing.Point(101, 16)
        Me.textsearchstock.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsearchstock.Name = "textsearchstock"
        Me.textsearchstock.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsearchstock.Properties.Appearance.Options.UseFont = True
        Me.textsearchstock.Size = New System.Drawing.Size(232, 25)
        Me.textsearchstock.TabIndex = 12
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Location = New System.Drawing.Point(383, 49)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(74, 18)
        Me.LabelControl28.TabIndex = 18
        Me.LabelControl28.Text = "Warehouse"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Location = New System.Drawing.Point(383, 18)
        Me.LabelControl29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(78, 18)
        Me.LabelControl29.TabIndex = 15
        Me.LabelControl29.Text = "Department"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Location = New System.Drawing.Point(9, 47)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(76, 18)
        Me.LabelControl30.TabIndex = 13
        Me.LabelControl30.Text = "Item Name"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Location = New System.Drawing.Point(9, 20)
        Me.LabelControl35.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(51, 18)
        Me.LabelControl35.TabIndex = 11
        Me.LabelControl35.Text = "Stock #"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 84)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1233, 602)
        Me.GroupControl1.TabIndex = 4
        Me.GroupControl1.Text = "Inventory Items"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(2, 22)
        Me.GridControl1.MainView = Me.GridView3
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit4, Me.RepositoryItemMemoEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(1229, 578)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView3.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView3.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView3.Appearance.Row.Options.UseFont = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn48, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10})
        Me.GridView3.GridControl = Me.GridControl1
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsView.EnableAppearanceOddRow = True
        Me.GridView3.OptionsView.RowAutoHeight = True
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "Warehouse Code"
        Me.GridColumn48.FieldName = "warehouse_code"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 0
        Me.GridColumn48.Width = 156
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Stock #"
        Me.GridColumn1.FieldName = "stock_no"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 155
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Tariff #"
        Me.GridColumn2.FieldName = "tariff_no"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 155
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Item Name / Description"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn3.FieldName = "item_name"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        Me.GridColumn3.Width = 300
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Department"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemLookUpEdit1
        Me.GridColumn4.FieldName = "department_code"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 134
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Other Name"
        Me.GridColumn5.FieldName = "other_name"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        Me.GridColumn5.Width = 134
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Package Type"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemLookUpEdit2
        Me.GridColumn6.FieldName = "package_code"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        Me.GridColumn6.Width = 134
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Net Weight"
        Me.GridColumn7.FieldName = "net_weight"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        Me.GridColumn7.Width = 134
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Gross Weight"
        Me.GridColumn8.FieldName = "gross_weight"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn8.Width = 134
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Supplier"
        Me.GridColumn9.ColumnEdit = Me.RepositoryItemLookUpEdit3
        Me.GridColumn9.FieldName = "supplier_code"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 9
        Me.GridColumn9.Width = 134
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Imported from"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemLookUpEdit4
        Me.GridColumn10.FieldName = "country_code"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 10
        Me.GridColumn10.Width = 158
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        '
        'btnhideinventory
        '
        Me.btnhideinventory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnhideinventory.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnhideinventory.Appearance.Options.UseFont = True
        Me.btnhideinventory.Location = New System.Drawing.Point(1122, 31)
        Me.btnhideinventory.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnhideinventory.Name = "btnhideinventory"
        Me.btnhideinventory.Size = New System.Drawing.Size(119, 37)
        Me.btnhideinventory.TabIndex = 3
        Me.btnhideinventory.Text = "Hide Panel"
        '
        'btnsave
        '
        Me.btnsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.Appearance.Options.UseFont = True
        Me.btnsave.Enabled = False
        Me.btnsave.Location = New System.Drawing.Point(1006, 620)
        Me.btnsave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(47, 37)
        Me.btnsave.TabIndex = 6
        Me.btnsave.Text = "Save Changes"
        Me.btnsave.ToolTip = "Save the changes that have been made to the current record"
        Me.btnsave.Visible = False
        '
        'btnattach
        '
        Me.btnattach.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnattach.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnattach.Appearance.Options.UseFont = True
        Me.btnattach.Enabled = False
        Me.btnattach.Location = New System.Drawing.Point(430, 580)
        Me.btnattach.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnattach.Name = "btnattach"
        Me.btnattach.Size = New System.Drawing.Size(135, 37)
        Me.btnattach.TabIndex = 2
        Me.btnattach.Text = "Add to entry"
        Me.btnattach.ToolTip = "Add selected item to the Customs Entry - Quantity required"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl2.Location = New System.Drawing.Point(0, 32)
        Me.XtraTabControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage4
        Me.XtraTabControl2.Size = New System.Drawing.Size(1256, 724)
        Me.XtraTabControl2.TabIndex = 0
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage4, Me.XtraTabPage5})
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1247, 691)
        Me.XtraTabPage4.Text = "items to be removed from Bond"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.textalternate)
        Me.PanelControl1.Controls.Add(Me.LabelControl53)
        Me.PanelControl1.Controls.Add(Me.LabelControl52)
        Me.PanelControl1.Controls.Add(Me.textagreement)
        Me.PanelControl1.Controls.Add(Me.LabelControl51)
        Me.PanelControl1.Controls.Add(Me.TextDocument)
        Me.PanelControl1.Controls.Add(Me.LabelControl50)
        Me.PanelControl1.Controls.Add(Me.TextContainer)
        Me.PanelControl1.Controls.Add(Me.LabelControl49)
        Me.PanelControl1.Controls.Add(Me.LabelControl48)
        Me.PanelControl1.Controls.Add(Me.textofficecode)
        Me.PanelControl1.Controls.Add(Me.LabelOverCommited)
        Me.PanelControl1.Controls.Add(Me.LabelQtyOutError)
        Me.PanelControl1.Controls.Add(Me.btnconfirmation)
        Me.PanelControl1.Controls.Add(Me.btnexit)
        Me.PanelControl1.Controls.Add(Me.btnnew)
        Me.PanelControl1.Controls.Add(Me.btnsave)
        Me.PanelControl1.Controls.Add(Me.dropdownreports)
        Me.PanelControl1.Controls.Add(Me.LabelControl47)
        Me.PanelControl1.Controls.Add(Me.btnattach)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl46)
        Me.PanelControl1.Controls.Add(Me.TextCommitted)
        Me.PanelControl1.Controls.Add(Me.checkvin)
        Me.PanelControl1.Controls.Add(Me.textitemdescription)
        Me.PanelControl1.Controls.Add(Me.LabelControl43)
        Me.PanelControl1.Controls.Add(Me.LabelControl41)
        Me.PanelControl1.Controls.Add(Me.textbalance)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.TextEdit2)
        Me.PanelControl1.Controls.Add(Me.TextEdit3)
        Me.PanelControl1.Controls.Add(Me.LabelControl40)
        Me.PanelControl1.Controls.Add(Me.lookupsupplier)
        Me.PanelControl1.Controls.Add(Me.LabelControl39)
        Me.PanelControl1.Controls.Add(Me.textbondingnumber)
        Me.PanelControl1.Controls.Add(Me.LabelControl38)
        Me.PanelControl1.Controls.Add(Me.textquantity)
        Me.PanelControl1.Controls.Add(Me.LabelControl37)
        Me.PanelControl1.Controls.Add(Me.lookupBondedWhouse)
        Me.PanelControl1.Controls.Add(Me.LabelControl36)
        Me.PanelControl1.Controls.Add(Me.dateinvoicedate)
        Me.PanelControl1.Controls.Add(Me.textquantityout)
        Me.PanelControl1.Controls.Add(Me.LabelControl21)
        Me.PanelControl1.Controls.Add(Me.LabelControl20)
        Me.PanelControl1.Controls.Add(Me.LabelControl19)
        Me.PanelControl1.Controls.Add(Me.texteccode)
        Me.PanelControl1.Controls.Add(Me.LabelControl18)
        Me.PanelControl1.Controls.Add(Me.textcalculationmode)
        Me.PanelControl1.Controls.Add(Me.LabelControl17)
        Me.PanelControl1.Controls.Add(Me.textfreightcharges)
        Me.PanelControl1.Controls.Add(Me.LabelControl16)
        Me.PanelControl1.Controls.Add(Me.textlicencenumber)
        Me.PanelControl1.Controls.Add(Me.LabelControl15)
        Me.PanelControl1.Controls.Add(Me.textinvoicepage)
        Me.PanelControl1.Controls.Add(Me.textinvoicenumber)
        Me.PanelControl1.Controls.Add(Me.LabelControl14)
        Me.PanelControl1.Controls.Add(Me.textentrygroup)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.textentrycode)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.lookupprocedures)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.lookupcpc)
        Me.PanelControl1.Controls.Add(Me.lookupregimes)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.textdiscount)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.textadditionalcharges)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.lookupcountry)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.texttariffnumber)
        Me.PanelControl1.Controls.Add(Me.textassessmentdate)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.textassessmentnumber)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.lookuppackages)
        Me.PanelControl1.Controls.Add(Me.textentryno)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.textitemname)
        Me.PanelControl1.Controls.Add(Me.textrrd)
        Me.PanelControl1.Controls.Add(Me.textenvironmental)
        Me.PanelControl1.Controls.Add(Me.textgst)
        Me.PanelControl1.Controls.Add(Me.textimport)
        Me.PanelControl1.Controls.Add(Me.LabelControl91)
        Me.PanelControl1.Controls.Add(Me.textrrdexemptrate)
        Me.PanelControl1.Controls.Add(Me.textetexemptrate)
        Me.PanelControl1.Controls.Add(Me.textgstexemptrate)
        Me.PanelControl1.Controls.Add(Me.textidexemptrate)
        Me.PanelControl1.Controls.Add(Me.LabelControl75)
        Me.PanelControl1.Controls.Add(Me.textrrdrate)
        Me.PanelControl1.Controls.Add(Me.textetrate)
        Me.PanelControl1.Controls.Add(Me.textgstrate)
        Me.PanelControl1.Controls.Add(Me.textidrate)
        Me.PanelControl1.Controls.Add(Me.LabelControl63)
        Me.PanelControl1.Controls.Add(Me.LabelControl62)
        Me.PanelControl1.Controls.Add(Me.LabelControl61)
        Me.PanelControl1.Controls.Add(Me.LabelControl60)
        Me.PanelControl1.Controls.Add(Me.LabelControl59)
        Me.PanelControl1.Controls.Add(Me.textitemfob)
        Me.PanelControl1.Controls.Add(Me.LabelControl94)
        Me.PanelControl1.Controls.Add(Me.LabelControl89)
        Me.PanelControl1.Controls.Add(Me.LabelControl88)
        Me.PanelControl1.Controls.Add(Me.textsupplementaryqty)
        Me.PanelControl1.Controls.Add(Me.textsuppl_weight_unit)
        Me.PanelControl1.Controls.Add(Me.textsupplDescription)
        Me.PanelControl1.Controls.Add(Me.textsupplWeight)
        Me.PanelControl1.Controls.Add(Me.textnetweight)
        Me.PanelControl1.Controls.Add(Me.textgrossweight)
        Me.PanelControl1.Controls.Add(Me.textitemcost)
        Me.PanelControl1.Controls.Add(Me.textExchangeRate)
        Me.PanelControl1.Controls.Add(Me.lookupcurrency)
        Me.PanelControl1.Controls.Add(Me.textrepacking)
        Me.PanelControl1.Controls.Add(Me.textinvoicequantity)
        Me.PanelControl1.Controls.Add(Me.textstocknumber)
        Me.PanelControl1.Controls.Add(Me.LabelControl34)
        Me.PanelControl1.Controls.Add(Me.LabelControl33)
        Me.PanelControl1.Controls.Add(Me.LabelControl32)
        Me.PanelControl1.Controls.Add(Me.LabelControl31)
        Me.PanelControl1.Controls.Add(Me.LabelControl27)
        Me.PanelControl1.Controls.Add(Me.LabelControl26)
        Me.PanelControl1.Controls.Add(Me.LabelControl25)
        Me.PanelControl1.Controls.Add(Me.LabelControl24)
        Me.PanelControl1.Controls.Add(Me.LabelControl23)
        Me.PanelControl1.Controls.Add(Me.LabelControl22)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1246, 683)
        Me.PanelControl1.TabIndex = 0
        '
        'textalternate
        '
        Me.textalternate.EnterMoveNextControl = True
        Me.textalternate.Location = New System.Drawing.Point(1117, 13)
        Me.textalternate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textalternate.Name = "textalternate"
        Me.textalternate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textalternate.Properties.Appearance.Options.UseFont = True
        Me.textalternate.Properties.Mask.EditMask = "n0"
        Me.textalternate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textalternate.Properties.Mask.SaveLiteral = False
        Me.textalternate.Properties.ReadOnly = True
        Me.textalternate.Size = New System.Drawing.Size(61, 23)
        Me.textalternate.StyleController = Me.StyleController1
        Me.textalternate.TabIndex = 5
        Me.textalternate.TabStop = False
        '
        'StyleController1
        '
        Me.StyleController1.AppearanceFocused.BackColor = System.Drawing.Color.LemonChiffon
        Me.StyleController1.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StyleController1.AppearanceFocused.Options.UseBackColor = True
        Me.StyleController1.AppearanceFocused.Options.UseFont = True
        Me.StyleController1.AppearanceReadOnly.BackColor = System.Drawing.Color.Ivory
        Me.StyleController1.AppearanceReadOnly.Options.UseBackColor = True
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl53.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.Appearance.Options.UseForeColor = True
        Me.LabelControl53.Location = New System.Drawing.Point(943, 47)
        Me.LabelControl53.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl53.TabIndex = 250
        Me.LabelControl53.Text = "Wks/Group"
        '
        'LabelControl52
        '
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl52.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl52.Appearance.Options.UseFont = True
        Me.LabelControl52.Appearance.Options.UseForeColor = True
        Me.LabelControl52.Location = New System.Drawing.Point(941, 102)
        Me.LabelControl52.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl52.TabIndex = 249
        Me.LabelControl52.Text = "Agreement"
        '
        'textagreement
        '
        Me.textagreement.EnterMoveNextControl = True
        Me.textagreement.Location = New System.Drawing.Point(1060, 102)
        Me.textagreement.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textagreement.Name = "textagreement"
        Me.textagreement.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textagreement.Properties.Appearance.Options.UseFont = True
        Me.textagreement.Properties.Mask.EditMask = "n0"
        Me.textagreement.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textagreement.Properties.ReadOnly = True
        Me.textagreement.Size = New System.Drawing.Size(118, 23)
        Me.textagreement.StyleController = Me.StyleController1
        Me.textagreement.TabIndex = 8
        Me.textagreement.TabStop = False
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "Quantity Bonded is a required field."
        Me.DxValidationProvider1.SetValidationRule(Me.textagreement, ConditionValidationRule1)
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl51.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl51.Appearance.Options.UseFont = True
        Me.LabelControl51.Appearance.Options.UseForeColor = True
        Me.LabelControl51.Location = New System.Drawing.Point(13, 286)
        Me.LabelControl51.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(125, 16)
        Me.LabelControl51.TabIndex = 247
        Me.LabelControl51.Text = "Document Number"
        '
        'TextDocument
        '
        Me.TextDocument.EnterMoveNextControl = True
        Me.TextDocument.Location = New System.Drawing.Point(170, 281)
        Me.TextDocument.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextDocument.Name = "TextDocument"
        Me.TextDocument.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDocument.Properties.Appearance.Options.UseFont = True
        Me.TextDocument.Properties.Mask.EditMask = "n3"
        Me.TextDocument.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextDocument.Properties.ReadOnly = True
        Me.TextDocument.Size = New System.Drawing.Size(196, 23)
        Me.TextDocument.StyleController = Me.StyleController1
        Me.TextDocument.TabIndex = 246
        '
        'LabelControl50
        '
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl50.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.Appearance.Options.UseForeColor = True
        Me.LabelControl50.Location = New System.Drawing.Point(13, 257)
        Me.LabelControl50.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl50.Name = "LabelControl50"
    End Sub

End Class
