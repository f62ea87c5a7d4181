Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart25()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        '
        'LabelControl201
        '
        Me.LabelControl201.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl201.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl201.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl201.Appearance.Options.UseFont = True
        Me.LabelControl201.Appearance.Options.UseForeColor = True
        Me.LabelControl201.Location = New System.Drawing.Point(952, 12)
        Me.LabelControl201.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl201.Name = "LabelControl201"
        Me.LabelControl201.Size = New System.Drawing.Size(21, 22)
        Me.LabelControl201.TabIndex = 205
        Me.LabelControl201.Text = "% "
        '
        'LabelControl200
        '
        Me.LabelControl200.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl200.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl200.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.LabelControl200.Appearance.Options.UseFont = True
        Me.LabelControl200.Appearance.Options.UseForeColor = True
        Me.LabelControl200.Location = New System.Drawing.Point(772, 17)
        Me.LabelControl200.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl200.Name = "LabelControl200"
        Me.LabelControl200.Size = New System.Drawing.Size(138, 16)
        Me.LabelControl200.TabIndex = 204
        Me.LabelControl200.Text = "Flag variations over "
        '
        'TextFlagVariation
        '
        Me.TextFlagVariation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextFlagVariation.EditValue = 9
        Me.TextFlagVariation.EnterMoveNextControl = True
        Me.TextFlagVariation.Location = New System.Drawing.Point(915, 10)
        Me.TextFlagVariation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextFlagVariation.Name = "TextFlagVariation"
        Me.TextFlagVariation.Properties.Appearance.BackColor = System.Drawing.Color.LightSalmon
        Me.TextFlagVariation.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextFlagVariation.Properties.Appearance.Options.UseBackColor = True
        Me.TextFlagVariation.Properties.Appearance.Options.UseFont = True
        Me.TextFlagVariation.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LightSalmon
        Me.TextFlagVariation.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextFlagVariation.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.Ivory
        Me.TextFlagVariation.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.TextFlagVariation.Properties.DisplayFormat.FormatString = "n1"
        Me.TextFlagVariation.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextFlagVariation.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextFlagVariation.Size = New System.Drawing.Size(30, 25)
        Me.TextFlagVariation.TabIndex = 203
        Me.TextFlagVariation.ToolTip = "Flag previous cost variation percentage plus or minus"
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TextFlagVariation, ConditionValidationRule1)
        '
        'btncostselectall
        '
        Me.btncostselectall.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btncostselectall.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncostselectall.Appearance.Options.UseFont = True
        Me.btncostselectall.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btncostselectall.Location = New System.Drawing.Point(708, 2)
        Me.btncostselectall.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncostselectall.Name = "btncostselectall"
        Me.btncostselectall.Size = New System.Drawing.Size(12, 37)
        Me.btncostselectall.TabIndex = 183
        Me.btncostselectall.Text = "Select all Items"
        Me.btncostselectall.Visible = False
        '
        'textselectedinvoice
        '
        Me.textselectedinvoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.textselectedinvoice.Location = New System.Drawing.Point(1202, 11)
        Me.textselectedinvoice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textselectedinvoice.Name = "textselectedinvoice"
        Me.textselectedinvoice.Properties.ReadOnly = True
        Me.textselectedinvoice.Size = New System.Drawing.Size(134, 22)
        Me.textselectedinvoice.TabIndex = 191
        '
        'btnPivotCost
        '
        Me.btnPivotCost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPivotCost.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPivotCost.Appearance.Options.UseFont = True
        Me.btnPivotCost.Appearance.Options.UseTextOptions = True
        Me.btnPivotCost.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnPivotCost.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnPivotCost.ImageIndex = 4
        Me.btnPivotCost.ImageList = Me.ImageCollection2
        Me.btnPivotCost.Location = New System.Drawing.Point(171, 5)
        Me.btnPivotCost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnPivotCost.Name = "btnPivotCost"
        Me.btnPivotCost.Size = New System.Drawing.Size(152, 37)
        Me.btnPivotCost.TabIndex = 201
        Me.btnPivotCost.Text = "Cost Detail"
        '
        'btngenerate
        '
        Me.btngenerate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btngenerate.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngenerate.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btngenerate.Appearance.Options.UseFont = True
        Me.btngenerate.Appearance.Options.UseForeColor = True
        Me.btngenerate.Appearance.Options.UseTextOptions = True
        Me.btngenerate.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btngenerate.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btngenerate.Location = New System.Drawing.Point(979, 4)
        Me.btngenerate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btngenerate.Name = "btngenerate"
        Me.btngenerate.Size = New System.Drawing.Size(100, 37)
        Me.btngenerate.TabIndex = 182
        Me.btngenerate.Text = "Analyze Price Changes"
        '
        'btnclosecostings
        '
        Me.btnclosecostings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnclosecostings.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclosecostings.Appearance.Options.UseFont = True
        Me.btnclosecostings.Location = New System.Drawing.Point(1156, 1)
        Me.btnclosecostings.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclosecostings.Name = "btnclosecostings"
        Me.btnclosecostings.Size = New System.Drawing.Size(42, 18)
        Me.btnclosecostings.TabIndex = 84
        Me.btnclosecostings.Text = "&Close Costings Panel"
        Me.btnclosecostings.Visible = False
        '
        'LabelControl166
        '
        Me.LabelControl166.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl166.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl166.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl166.Appearance.Options.UseFont = True
        Me.LabelControl166.Appearance.Options.UseForeColor = True
        Me.LabelControl166.Location = New System.Drawing.Point(1085, 17)
        Me.LabelControl166.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl166.Name = "LabelControl166"
        Me.LabelControl166.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl166.TabIndex = 190
        Me.LabelControl166.Text = "Selected Invoice "
        '
        'btnclearselections
        '
        Me.btnclearselections.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnclearselections.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclearselections.Appearance.Options.UseFont = True
        Me.btnclearselections.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnclearselections.Location = New System.Drawing.Point(730, 2)
        Me.btnclearselections.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclearselections.Name = "btnclearselections"
        Me.btnclearselections.Size = New System.Drawing.Size(14, 37)
        Me.btnclearselections.TabIndex = 184
        Me.btnclearselections.Text = "Clear Selections"
        Me.btnclearselections.Visible = False
        '
        'btnPOS
        '
        Me.btnPOS.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPOS.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPOS.Appearance.Options.UseFont = True
        Me.btnPOS.Appearance.Options.UseTextOptions = True
        Me.btnPOS.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnPOS.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnPOS.Location = New System.Drawing.Point(498, 5)
        Me.btnPOS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnPOS.Name = "btnPOS"
        Me.btnPOS.Size = New System.Drawing.Size(163, 37)
        Me.btnPOS.TabIndex = 197
        Me.btnPOS.Text = "Export to POS"
        '
        'btninvoicecostings
        '
        Me.btninvoicecostings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btninvoicecostings.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btninvoicecostings.Appearance.Options.UseFont = True
        Me.btninvoicecostings.Appearance.Options.UseTextOptions = True
        Me.btninvoicecostings.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btninvoicecostings.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btninvoicecostings.ImageIndex = 53
        Me.btninvoicecostings.ImageList = Me.ImageCollection2
        Me.btninvoicecostings.Location = New System.Drawing.Point(7, 5)
        Me.btninvoicecostings.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btninvoicecostings.Name = "btninvoicecostings"
        Me.btninvoicecostings.Size = New System.Drawing.Size(152, 37)
        Me.btninvoicecostings.TabIndex = 189
        Me.btninvoicecostings.Text = "Add Costs after Customs"
        '
        'GroupControl14
        '
        Me.GroupControl14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl14.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl14.AppearanceCaption.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupControl14.AppearanceCaption.Options.UseFont = True
        Me.GroupControl14.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl14.Controls.Add(Me.CostSheetItemsControl)
        Me.GroupControl14.Location = New System.Drawing.Point(5, 7)
        Me.GroupControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(1353, 608)
        Me.GroupControl14.TabIndex = 187
        Me.GroupControl14.Text = "Cost Sheet"
        '
        'CostSheetItemsControl
        '
        Me.CostSheetItemsControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CostSheetItemsControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CostSheetItemsControl.Location = New System.Drawing.Point(6, 30)
        Me.CostSheetItemsControl.MainView = Me.GridView11
        Me.CostSheetItemsControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CostSheetItemsControl.Name = "CostSheetItemsControl"
        Me.CostSheetItemsControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.CostSheetItemsControl.Size = New System.Drawing.Size(1342, 571)
        Me.CostSheetItemsControl.TabIndex = 3
        Me.CostSheetItemsControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView11})
        '
        'GridView11
        '
        Me.GridView11.Appearance.Empty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView11.Appearance.Empty.Options.UseBackColor = True
        Me.GridView11.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView11.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView11.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView11.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView11.Appearance.GroupRow.BackColor = System.Drawing.Color.Ivory
        Me.GridView11.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView11.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView11.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView11.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView11.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView11.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView11.Appearance.Row.Options.UseFont = True
        Me.GridView11.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn89, Me.GridColumn90, Me.GridColumn91, Me.GridColumn92, Me.GridColumn93, Me.GridColumn94, Me.GridColumn95, Me.GridColumn96, Me.GridColumn97, Me.GridColumn98, Me.GridColumn99, Me.GridColumn100, Me.GridColumn101, Me.GridColumn102, Me.GridColumn103, Me.GridColumn104, Me.GridColumn127, Me.GridColumn128, Me.GridColumn181, Me.GridColumn182, Me.GridColumn184, Me.GridColumn213, Me.GridColumn185, Me.GridColumn186, Me.GridColumn183, Me.GridColumn187, Me.GridColumn188, Me.GridColumn189, Me.GridColumn191, Me.GridColumn214, Me.GridColumn190, Me.GridColumn203, Me.GridColumn204, Me.GridColumn205, Me.GridColumn206, Me.GridColumn207, Me.GridColumn215, Me.GridColumn216, Me.GridColumn217, Me.GridColumn218, Me.GridColumn233})
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.LightCyan
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.ApplyToRow = True
        StyleFormatCondition2.Column = Me.GridColumn190
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "Y"
        StyleFormatCondition3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        StyleFormatCondition3.Appearance.Options.UseBackColor = True
        StyleFormatCondition3.Column = Me.GridColumn217
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Greater
        StyleFormatCondition3.Value1 = 0
        StyleFormatCondition4.Appearance.BackColor = System.Drawing.Color.Bisque
        StyleFormatCondition4.Appearance.Options.UseBackColor = True
        StyleFormatCondition4.ApplyToRow = True
        StyleFormatCondition4.Column = Me.GridColumn216
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition4.Value1 = "Y"
        Me.GridView11.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition2, StyleFormatCondition3, StyleFormatCondition4})
        Me.GridView11.GridControl = Me.CostSheetItemsControl
        Me.GridView11.GroupCount = 1
        Me.GridView11.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "quantity", Me.GridColumn91, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "invoice_amount", Me.GridColumn93, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "gross_weight", Me.GridColumn102, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "net_weight", Me.GridColumn103, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "id_taxes", Me.GridColumn182, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "gst_taxes", Me.GridColumn183, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "shipment_cost", Me.GridColumn188, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "cif_value", Me.GridColumn128, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "et_taxes", Me.GridColumn185, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "local_cost_global", Me.GridColumn186, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "local_cost_item", Me.GridColumn187, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "rrd_taxes", Me.GridColumn184, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "excise_taxes", Me.GridColumn213, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "freight", Me.GridColumn181, "")})
        Me.GridView11.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GridView11.Name = "GridView11"
        Me.GridView11.OptionsView.ColumnAutoWidth = False
        Me.GridView11.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView11.OptionsView.ShowFooter = True
        Me.GridView11.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn97, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn89
        '
        Me.GridColumn89.Caption = "Line #"
        Me.GridColumn89.FieldName = "line_number"
        Me.GridColumn89.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn89.Name = "GridColumn89"
        Me.GridColumn89.OptionsColumn.AllowEdit = False
        Me.GridColumn89.Visible = True
        Me.GridColumn89.VisibleIndex = 0
        Me.GridColumn89.Width = 52
        '
        'GridColumn90
        '
        Me.GridColumn90.Caption = "Stock Number"
        Me.GridColumn90.FieldName = "stock_no"
        Me.GridColumn90.Name = "GridColumn90"
        Me.GridColumn90.OptionsColumn.AllowEdit = False
        Me.GridColumn90.Visible = True
        Me.GridColumn90.VisibleIndex = 3
        Me.GridColumn90.Width = 101
        '
        'GridColumn91
        '
        Me.GridColumn91.Caption = "Quantity"
        Me.GridColumn91.FieldName = "quantity"
        Me.GridColumn91.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn91.Name = "GridColumn91"
        Me.GridColumn91.OptionsColumn.AllowEdit = False
        Me.GridColumn91.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn91.Visible = True
        Me.GridColumn91.VisibleIndex = 2
        Me.GridColumn91.Width = 67
        '
        'GridColumn92
        '
        Me.GridColumn92.Caption = "Item Description"
        Me.GridColumn92.FieldName = "description"
        Me.GridColumn92.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn92.Name = "GridColumn92"
        Me.GridColumn92.OptionsColumn.AllowEdit = False
        Me.GridColumn92.Visible = True
        Me.GridColumn92.VisibleIndex = 1
        Me.GridColumn92.Width = 173
        '
        'GridColumn93
        '
        Me.GridColumn93.Caption = "Invoice Price"
        Me.GridColumn93.FieldName = "invoice_amount"
        Me.GridColumn93.Name = "GridColumn93"
        Me.GridColumn93.OptionsColumn.AllowEdit = False
        Me.GridColumn93.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn93.Visible = True
        Me.GridColumn93.VisibleIndex = 5
        Me.GridColumn93.Width = 81
        '
        'GridColumn94
        '
        Me.GridColumn94.Caption = "Regime"
        Me.GridColumn94.FieldName = "regime_code"
        Me.GridColumn94.Name = "GridColumn94"
        Me.GridColumn94.OptionsColumn.AllowEdit = False
        Me.GridColumn94.Width = 53
        '
        'GridColumn95
        '
        Me.GridColumn95.Caption = "Tariff #"
        Me.GridColumn95.FieldName = "tariff_no"
        Me.GridColumn95.Name = "GridColumn95"
        Me.GridColumn95.OptionsColumn.AllowEdit = False
        Me.GridColumn95.Width = 64
        '
        'GridColumn96
        '
        Me.GridColumn96.Caption = "Cty Code"
        Me.GridColumn96.FieldName = "country_code"
        Me.GridColumn96.Name = "GridColumn96"
        Me.GridColumn96.OptionsColumn.AllowEdit = False
        Me.GridColumn96.Width = 64
        '
        'GridColumn97
        '
        Me.GridColumn97.Caption = "Part"
        Me.GridColumn97.FieldName = "entry_code"
        Me.GridColumn97.Name = "GridColumn97"
        Me.GridColumn97.OptionsColumn.AllowEdit = False
        Me.GridColumn97.Width = 64
        '
        'GridColumn98
        '
        Me.GridColumn98.Caption = "Group ID"
        Me.GridColumn98.FieldName = "entry_group"
        Me.GridColumn98.Name = "GridColumn98"
        Me.GridColumn98.OptionsColumn.AllowEdit = False
        Me.GridColumn98.Width = 70
        '
        'GridColumn99
        '
        Me.GridColumn99.Caption = "Vin Required"
        Me.GridColumn99.FieldName = "vin_required"
        Me.GridColumn99.Name = "GridColumn99"
        Me.GridColumn99.OptionsColumn.AllowEdit = False
        '
        'GridColumn100
        '
        Me.GridColumn100.Caption = "Alternate Gp."
        Me.GridColumn100.FieldName = "alternate_group"
        Me.GridColumn100.Name = "GridColumn100"
        Me.GridColumn100.OptionsColumn.AllowEdit = False
        Me.GridColumn100.Width = 53
        '
        'GridColumn101
        '
        Me.GridColumn101.Caption = "Invoice"
        Me.GridColumn101.FieldName = "invoice_number"
        Me.GridColumn101.Name = "GridColumn101"
        Me.GridColumn101.OptionsColumn.AllowEdit = False
        Me.GridColumn101.Visible = True
        Me.GridColumn101.VisibleIndex = 4
        Me.GridColumn101.Width = 53
        '
        'GridColumn102
        '
        Me.GridColumn102.Caption = "Gr. Weight"
        Me.GridColumn102.FieldName = "gross_weight"
        Me.GridColumn102.Name = "GridColumn102"
        Me.GridColumn102.OptionsColumn.AllowFocus = False
        Me.GridColumn102.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn102.Width = 53
        '
        'GridColumn103
        '
        Me.GridColumn103.Caption = "Net Weight"
        Me.GridColumn103.FieldName = "net_weight"
        Me.GridColumn103.Name = "GridColumn103"
        Me.GridColumn103.OptionsColumn.AllowEdit = False
        Me.GridColumn103.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn103.Width = 53
        '
        'GridColumn104
        '
        Me.GridColumn104.Caption = "Agreement"
        Me.GridColumn104.FieldName = "natl_status"
        Me.GridColumn104.Name = "GridColumn104"
        Me.GridColumn104.OptionsColumn.AllowEdit = False
        Me.GridColumn104.Width = 70
        '
        'GridColumn127
        '
        Me.GridColumn127.Caption = "Include"
        Me.GridColumn127.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn127.FieldName = "selected"
        Me.GridColumn127.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn127.Name = "GridColumn127"
        Me.GridColumn127.Width = 56
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'GridColumn128
        '
        Me.GridColumn128.Caption = "CIF Value"
        Me.GridColumn128.FieldName = "cif_value"
        Me.GridColumn128.Name = "GridColumn128"
        Me.GridColumn128.OptionsColumn.AllowEdit = False
        Me.GridColumn128.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn128.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn128.Visible = True
        Me.GridColumn128.VisibleIndex = 6
        '
        'GridColumn181
        '
        Me.GridColumn181.Caption = "freight"
        Me.GridColumn181.FieldName = "freight"
        Me.GridColumn181.Name = "GridColumn181"
        Me.GridColumn181.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn181.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn181.Visible = True
        Me.GridColumn181.VisibleIndex = 7
        '
        'GridColumn182
        '
        Me.GridColumn182.Caption = "Impt Duty"
        Me.GridColumn182.FieldName = "id_taxes"
        Me.GridColumn182.Name = "GridColumn182"
        Me.GridColumn182.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn182.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn182.Visible = True
        Me.GridColumn182.VisibleIndex = 8
        '
        'GridColumn184
        '
        Me.GridColumn184.Caption = "RRD"
        Me.GridColumn184.FieldName = "rrd_taxes"
        Me.GridColumn184.Name = "GridColumn184"
        Me.GridColumn184.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn184.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn184.Visible = True
        Me.GridColumn184.VisibleIndex = 9
        '
        'GridColumn213
        '
        Me.GridColumn213.Caption = "Excise"
        Me.GridColumn213.FieldName = "excise_taxes"
        Me.GridColumn213.Name = "GridColumn213"
        Me.GridColumn213.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn213.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn213.Visible = True
        Me.GridColumn213.VisibleIndex = 10
        '
        'GridColumn185
        '
        Me.GridColumn185.Caption = "ET"
        Me.GridColumn185.FieldName = "et_taxes"
        Me.GridColumn185.Name = "GridColumn185"
        Me.GridColumn185.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn185.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn185.Visible = True
        Me.GridColumn185.VisibleIndex = 11
        '
        'GridColumn186
        '
        Me.GridColumn186.Caption = "Addl Cost "
        Me.GridColumn186.FieldName = "local_cost_global"
        Me.GridColumn186.Name = "GridColumn186"
        Me.GridColumn186.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn186.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn186.Visible = True
        Me.GridColumn186.VisibleIndex = 13
        '
        'GridColumn183
        '
        Me.GridColumn183.Caption = "GST"
        Me.GridColumn183.FieldName = "gst_taxes"
        Me.GridColumn183.Name = "GridColumn183"
        Me.GridColumn183.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn183.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn183.Visible = True
        Me.GridColumn183.VisibleIndex = 12
        '
        'GridColumn187
        '
        Me.GridColumn187.Caption = "Addl Item Cost"
        Me.GridColumn187.FieldName = "local_cost_item"
        Me.GridColumn187.Name = "GridColumn187"
        Me.GridColumn187.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn187.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn187.Visible = True
        Me.GridColumn187.VisibleIndex = 14
        '
        'GridColumn188
        '
        Me.GridColumn188.Caption = "Shipmt Cost"
        Me.GridColumn188.FieldName = "shipment_cost"
        Me.GridColumn188.Name = "GridColumn188"
        Me.GridColumn188.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn188.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn188.Visible = True
        Me.GridColumn188.VisibleIndex = 15
        '
        'GridColumn189
        '
        Me.GridColumn189.Caption = "Unit Cost"
        Me.GridColumn189.FieldName = "unit_cost"
        Me.GridColumn189.Name = "GridColumn189"
        Me.GridColumn189.Visible = True
        Me.GridColumn189.VisibleIndex = 16
        '
        'GridColumn191
        '
        Me.GridColumn191.Caption = "W/O GST"
        Me.GridColumn191.FieldName = "unit_less_gst"
        Me.GridColumn191.Name = "GridColumn191"
        Me.GridColumn191.Visible = True
        Me.GridColumn191.VisibleIndex = 17
        '
        'GridColumn214
        '
        Me.GridColumn214.Caption = "Last Cost"
        Me.GridColumn214.DisplayFormat.FormatString = "n2"
        Me.GridColumn214.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn214.FieldName = "local_cost"
        Me.GridColumn214.Name = "GridColumn214"
        Me.GridColumn214.Visible = True
        Me.GridColumn214.VisibleIndex = 19
        '
        'GridColumn203
        '
        Me.GridColumn203.Caption = "Each"
        Me.GridColumn203.FieldName = "each_less_gst"
        Me.GridColumn203.Name = "GridColumn203"
        '
        'GridColumn204
        '
        Me.GridColumn204.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn204.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn204.Caption = "#/Case"
        Me.GridColumn204.FieldName = "stock_quantity"
        Me.GridColumn204.Name = "GridColumn204"
        '
        'GridColumn205
        '
        Me.GridColumn205.Caption = "Items"
        Me.GridColumn205.FieldName = "packages"
        Me.GridColumn205.Name = "GridColumn205"
        '
        'GridColumn206
        '
        Me.GridColumn206.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn206.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn206.Caption = "PkgCode"
        Me.GridColumn206.FieldName = "package_code"
        Me.GridColumn206.Name = "GridColumn206"
        '
        'GridColumn207
        '
        Me.GridColumn207.Caption = "VIN"
        Me.GridColumn207.FieldName = "vin_number"
        Me.GridColumn207.Name = "GridColumn207"
        '
        'GridColumn215
        '
        Me.GridColumn215.Caption = "Prev US$ Cost"
        Me.GridColumn215.DisplayFormat.FormatString = "c2"
        Me.GridColumn215.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn215.FieldName = "foreign_cost"
        Me.GridColumn215.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn215.Name = "GridColumn215"
        Me.GridColumn215.Visible = True
        Me.GridColumn215.VisibleIndex = 20
        '
        'GridColumn218
        '
        Me.GridColumn218.Caption = "Net $US ea"
        Me.GridColumn218.DisplayFormat.FormatString = "n2"
        Me.GridColumn218.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn218.FieldName = "net_us_each"
        Me.GridColumn218.Name = "GridColumn218"
        Me.GridColumn218.ToolTip = "Supplier close inclusive of discount and additional charges"
        Me.GridColumn218.Visible = True
        Me.GridColumn218.VisibleIndex = 22
        '
        'GridColumn233
        '
        Me.GridColumn233.Caption = "Stock Adjusted Cost"
        Me.GridColumn233.FieldName = "stk_adjusted_cost"
        Me.GridColumn233.Name = "GridColumn233"
        Me.GridColumn233.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn233.Visible = True
        Me.GridColumn233.VisibleIndex = 18
        '
        'CostingPanel
        '
        Me.CostingPanel.Controls.Add(Me.ControlContainer5)
        Me.CostingPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.CostingPanel.FloatVertical = True
        Me.CostingPanel.ID = New System.Guid("001a69b8-3a2a-4481-88e4-204027981118")
        Me.CostingPanel.Location = New System.Drawing.Point(1, 7)
        Me.CostingPanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CostingPanel.Name = "CostingPanel"
        Me.CostingPanel.Options.ShowAutoHideButton = False
        Me.CostingPanel.Options.ShowCloseButton = False
        Me.CostingPanel.Options.ShowMaximizeButton = False
        Me.CostingPanel.Size = New System.Drawing.Size(1301, 603)
        Me.CostingPanel.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Right
        Me.CostingPanel.Text = "Costings / Cost Sheet Management"
        '
        'ControlContainer5
        '
        Me.ControlContainer5.Controls.Add(Me.GroupControl7)
        Me.ControlContainer5.Location = New System.Drawing.Point(3, 31)
        Me.ControlContainer5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ControlContainer5.Name = "ControlContainer5"
        Me.ControlContainer5.Size = New System.Drawing.Size(1500, 647)
        Me.ControlContainer5.TabIndex = 0
        '
        'GroupControl7
        '
        Me.GroupControl7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl7.Controls.Add(Me.textcostingmode)
        Me.GroupControl7.Controls.Add(Me.LabelControl193)
        Me.GroupControl7.Controls.Add(Me.textchargedetails)
        Me.GroupControl7.Controls.Add(Me.LabelControl184)
        Me.GroupControl7.Controls.Add(Me.textchargetype)
        Me.GroupControl7.Controls.Add(Me.LabelControl183)
        Me.GroupControl7.Controls.Add(Me.textchargeamount)
        Me.GroupControl7.Controls.Add(Me.LabelControl182)
        Me.GroupControl7.Controls.Add(Me.btndeletecharge)
        Me.GroupControl7.Controls.Add(Me.btnsavecharge)
        Me.GroupControl7.Controls.Add(Me.btnaddcharge)
        Me.GroupControl7.Location = New System.Drawing.Point(621, 613)
        Me.GroupControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(601, 0)
        Me.GroupControl7.TabIndex = 181
        Me.GroupControl7.Text = "Additional Charges - Editor"
        '
        'textcostingmode
        '
        Me.textcostingmode.Location = New System.Drawing.Point(118, 44)
        Me.textcostingmode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcostingmode.Name = "textcostingmode"
        Me.textcostingmode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcostingmode.Properties.Appearance.Options.UseFont = True
        Me.textcostingmode.Properties.ReadOnly = True
        Me.textcostingmode.Size = New System.Drawing.Size(94, 23)
        Me.textcostingmode.TabIndex = 184
        '
        'LabelControl193
        '
        Me.LabelControl193.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl193.Appearance.Options.UseFont = True
        Me.LabelControl193.Location = New System.Drawing.Point(17, 21)
        Me.LabelControl193.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl193.Name = "LabelControl193"
        Me.LabelControl193.Size = New System.Drawing.Size(96, 17)
        Me.LabelControl193.TabIndex = 183
        Me.LabelControl193.Text = "Current Mode"
        '
        'textchargedetails
        '
        Me.textchargedetails.Location = New System.Drawing.Point(118, 133)
        Me.textchargedetails.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textchargedetails.Name = "textchargedetails"
        Me.textchargedetails.Properties.MaxLength = 45
        Me.textchargedetails.Size = New System.Drawing.Size(418, 22)
        Me.textchargedetails.TabIndex = 182
        '
        'LabelControl184
        '
        Me.LabelControl184.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl184.Appearance.Options.UseFont = True
        Me.LabelControl184.Location = New System.Drawing.Point(20, 110)
        Me.LabelControl184.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl184.Name = "LabelControl184"
        Me.LabelControl184.Size = New System.Drawing.Size(84, 17)
        Me.LabelControl184.TabIndex = 181
        Me.LabelControl184.Text = "Addl. Details"
        '
        'textchargetype
        '
        Me.textchargetype.Location = New System.Drawing.Point(118, 71)
        Me.textchargetype.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textchargetype.Name = "textchargetype"
        Me.textchargetype.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textchargetype.Properties.Appearance.Options.UseFont = True
        Me.textchargetype.Properties.ReadOnly = True
        Me.textchargetype.Size = New System.Drawing.Size(293, 23)
        Me.textchargetype.TabIndex = 180
        '
        'LabelControl183
        '
        Me.LabelControl183.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl183.Appearance.Options.UseFont = True
        Me.LabelControl183.Location = New System.Drawing.Point(19, 79)
        Me.LabelControl183.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl183.Name = "LabelControl183"
        Me.LabelControl183.Size = New System.Drawing.Size(56, 17)
        Me.LabelControl183.TabIndex = 177
        Me.LabelControl183.Text = "Amount"
        '
        'textchargeamount
        '
        Me.textchargeamount.Location = New System.Drawing.Point(118, 102)
        Me.textchargeamount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textchargeamount.Name = "textchargeamount"
        Me.textchargeamount.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textchargeamount.Properties.Appearance.Options.UseFont = True
        Me.textchargeamount.Properties.Appearance.Options.UseTextOptions = True
        Me.textchargeamount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textchargeamount.Properties.Mask.EditMask = "c"
        Me.textchargeamount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textchargeamount.Size = New System.Drawing.Size(94, 23)
        Me.textchargeamount.StyleController = Me.StyleController1
        Me.textchargeamount.TabIndex = 176
        Me.textchargeamount.TabStop = False
        '
        'LabelControl182
        '
        Me.LabelControl182.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl182.Appearance.Options.UseFont = True
        Me.LabelControl182.Location = New System.Drawing.Point(19, 48)
        Me.LabelControl182.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl182.Name = "LabelControl182"
        Me.LabelControl182.Size = New System.Drawing.Size(88, 17)
        Me.LabelControl182.TabIndex = 175
        Me.LabelControl182.Text = "Charge Type"
        '
        'btndeletecharge
        '
        Me.btndeletecharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btndeletecharge.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndeletecharge.Appearance.Options.UseFont = True
        Me.btndeletecharge.Enabled = False
        Me.btndeletecharge.Location = New System.Drawing.Point(467, 50)
        Me.btndeletecharge.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btndeletecharge.Name = "btndeletecharge"
        Me.btndeletecharge.Size = New System.Drawing.Size(113, 37)
        Me.btndeletecharge.TabIndex = 173
        Me.btndeletecharge.Text = "Delete Charge"
        '
        'btnsavecharge
        '
        Me.btnsavecharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnsavecharge.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsavecharge.Appearance.Options.UseFont = True
        Me.btnsavecharge.Enabled = False
        Me.btnsavecharge.Location = New System.Drawing.Point(467, 90)
        Me.btnsavecharge.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsavecharge.Name = "btnsavecharge"
        Me.btnsavecharge.Size = New System.Drawing.Size(113, 37)
        Me.btnsavecharge.TabIndex = 172
        Me.btnsavecharge.Text = "Save Charge"
        '
        'btnaddcharge
        '
        Me.btnaddcharge.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnaddcharge.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnaddcharge.Appearance.Options.UseFont = True
        Me.btnaddcharge.Location = New System.Drawing.Point(467, 10)
        Me.btnaddcharge.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnaddcharge.Name = "btnaddcharge"
    End Sub

End Class
