Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        Dim ConditionValidationRule91 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim StyleFormatCondition85 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.dateassessment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateassessment.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dateassessment.Size = New System.Drawing.Size(122, 24)
        Me.dateassessment.TabIndex = 285
        Me.dateassessment.ToolTip = "Date when the entry was assessed by Customs Department"
        ConditionValidationRule91.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule91.ErrorText = "Assessment Date is required"
        Me.DxAssessmentValidator.SetValidationRule(Me.dateassessment, ConditionValidationRule91)
        Me.GridSummaryItems.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridSummaryItems.Location = New System.Drawing.Point(0, 5)
        Me.GridSummaryItems.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridSummaryItems.MainView = Me.GridView6
        Me.GridSummaryItems.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridSummaryItems.Name = "GridSummaryItems"
        Me.GridSummaryItems.Size = New System.Drawing.Size(982, 228)
        Me.GridSummaryItems.TabIndex = 4
        Me.GridSummaryItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.Appearance.Empty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView6.Appearance.Empty.Options.UseBackColor = True
        Me.GridView6.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView6.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView6.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView6.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView6.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView6.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView6.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView6.Appearance.Row.Options.UseFont = True
        Me.GridView6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn219, Me.GridColumn143, Me.GridColumn234, Me.GridColumn237})
        StyleFormatCondition85.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        StyleFormatCondition85.Appearance.Options.UseBackColor = True
        StyleFormatCondition85.Column = Me.GridColumn41
        StyleFormatCondition85.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition85.Value1 = "IM7"
        Me.GridView6.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition85})
        Me.GridView6.GridControl = Me.GridSummaryItems
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsBehavior.Editable = False
        Me.GridView6.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView6.OptionsView.ShowFooter = True
        Me.GridView6.OptionsView.ShowGroupPanel = False
        Me.GridView6.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn42, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Tariff #"
        Me.GridColumn40.FieldName = "tariff_no"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 5
        Me.GridColumn40.Width = 90
        '
        'GridColumn42
        '
        Me.GridColumn42.AppearanceCell.ForeColor = System.Drawing.Color.Red
        Me.GridColumn42.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn42.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn42.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn42.Caption = "Inv. Grp"
        Me.GridColumn42.FieldName = "invoice_group"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 0
        Me.GridColumn42.Width = 79
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "Item Description"
        Me.GridColumn44.FieldName = "description"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 4
        Me.GridColumn44.Width = 403
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "Import Lic."
        Me.GridColumn45.FieldName = "license_number"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 7
        Me.GridColumn45.Width = 111
        '
        'GridColumn46
        '
        Me.GridColumn46.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn46.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn46.Caption = "Quantity"
        Me.GridColumn46.DisplayFormat.FormatString = "n0"
        Me.GridColumn46.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn46.FieldName = "quantity"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.SummaryItem.DisplayFormat = "{0:n0}"
        Me.GridColumn46.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 2
        Me.GridColumn46.Width = 129
        '
        'GridColumn219
        '
        Me.GridColumn219.Caption = "Pkg"
        Me.GridColumn219.FieldName = "package_code"
        Me.GridColumn219.Name = "GridColumn219"
        Me.GridColumn219.Visible = True
        Me.GridColumn219.VisibleIndex = 3
        Me.GridColumn219.Width = 52
        '
        'GridColumn143
        '
        Me.GridColumn143.Caption = "GridColumn143"
        Me.GridColumn143.FieldName = "record_number"
        Me.GridColumn143.Name = "GridColumn143"
        Me.GridColumn143.OptionsColumn.AllowEdit = False
        '
        'GridColumn234
        '
        Me.GridColumn234.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn234.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn234.Caption = "Entry Group"
        Me.GridColumn234.FieldName = "alternate_group"
        Me.GridColumn234.Name = "GridColumn234"
        Me.GridColumn234.Visible = True
        Me.GridColumn234.VisibleIndex = 1
        '
        'GridColumn237
        '
        Me.GridColumn237.Caption = "Qty to Bond"
        Me.GridColumn237.FieldName = "packing_list"
        Me.GridColumn237.Name = "GridColumn237"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.Panel10)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl13)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl8)
        Me.XtraTabPage3.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(987, 674)
        Me.XtraTabPage3.Text = "Part Entry Header Info."
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.SeaGreen
        Me.Panel10.Controls.Add(Me.GroupBox16)
        Me.Panel10.Controls.Add(Me.GroupBox7)
        Me.Panel10.Controls.Add(Me.GroupBox13)
        Me.Panel10.Controls.Add(Me.GroupBox15)
        Me.Panel10.Location = New System.Drawing.Point(3, 80)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(979, 372)
        Me.Panel10.TabIndex = 6
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.White
        Me.GroupBox16.Controls.Add(Me.cboentrypaymentcode)
        Me.GroupBox16.Controls.Add(Me.LabelControl143)
        Me.GroupBox16.Controls.Add(Me.LabelControl173)
        Me.GroupBox16.Controls.Add(Me.cboentrycurrencycode)
        Me.GroupBox16.Controls.Add(Me.lookupsum_country)
        Me.GroupBox16.Controls.Add(Me.LabelControl145)
        Me.GroupBox16.Controls.Add(Me.LabelControl148)
        Me.GroupBox16.Controls.Add(Me.textentrydocumentnumber)
        Me.GroupBox16.Controls.Add(Me.textentryexchangerate)
        Me.GroupBox16.Controls.Add(Me.LabelControl146)
        Me.GroupBox16.Controls.Add(Me.LabelControl147)
        Me.GroupBox16.Controls.Add(Me.cboentrydocumenttype)
        Me.GroupBox16.Controls.Add(Me.LabelControl260)
        Me.GroupBox16.Controls.Add(Me.texthsupplweight)
        Me.GroupBox16.Controls.Add(Me.LabelControl261)
        Me.GroupBox16.Controls.Add(Me.texthsupplquantity)
        Me.GroupBox16.Controls.Add(Me.textHLineItems)
        Me.GroupBox16.Controls.Add(Me.LabelControl244)
        Me.GroupBox16.Controls.Add(Me.textHGrossWeight)
        Me.GroupBox16.Controls.Add(Me.LabelControl254)
        Me.GroupBox16.Controls.Add(Me.texthnetweight)
        Me.GroupBox16.Controls.Add(Me.LabelControl255)
        Me.GroupBox16.Controls.Add(Me.LabelControl256)
        Me.GroupBox16.Controls.Add(Me.texthPackages)
        Me.GroupBox16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox16.Location = New System.Drawing.Point(511, 2)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox16.Size = New System.Drawing.Size(465, 366)
        Me.GroupBox16.TabIndex = 303
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Financial "
        '
        'cboentrypaymentcode
        '
        Me.cboentrypaymentcode.Location = New System.Drawing.Point(146, 23)
        Me.cboentrypaymentcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboentrypaymentcode.Name = "cboentrypaymentcode"
        Me.cboentrypaymentcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboentrypaymentcode.Properties.Appearance.Options.UseFont = True
        Me.cboentrypaymentcode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboentrypaymentcode.Properties.NullText = ""
        Me.cboentrypaymentcode.Size = New System.Drawing.Size(297, 25)
        Me.cboentrypaymentcode.StyleController = Me.StyleController1
        Me.cboentrypaymentcode.TabIndex = 285
        '
        'LabelControl143
        '
        Me.LabelControl143.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl143.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl143.Appearance.Options.UseFont = True
        Me.LabelControl143.Appearance.Options.UseForeColor = True
        Me.LabelControl143.Location = New System.Drawing.Point(22, 34)
        Me.LabelControl143.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl143.Name = "LabelControl143"
        Me.LabelControl143.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl143.TabIndex = 282
        Me.LabelControl143.Text = "Paym.  Code"
        '
        'LabelControl173
        '
        Me.LabelControl173.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl173.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl173.Appearance.Options.UseFont = True
        Me.LabelControl173.Appearance.Options.UseForeColor = True
        Me.LabelControl173.Location = New System.Drawing.Point(23, 96)
        Me.LabelControl173.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl173.Name = "LabelControl173"
        Me.LabelControl173.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl173.TabIndex = 293
        Me.LabelControl173.Text = "Country"
        '
        'cboentrycurrencycode
        '
        Me.cboentrycurrencycode.Location = New System.Drawing.Point(146, 55)
        Me.cboentrycurrencycode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboentrycurrencycode.Name = "cboentrycurrencycode"
        Me.cboentrycurrencycode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboentrycurrencycode.Properties.Appearance.Options.UseFont = True
        Me.cboentrycurrencycode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboentrycurrencycode.Properties.NullText = ""
        Me.cboentrycurrencycode.Size = New System.Drawing.Size(132, 25)
        Me.cboentrycurrencycode.StyleController = Me.StyleController1
        Me.cboentrycurrencycode.TabIndex = 286
        '
        'lookupsum_country
        '
        Me.lookupsum_country.Location = New System.Drawing.Point(146, 89)
        Me.lookupsum_country.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupsum_country.Name = "lookupsum_country"
        Me.lookupsum_country.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupsum_country.Properties.Appearance.Options.UseFont = True
        Me.lookupsum_country.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupsum_country.Properties.NullText = ""
        Me.lookupsum_country.Size = New System.Drawing.Size(297, 25)
        Me.lookupsum_country.StyleController = Me.StyleController1
        Me.lookupsum_country.TabIndex = 292
        '
        'LabelControl145
        '
        Me.LabelControl145.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl145.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl145.Appearance.Options.UseFont = True
        Me.LabelControl145.Appearance.Options.UseForeColor = True
        Me.LabelControl145.Location = New System.Drawing.Point(22, 64)
        Me.LabelControl145.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl145.Name = "LabelControl145"
        Me.LabelControl145.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl145.TabIndex = 283
        Me.LabelControl145.Text = "Curr. Code"
        '
        'LabelControl148
        '
        Me.LabelControl148.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl148.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl148.Appearance.Options.UseFont = True
        Me.LabelControl148.Appearance.Options.UseForeColor = True
        Me.LabelControl148.Location = New System.Drawing.Point(28, 181)
        Me.LabelControl148.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl148.Name = "LabelControl148"
        Me.LabelControl148.Size = New System.Drawing.Size(38, 16)
        Me.LabelControl148.TabIndex = 289
        Me.LabelControl148.Text = "Doc #"
        '
        'textentrydocumentnumber
        '
        Me.textentrydocumentnumber.Location = New System.Drawing.Point(146, 177)
        Me.textentrydocumentnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentrydocumentnumber.Name = "textentrydocumentnumber"
        Me.textentrydocumentnumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentrydocumentnumber.Properties.Appearance.Options.UseFont = True
        Me.textentrydocumentnumber.Size = New System.Drawing.Size(297, 25)
        Me.textentrydocumentnumber.StyleController = Me.StyleController1
        Me.textentrydocumentnumber.TabIndex = 290
        '
        'textentryexchangerate
        '
        Me.textentryexchangerate.Location = New System.Drawing.Point(352, 53)
        Me.textentryexchangerate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentryexchangerate.Name = "textentryexchangerate"
        Me.textentryexchangerate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentryexchangerate.Properties.Appearance.Options.UseFont = True
        Me.textentryexchangerate.Size = New System.Drawing.Size(91, 25)
        Me.textentryexchangerate.StyleController = Me.StyleController1
        Me.textentryexchangerate.TabIndex = 287
        '
        'LabelControl146
        '
        Me.LabelControl146.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl146.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl146.Appearance.Options.UseFont = True
        Me.LabelControl146.Appearance.Options.UseForeColor = True
        Me.LabelControl146.Location = New System.Drawing.Point(285, 62)
        Me.LabelControl146.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl146.Name = "LabelControl146"
        Me.LabelControl146.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl146.TabIndex = 284
        Me.LabelControl146.Text = "XCH Rate"
        '
        'LabelControl147
        '
        Me.LabelControl147.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl147.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl147.Appearance.Options.UseFont = True
        Me.LabelControl147.Appearance.Options.UseForeColor = True
        Me.LabelControl147.Location = New System.Drawing.Point(23, 146)
        Me.LabelControl147.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl147.Name = "LabelControl147"
        Me.LabelControl147.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl147.TabIndex = 288
        Me.LabelControl147.Text = "Doc. Type"
        '
        'cboentrydocumenttype
        '
        Me.cboentrydocumenttype.Location = New System.Drawing.Point(146, 143)
        Me.cboentrydocumenttype.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboentrydocumenttype.Name = "cboentrydocumenttype"
        Me.cboentrydocumenttype.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboentrydocumenttype.Properties.Appearance.Options.UseFont = True
        Me.cboentrydocumenttype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboentrydocumenttype.Properties.NullText = ""
        Me.cboentrydocumenttype.Size = New System.Drawing.Size(297, 25)
        Me.cboentrydocumenttype.StyleController = Me.StyleController1
        Me.cboentrydocumenttype.TabIndex = 291
        '
        'LabelControl260
        '
        Me.LabelControl260.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl260.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl260.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl260.Appearance.Options.UseBackColor = True
        Me.LabelControl260.Appearance.Options.UseFont = True
        Me.LabelControl260.Appearance.Options.UseForeColor = True
        Me.LabelControl260.Location = New System.Drawing.Point(24, 229)
        Me.LabelControl260.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl260.Name = "LabelControl260"
        Me.LabelControl260.Size = New System.Drawing.Size(100, 17)
        Me.LabelControl260.TabIndex = 294
        Me.LabelControl260.Text = "Suppl. Weight"
        '
        'texthsupplweight
        '
        Me.texthsupplweight.Location = New System.Drawing.Point(23, 254)
        Me.texthsupplweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthsupplweight.Name = "texthsupplweight"
        Me.texthsupplweight.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthsupplweight.Properties.Appearance.Options.UseFont = True
        Me.texthsupplweight.Properties.ReadOnly = True
        Me.texthsupplweight.Size = New System.Drawing.Size(113, 26)
        Me.texthsupplweight.StyleController = Me.StyleController1
        Me.texthsupplweight.TabIndex = 295
        Me.texthsupplweight.TabStop = False
        Me.texthsupplweight.ToolTip = " "
        '
        'LabelControl261
        '
        Me.LabelControl261.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl261.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl261.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl261.Appearance.Options.UseBackColor = True
        Me.LabelControl261.Appearance.Options.UseFont = True
        Me.LabelControl261.Appearance.Options.UseForeColor = True
        Me.LabelControl261.Location = New System.Drawing.Point(24, 288)
        Me.LabelControl261.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl261.Name = "LabelControl261"
        Me.LabelControl261.Size = New System.Drawing.Size(111, 17)
        Me.LabelControl261.TabIndex = 296
        Me.LabelControl261.Text = "Suppl. Quantity"
        '
        'texthsupplquantity
        '
        Me.texthsupplquantity.Location = New System.Drawing.Point(24, 319)
        Me.texthsupplquantity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthsupplquantity.Name = "texthsupplquantity"
        Me.texthsupplquantity.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthsupplquantity.Properties.Appearance.Options.UseFont = True
        Me.texthsupplquantity.Properties.ReadOnly = True
        Me.texthsupplquantity.Size = New System.Drawing.Size(113, 26)
        Me.texthsupplquantity.StyleController = Me.StyleController1
        Me.texthsupplquantity.TabIndex = 297
        Me.texthsupplquantity.TabStop = False
        Me.texthsupplquantity.ToolTip = " "
        '
        'textHLineItems
        '
        Me.textHLineItems.Location = New System.Drawing.Point(345, 254)
        Me.textHLineItems.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textHLineItems.Name = "textHLineItems"
        Me.textHLineItems.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textHLineItems.Properties.Appearance.Options.UseFont = True
        Me.textHLineItems.Properties.ReadOnly = True
        Me.textHLineItems.Size = New System.Drawing.Size(113, 26)
        Me.textHLineItems.StyleController = Me.StyleController1
        Me.textHLineItems.TabIndex = 281
        Me.textHLineItems.TabStop = False
        Me.textHLineItems.ToolTip = " "
        '
        'LabelControl244
        '
        Me.LabelControl244.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl244.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl244.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl244.Appearance.Options.UseBackColor = True
        Me.LabelControl244.Appearance.Options.UseFont = True
        Me.LabelControl244.Appearance.Options.UseForeColor = True
        Me.LabelControl244.Location = New System.Drawing.Point(345, 229)
        Me.LabelControl244.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl244.Name = "LabelControl244"
        Me.LabelControl244.Size = New System.Drawing.Size(75, 17)
        Me.LabelControl244.TabIndex = 280
        Me.LabelControl244.Text = "Line Items"
        '
        'textHGrossWeight
        '
        Me.textHGrossWeight.Location = New System.Drawing.Point(187, 258)
        Me.textHGrossWeight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textHGrossWeight.Name = "textHGrossWeight"
        Me.textHGrossWeight.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textHGrossWeight.Properties.Appearance.Options.UseFont = True
        Me.textHGrossWeight.Properties.ReadOnly = True
        Me.textHGrossWeight.Size = New System.Drawing.Size(113, 26)
        Me.textHGrossWeight.StyleController = Me.StyleController1
        Me.textHGrossWeight.TabIndex = 283
        Me.textHGrossWeight.TabStop = False
        Me.textHGrossWeight.ToolTip = " "
        '
        'LabelControl254
        '
        Me.LabelControl254.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl254.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl254.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl254.Appearance.Options.UseBackColor = True
        Me.LabelControl254.Appearance.Options.UseFont = True
        Me.LabelControl254.Appearance.Options.UseForeColor = True
        Me.LabelControl254.Location = New System.Drawing.Point(185, 229)
        Me.LabelControl254.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl254.Name = "LabelControl254"
        Me.LabelControl254.Size = New System.Drawing.Size(98, 17)
        Me.LabelControl254.TabIndex = 282
        Me.LabelControl254.Text = "Gross Weight"
        '
        'texthnetweight
        '
        Me.texthnetweight.Location = New System.Drawing.Point(187, 318)
        Me.texthnetweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthnetweight.Name = "texthnetweight"
        Me.texthnetweight.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthnetweight.Properties.Appearance.Options.UseFont = True
        Me.texthnetweight.Properties.ReadOnly = True
        Me.texthnetweight.Size = New System.Drawing.Size(113, 26)
        Me.texthnetweight.StyleController = Me.StyleController1
        Me.texthnetweight.TabIndex = 285
        Me.texthnetweight.TabStop = False
        Me.texthnetweight.ToolTip = " "
        '
        'LabelControl255
        '
        Me.LabelControl255.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl255.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl255.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl255.Appearance.Options.UseBackColor = True
        Me.LabelControl255.Appearance.Options.UseFont = True
        Me.LabelControl255.Appearance.Options.UseForeColor = True
        Me.LabelControl255.Location = New System.Drawing.Point(187, 293)
        Me.LabelControl255.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl255.Name = "LabelControl255"
        Me.LabelControl255.Size = New System.Drawing.Size(79, 17)
        Me.LabelControl255.TabIndex = 284
        Me.LabelControl255.Text = "Net Weight"
        '
        'LabelControl256
        '
        Me.LabelControl256.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl256.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl256.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl256.Appearance.Options.UseBackColor = True
        Me.LabelControl256.Appearance.Options.UseFont = True
        Me.LabelControl256.Appearance.Options.UseForeColor = True
        Me.LabelControl256.Location = New System.Drawing.Point(355, 288)
        Me.LabelControl256.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl256.Name = "LabelControl256"
        Me.LabelControl256.Size = New System.Drawing.Size(72, 17)
        Me.LabelControl256.TabIndex = 286
        Me.LabelControl256.Text = "Packages"
        '
        'texthPackages
        '
        Me.texthPackages.Location = New System.Drawing.Point(355, 318)
        Me.texthPackages.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthPackages.Name = "texthPackages"
        Me.texthPackages.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthPackages.Properties.Appearance.Options.UseFont = True
        Me.texthPackages.Properties.ReadOnly = True
        Me.texthPackages.Size = New System.Drawing.Size(69, 26)
        Me.texthPackages.StyleController = Me.StyleController1
        Me.texthPackages.TabIndex = 287
        Me.texthPackages.TabStop = False
        Me.texthPackages.ToolTip = " "
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.textsuppliercode)
        Me.GroupBox7.Controls.Add(Me.textsuppliercity)
        Me.GroupBox7.Controls.Add(Me.textsupplierstreet)
        Me.GroupBox7.Controls.Add(Me.GroupControl9)
        Me.GroupBox7.Controls.Add(Me.LabelControl127)
        Me.GroupBox7.Controls.Add(Me.textsuppliername)
        Me.GroupBox7.Controls.Add(Me.LabelControl126)
        Me.GroupBox7.Controls.Add(Me.LabelControl125)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox7.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox7.Size = New System.Drawing.Size(506, 126)
        Me.GroupBox7.TabIndex = 303
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Supplier/Exporter"
        '
        'textsuppliercode
        '
        Me.textsuppliercode.Location = New System.Drawing.Point(422, 26)
        Me.textsuppliercode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsuppliercode.Name = "textsuppliercode"
        Me.textsuppliercode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsuppliercode.Properties.Appearance.Options.UseFont = True
        Me.textsuppliercode.Properties.ReadOnly = True
        Me.textsuppliercode.Size = New System.Drawing.Size(75, 26)
        Me.textsuppliercode.StyleController = Me.StyleController1
        Me.textsuppliercode.TabIndex = 256
        Me.textsuppliercode.TabStop = False
        Me.textsuppliercode.ToolTip = "Where will these goods be discharged"
        Me.textsuppliercode.Visible = False
        '
        'textsuppliercity
        '
        Me.textsuppliercity.Location = New System.Drawing.Point(106, 92)
        Me.textsuppliercity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsuppliercity.Name = "textsuppliercity"
        Me.textsuppliercity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsuppliercity.Properties.Appearance.Options.UseFont = True
        Me.textsuppliercity.Size = New System.Drawing.Size(391, 26)
        Me.textsuppliercity.StyleController = Me.StyleController1
        Me.textsuppliercity.TabIndex = 253
        Me.textsuppliercity.TabStop = False
        Me.textsuppliercity.ToolTip = "Where will these goods be discharged"
        '
        'textsupplierstreet
        '
        Me.textsupplierstreet.Location = New System.Drawing.Point(106, 60)
        Me.textsupplierstreet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsupplierstreet.Name = "textsupplierstreet"
        Me.textsupplierstreet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsupplierstreet.Properties.Appearance.Options.UseFont = True
        Me.textsupplierstreet.Size = New System.Drawing.Size(391, 25)
        Me.textsupplierstreet.StyleController = Me.StyleController1
        Me.textsupplierstreet.TabIndex = 251
        Me.textsupplierstreet.TabStop = False
        Me.textsupplierstreet.ToolTip = "Where will these goods be discharged"
        '
        'GroupControl9
        '
        Me.GroupControl9.Appearance.BackColor = System.Drawing.Color.Silver
        Me.GroupControl9.Appearance.Options.UseBackColor = True
        Me.GroupControl9.Location = New System.Drawing.Point(76, 44)
        Me.GroupControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(57, 32)
        Me.GroupControl9.TabIndex = 300
        Me.GroupControl9.Text = "Supplier / Exporter"
        Me.GroupControl9.Visible = False
        '
        'LabelControl127
        '
        Me.LabelControl127.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl127.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl127.Appearance.Options.UseFont = True
        Me.LabelControl127.Appearance.Options.UseForeColor = True
        Me.LabelControl127.Location = New System.Drawing.Point(9, 34)
        Me.LabelControl127.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl127.Name = "LabelControl127"
        Me.LabelControl127.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl127.TabIndex = 250
        Me.LabelControl127.Text = "Name"
        '
        'textsuppliername
        '
        Me.textsuppliername.Location = New System.Drawing.Point(106, 27)
        Me.textsuppliername.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsuppliername.Name = "textsuppliername"
        Me.textsuppliername.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsuppliername.Properties.Appearance.Options.UseFont = True
        Me.textsuppliername.Properties.ReadOnly = True
        Me.textsuppliername.Size = New System.Drawing.Size(310, 25)
        Me.textsuppliername.StyleController = Me.StyleController1
        Me.textsuppliername.TabIndex = 249
        Me.textsuppliername.TabStop = False
        Me.textsuppliername.ToolTip = "Where will these goods be discharged"
        '
        'LabelControl126
        '
        Me.LabelControl126.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl126.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl126.Appearance.Options.UseFont = True
        Me.LabelControl126.Appearance.Options.UseForeColor = True
        Me.LabelControl126.Location = New System.Drawing.Point(9, 66)
        Me.LabelControl126.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl126.Name = "LabelControl126"
        Me.LabelControl126.Size = New System.Drawing.Size(41, 16)
        Me.LabelControl126.TabIndex = 252
        Me.LabelControl126.Text = "Street"
        '
        'LabelControl125
        '
        Me.LabelControl125.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
