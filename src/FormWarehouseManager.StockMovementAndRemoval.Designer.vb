Partial Class FormWarehouseManager
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LabelControl50.Size = New System.Drawing.Size(123, 16)
        Me.LabelControl50.TabIndex = 245
        Me.LabelControl50.Text = "Container Number"
        Me.TextContainer.EnterMoveNextControl = True
        Me.TextContainer.Location = New System.Drawing.Point(170, 251)
        Me.TextContainer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextContainer.Name = "TextContainer"
        Me.TextContainer.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextContainer.Properties.Appearance.Options.UseFont = True
        Me.TextContainer.Properties.Mask.EditMask = "n3"
        Me.TextContainer.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextContainer.Properties.ReadOnly = True
        Me.TextContainer.Size = New System.Drawing.Size(196, 23)
        Me.TextContainer.StyleController = Me.StyleController1
        Me.TextContainer.TabIndex = 244
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl49.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Appearance.Options.UseForeColor = True
        Me.LabelControl49.Location = New System.Drawing.Point(14, 642)
        Me.LabelControl49.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(598, 18)
        Me.LabelControl49.TabIndex = 243
        Me.LabelControl49.Text = "Items on open entries will not show as committed until duties are calculated"
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl48.Appearance.Options.UseFont = True
        Me.LabelControl48.Appearance.Options.UseForeColor = True
        Me.LabelControl48.Location = New System.Drawing.Point(701, 105)
        Me.LabelControl48.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl48.TabIndex = 242
        Me.LabelControl48.Text = "Office Code"
        Me.textofficecode.EnterMoveNextControl = True
        Me.textofficecode.Location = New System.Drawing.Point(785, 101)
        Me.textofficecode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textofficecode.Name = "textofficecode"
        Me.textofficecode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textofficecode.Properties.Appearance.Options.UseFont = True
        Me.textofficecode.Properties.ReadOnly = True
        Me.textofficecode.Size = New System.Drawing.Size(146, 23)
        Me.textofficecode.StyleController = Me.StyleController1
        Me.textofficecode.TabIndex = 3
        Me.textofficecode.TabStop = False
        Me.LabelOverCommited.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOverCommited.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelOverCommited.Appearance.Options.UseFont = True
        Me.LabelOverCommited.Appearance.Options.UseForeColor = True
        Me.LabelOverCommited.Location = New System.Drawing.Point(288, 561)
        Me.LabelOverCommited.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelOverCommited.Name = "LabelOverCommited"
        Me.LabelOverCommited.Size = New System.Drawing.Size(134, 17)
        Me.LabelOverCommited.TabIndex = 240
        Me.LabelOverCommited.Text = ">>Over commited!"
        Me.LabelOverCommited.Visible = False
        Me.LabelQtyOutError.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQtyOutError.Appearance.ForeColor = System.Drawing.Color.DarkMagenta
        Me.LabelQtyOutError.Appearance.Options.UseFont = True
        Me.LabelQtyOutError.Appearance.Options.UseForeColor = True
        Me.LabelQtyOutError.Location = New System.Drawing.Point(45, 560)
        Me.LabelQtyOutError.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelQtyOutError.Name = "LabelQtyOutError"
        Me.LabelQtyOutError.Size = New System.Drawing.Size(58, 17)
        Me.LabelQtyOutError.TabIndex = 239
        Me.LabelQtyOutError.Text = "dbError"
        Me.LabelQtyOutError.Visible = False
        Me.btnconfirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnconfirmation.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnconfirmation.Appearance.Options.UseFont = True
        Me.btnconfirmation.Enabled = False
        Me.btnconfirmation.Location = New System.Drawing.Point(1127, 620)
        Me.btnconfirmation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnconfirmation.Name = "btnconfirmation"
        Me.btnconfirmation.Size = New System.Drawing.Size(57, 37)
        Me.btnconfirmation.TabIndex = 13
        Me.btnconfirmation.Text = "Conf. Receipt"
        Me.btnconfirmation.ToolTip = "Confirm receipt of items into Warehouse"
        Me.btnconfirmation.Visible = False
        Me.dropdownreports.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dropdownreports.Location = New System.Drawing.Point(699, 623)
        Me.dropdownreports.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dropdownreports.Name = "dropdownreports"
        Me.dropdownreports.Size = New System.Drawing.Size(169, 37)
        Me.dropdownreports.TabIndex = 17
        Me.dropdownreports.Text = "W/House Reports"
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl47.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.Appearance.Options.UseForeColor = True
        Me.LabelControl47.Location = New System.Drawing.Point(118, 507)
        Me.LabelControl47.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl47.TabIndex = 238
        Me.LabelControl47.Text = "Removed"
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.Appearance.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupControl2.Appearance.Options.UseFont = True
        Me.GroupControl2.Appearance.Options.UseForeColor = True
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.GridControl2)
        Me.GroupControl2.Location = New System.Drawing.Point(696, 170)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(542, 445)
        Me.GroupControl2.TabIndex = 15
        Me.GroupControl2.Text = "Stock Movement"
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GridLevelNode1.RelationName = "Level1"
        Me.GridControl2.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl2.Location = New System.Drawing.Point(2, 25)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(538, 418)
        Me.GridControl2.TabIndex = 13
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView2.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn28, Me.GridColumn38, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn42, Me.GridColumn34, Me.GridColumn35, Me.GridColumn40, Me.GridColumn39})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupCount = 1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn31, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn28.Caption = "Entry #"
        Me.GridColumn28.FieldName = "entry_no"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 1
        Me.GridColumn28.Width = 71
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Entry Type"
        Me.GridColumn38.FieldName = "declaration_type"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 6
        Me.GridColumn38.Width = 73
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Date"
        Me.GridColumn29.FieldName = "assessment_date"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 0
        Me.GridColumn29.Width = 118
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Created By"
        Me.GridColumn30.FieldName = "created_by"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Width = 159
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Status"
        Me.GridColumn31.FieldName = "entry_status"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Width = 159
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Consignee"
        Me.GridColumn32.FieldName = "consignee_name"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Width = 286
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Quantity"
        Me.GridColumn33.FieldName = "quantity"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.SummaryItem.DisplayFormat = "{0:n0}"
        Me.GridColumn33.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn33.Width = 93
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "App.No."
        Me.GridColumn42.FieldName = "assessment_no"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 2
        '
        'GridColumn34
        '
        Me.GridColumn34.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn34.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn34.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn34.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn34.Caption = "Pkg"
        Me.GridColumn34.FieldName = "package_code"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 3
        Me.GridColumn34.Width = 128
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Inv. Amount"
        Me.GridColumn35.FieldName = "invoice_amount"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Width = 139
        '
        'GridColumn40
        '
        Me.GridColumn40.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn40.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn40.Caption = "Removed"
        Me.GridColumn40.FieldName = "removed"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 4
        '
        'GridColumn39
        '
        Me.GridColumn39.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn39.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn39.Caption = "Committed"
        Me.GridColumn39.FieldName = "committed"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 5
        '
        'LabelControl46
        '
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl46.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl46.Appearance.Options.UseFont = True
        Me.LabelControl46.Appearance.Options.UseForeColor = True
        Me.LabelControl46.Location = New System.Drawing.Point(288, 507)
        Me.LabelControl46.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl46.TabIndex = 237
        Me.LabelControl46.Text = "Committed"
        Me.TextCommitted.EditValue = 0
        Me.TextCommitted.EnterMoveNextControl = True
        Me.TextCommitted.Location = New System.Drawing.Point(283, 529)
        Me.TextCommitted.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextCommitted.Name = "TextCommitted"
        Me.TextCommitted.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextCommitted.Properties.Appearance.Options.UseFont = True
        Me.TextCommitted.Properties.Appearance.Options.UseTextOptions = True
        Me.TextCommitted.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextCommitted.Properties.Mask.EditMask = "n0"
        Me.TextCommitted.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextCommitted.Properties.ReadOnly = True
        Me.TextCommitted.Size = New System.Drawing.Size(84, 23)
        Me.TextCommitted.StyleController = Me.StyleController1
        Me.TextCommitted.TabIndex = 236
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "Quantity Bonded is a required field."
        Me.DxValidationProvider1.SetValidationRule(Me.TextCommitted, ConditionValidationRule3)
        Me.checkvin.Location = New System.Drawing.Point(699, 138)
        Me.checkvin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkvin.Name = "checkvin"
        Me.checkvin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkvin.Properties.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.checkvin.Properties.Appearance.Options.UseFont = True
        Me.checkvin.Properties.Appearance.Options.UseForeColor = True
        Me.checkvin.Properties.Caption = "Vin # Required"
        Me.checkvin.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkvin.Properties.ReadOnly = True
        Me.checkvin.Size = New System.Drawing.Size(232, 22)
        Me.checkvin.TabIndex = 235
        Me.checkvin.Visible = False
        Me.textitemdescription.EnterMoveNextControl = True
        Me.textitemdescription.Location = New System.Drawing.Point(170, 42)
        Me.textitemdescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textitemdescription.Name = "textitemdescription"
        Me.textitemdescription.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.textitemdescription.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textitemdescription.Properties.Appearance.Options.UseBackColor = True
        Me.textitemdescription.Properties.Appearance.Options.UseFont = True
        Me.textitemdescription.Properties.ReadOnly = True
        Me.textitemdescription.Size = New System.Drawing.Size(502, 23)
        Me.textitemdescription.StyleController = Me.StyleController1
        Me.textitemdescription.TabIndex = 15
        Me.textitemdescription.ToolTip = "Supplementary description if required by the tariff"
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl43.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Appearance.Options.UseForeColor = True
        Me.LabelControl43.Location = New System.Drawing.Point(13, 46)
        Me.LabelControl43.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl43.TabIndex = 234
        Me.LabelControl43.Text = "Description"
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Appearance.Options.UseForeColor = True
        Me.LabelControl41.Location = New System.Drawing.Point(199, 508)
        Me.LabelControl41.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl41.TabIndex = 233
        Me.LabelControl41.Text = "Remaining"
        Me.textbalance.EnterMoveNextControl = True
        Me.textbalance.Location = New System.Drawing.Point(194, 528)
        Me.textbalance.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textbalance.Name = "textbalance"
        Me.textbalance.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbalance.Properties.Appearance.Options.UseFont = True
        Me.textbalance.Properties.Appearance.Options.UseTextOptions = True
        Me.textbalance.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textbalance.Properties.Mask.EditMask = "n0"
        Me.textbalance.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textbalance.Properties.ReadOnly = True
        Me.textbalance.Size = New System.Drawing.Size(83, 23)
        Me.textbalance.StyleController = Me.StyleController1
        Me.textbalance.TabIndex = 12
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "Quantity Bonded is a required field."
        Me.DxValidationProvider1.SetValidationRule(Me.textbalance, ConditionValidationRule4)
        Me.TextEdit1.Location = New System.Drawing.Point(574, 528)
        Me.TextEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit1.Properties.Mask.EditMask = "c"
        Me.TextEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Size = New System.Drawing.Size(96, 25)
        Me.TextEdit1.StyleController = Me.StyleController1
        Me.TextEdit1.TabIndex = 230
        Me.TextEdit1.TabStop = False
        Me.TextEdit2.EnterMoveNextControl = True
        Me.TextEdit2.Location = New System.Drawing.Point(490, 528)
        Me.TextEdit2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.Mask.EditMask = "P"
        Me.TextEdit2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Size = New System.Drawing.Size(77, 25)
        Me.TextEdit2.StyleController = Me.StyleController1
        Me.TextEdit2.TabIndex = 229
        Me.TextEdit2.TabStop = False
        Me.TextEdit3.Location = New System.Drawing.Point(430, 528)
        Me.TextEdit3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.ReadOnly = True
        Me.TextEdit3.Size = New System.Drawing.Size(52, 25)
        Me.TextEdit3.StyleController = Me.StyleController1
        Me.TextEdit3.TabIndex = 228
        Me.TextEdit3.TabStop = False
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Appearance.Options.UseForeColor = True
        Me.LabelControl40.Location = New System.Drawing.Point(395, 528)
        Me.LabelControl40.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(27, 16)
        Me.LabelControl40.TabIndex = 231
        Me.LabelControl40.Text = "EXC"
        Me.lookupsupplier.EnterMoveNextControl = True
        Me.lookupsupplier.Location = New System.Drawing.Point(170, 162)
        Me.lookupsupplier.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupsupplier.Name = "lookupsupplier"
        Me.lookupsupplier.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupsupplier.Properties.Appearance.Options.UseFont = True
        Me.lookupsupplier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupsupplier.Properties.NullText = ""
        Me.lookupsupplier.Properties.ReadOnly = True
        Me.lookupsupplier.Size = New System.Drawing.Size(195, 23)
        Me.lookupsupplier.StyleController = Me.StyleController1
        Me.lookupsupplier.TabIndex = 20
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.lookupsupplier, ConditionValidationRule5)
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseForeColor = True
        Me.LabelControl39.Location = New System.Drawing.Point(13, 170)
        Me.LabelControl39.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl39.TabIndex = 226
        Me.LabelControl39.Text = "Supplier"
        Me.textbondingnumber.EnterMoveNextControl = True
        Me.textbondingnumber.Location = New System.Drawing.Point(1060, 73)
        Me.textbondingnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textbondingnumber.Name = "textbondingnumber"
        Me.textbondingnumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbondingnumber.Properties.Appearance.Options.UseFont = True
        Me.textbondingnumber.Properties.Mask.EditMask = "n0"
        Me.textbondingnumber.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textbondingnumber.Properties.ReadOnly = True
        Me.textbondingnumber.Size = New System.Drawing.Size(118, 23)
        Me.textbondingnumber.StyleController = Me.StyleController1
        Me.textbondingnumber.TabIndex = 7
        Me.textbondingnumber.TabStop = False
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "Quantity Bonded is a required field."
        Me.DxValidationProvider1.SetValidationRule(Me.textbondingnumber, ConditionValidationRule6)
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseForeColor = True
        Me.LabelControl38.Location = New System.Drawing.Point(943, 76)
        Me.LabelControl38.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl38.TabIndex = 224
        Me.LabelControl38.Text = "Control #"
        Me.textquantity.EditValue = "0"
        Me.textquantity.EnterMoveNextControl = True
        Me.textquantity.Location = New System.Drawing.Point(283, 591)
        Me.textquantity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textquantity.Name = "textquantity"
        Me.textquantity.Properties.Appearance.BackColor = System.Drawing.Color.Bisque
        Me.textquantity.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textquantity.Properties.Appearance.Options.UseBackColor = True
        Me.textquantity.Properties.Appearance.Options.UseFont = True
        Me.textquantity.Properties.Appearance.Options.UseTextOptions = True
        Me.textquantity.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textquantity.Properties.Mask.EditMask = "n0"
        Me.textquantity.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textquantity.Size = New System.Drawing.Size(83, 24)
        Me.textquantity.TabIndex = 1
        Me.textquantity.TabStop = False
        Me.textquantity.ToolTip = "Enter the quantity to be placed on the current entry"
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.ForeColor = System.Drawing.Color.IndianRed
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseForeColor = True
        Me.LabelControl37.Location = New System.Drawing.Point(212, 597)
        Me.LabelControl37.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(59, 17)
        Me.LabelControl37.TabIndex = 222
        Me.LabelControl37.Text = "Remove"
        Me.lookupBondedWhouse.EnterMoveNextControl = True
        Me.lookupBondedWhouse.Location = New System.Drawing.Point(108, 458)
        Me.lookupBondedWhouse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupBondedWhouse.Name = "lookupBondedWhouse"
        Me.lookupBondedWhouse.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupBondedWhouse.Properties.Appearance.Options.UseFont = True
        Me.lookupBondedWhouse.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupBondedWhouse.Properties.NullText = ""
        Me.lookupBondedWhouse.Properties.ReadOnly = True
        Me.lookupBondedWhouse.Size = New System.Drawing.Size(258, 23)
        Me.lookupBondedWhouse.StyleController = Me.StyleController1
        Me.lookupBondedWhouse.TabIndex = 11
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.lookupBondedWhouse, ConditionValidationRule7)
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseForeColor = True
        Me.LabelControl36.Location = New System.Drawing.Point(13, 463)
        Me.LabelControl36.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl36.TabIndex = 219
        Me.LabelControl36.Text = "Warehouse"
        Me.dateinvoicedate.EditValue = Nothing
        Me.dateinvoicedate.Location = New System.Drawing.Point(170, 222)
        Me.dateinvoicedate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dateinvoicedate.Name = "dateinvoicedate"
        Me.dateinvoicedate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateinvoicedate.Properties.Appearance.Options.UseFont = True
        Me.dateinvoicedate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateinvoicedate.Properties.ReadOnly = True
        Me.dateinvoicedate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dateinvoicedate.Size = New System.Drawing.Size(197, 23)
        Me.dateinvoicedate.StyleController = Me.StyleController1
        Me.dateinvoicedate.TabIndex = 32
        Me.textquantityout.EnterMoveNextControl = True
        Me.textquantityout.Location = New System.Drawing.Point(110, 529)
        Me.textquantityout.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textquantityout.Name = "textquantityout"
        Me.textquantityout.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textquantityout.Properties.Appearance.Options.UseFont = True
        Me.textquantityout.Properties.Appearance.Options.UseTextOptions = True
        Me.textquantityout.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textquantityout.Properties.Mask.EditMask = "n0"
        Me.textquantityout.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textquantityout.Properties.ReadOnly = True
        Me.textquantityout.Size = New System.Drawing.Size(78, 23)
        Me.textquantityout.StyleController = Me.StyleController1
        Me.textquantityout.TabIndex = 11
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(98, 198)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl21.TabIndex = 216
        Me.LabelControl21.Text = "/ Page #"
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(511, 79)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(29, 16)
        Me.LabelControl20.TabIndex = 215
        Me.LabelControl20.Text = "CPC"
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(13, 229)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    End Sub

End Class
