Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition4 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition5 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition6 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        '
        'LabelControl196
        '
        Me.LabelControl196.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl196.Appearance.Options.UseFont = True
        Me.LabelControl196.Location = New System.Drawing.Point(203, 10)
        Me.LabelControl196.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl196.Name = "LabelControl196"
        Me.LabelControl196.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl196.TabIndex = 363
        Me.LabelControl196.Text = "Importer"
        '
        'textdeclaration
        '
        Me.textdeclaration.Location = New System.Drawing.Point(77, 10)
        Me.textdeclaration.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdeclaration.Name = "textdeclaration"
        Me.textdeclaration.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdeclaration.Properties.Appearance.Options.UseFont = True
        Me.textdeclaration.Properties.Mask.EditMask = "n0"
        Me.textdeclaration.Size = New System.Drawing.Size(118, 23)
        Me.textdeclaration.StyleController = Me.StyleController1
        Me.textdeclaration.TabIndex = 0
        Me.textdeclaration.ToolTip = "Enter the Alreno Entry Number"
        '
        'textImporter
        '
        Me.textImporter.Location = New System.Drawing.Point(269, 10)
        Me.textImporter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textImporter.Name = "textImporter"
        Me.textImporter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textImporter.Properties.Appearance.Options.UseFont = True
        Me.textImporter.Size = New System.Drawing.Size(118, 23)
        Me.textImporter.StyleController = Me.StyleController1
        Me.textImporter.TabIndex = 4
        Me.textImporter.ToolTip = "Search by Importer Name"
        '
        'LabelControl97
        '
        Me.LabelControl97.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl97.Appearance.Options.UseFont = True
        Me.LabelControl97.Location = New System.Drawing.Point(203, 34)
        Me.LabelControl97.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl97.Name = "LabelControl97"
        Me.LabelControl97.Size = New System.Drawing.Size(49, 18)
        Me.LabelControl97.TabIndex = 101
        Me.LabelControl97.Text = "Supplier"
        '
        'LabelControl52
        '
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl52.Appearance.Options.UseFont = True
        Me.LabelControl52.Location = New System.Drawing.Point(15, 34)
        Me.LabelControl52.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(38, 18)
        Me.LabelControl52.TabIndex = 89
        Me.LabelControl52.Text = "Ref #"
        '
        'textsupplier
        '
        Me.textsupplier.Location = New System.Drawing.Point(269, 34)
        Me.textsupplier.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsupplier.Name = "textsupplier"
        Me.textsupplier.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsupplier.Properties.Appearance.Options.UseFont = True
        Me.textsupplier.Size = New System.Drawing.Size(118, 23)
        Me.textsupplier.StyleController = Me.StyleController1
        Me.textsupplier.TabIndex = 5
        Me.textsupplier.ToolTip = "Search by Supplier's Name"
        '
        'checkclosed
        '
        Me.checkclosed.Location = New System.Drawing.Point(999, 79)
        Me.checkclosed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkclosed.Name = "checkclosed"
        Me.checkclosed.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkclosed.Properties.Appearance.Options.UseFont = True
        Me.checkclosed.Properties.Caption = "Include closed entries only"
        Me.checkclosed.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkclosed.Size = New System.Drawing.Size(175, 22)
        Me.checkclosed.TabIndex = 100
        Me.checkclosed.Visible = False
        '
        'btnrefresh
        '
        Me.btnrefresh.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrefresh.Appearance.Options.UseFont = True
        Me.btnrefresh.Appearance.Options.UseTextOptions = True
        Me.btnrefresh.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnrefresh.Location = New System.Drawing.Point(654, 16)
        Me.btnrefresh.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnrefresh.Name = "btnrefresh"
        Me.btnrefresh.Size = New System.Drawing.Size(153, 38)
        Me.btnrefresh.TabIndex = 84
        Me.btnrefresh.Text = "Search  / Refresh"
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox18.Controls.Add(Me.btnload)
        Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.Color.Black
        Me.GroupBox18.Location = New System.Drawing.Point(815, 5)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox18.Size = New System.Drawing.Size(90, 59)
        Me.GroupBox18.TabIndex = 361
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Entry #"
        Me.GroupBox18.Visible = False
        '
        'btnload
        '
        Me.btnload.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnload.Appearance.Options.UseFont = True
        Me.btnload.Appearance.Options.UseTextOptions = True
        Me.btnload.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnload.Location = New System.Drawing.Point(15, 16)
        Me.btnload.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnload.Name = "btnload"
        Me.btnload.Size = New System.Drawing.Size(64, 33)
        Me.btnload.TabIndex = 85
        Me.btnload.Text = "Load Declaration"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox17.Controls.Add(Me.Datestartdate)
        Me.GroupBox17.Controls.Add(Me.DateEndDate)
        Me.GroupBox17.Controls.Add(Me.LabelControl96)
        Me.GroupBox17.Controls.Add(Me.LabelControl95)
        Me.GroupBox17.Controls.Add(Me.CheckDateRange)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.Black
        Me.GroupBox17.Location = New System.Drawing.Point(406, 5)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox17.Size = New System.Drawing.Size(238, 119)
        Me.GroupBox17.TabIndex = 360
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Search Date Created"
        '
        'Datestartdate
        '
        Me.Datestartdate.EditValue = Nothing
        Me.Datestartdate.Location = New System.Drawing.Point(82, 30)
        Me.Datestartdate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Datestartdate.Name = "Datestartdate"
        Me.Datestartdate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Datestartdate.Properties.Mask.EditMask = "D"
        Me.Datestartdate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Datestartdate.Size = New System.Drawing.Size(136, 22)
        Me.Datestartdate.StyleController = Me.StyleController1
        Me.Datestartdate.TabIndex = 93
        '
        'DateEndDate
        '
        Me.DateEndDate.EditValue = Nothing
        Me.DateEndDate.Location = New System.Drawing.Point(82, 57)
        Me.DateEndDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateEndDate.Name = "DateEndDate"
        Me.DateEndDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEndDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEndDate.Size = New System.Drawing.Size(136, 22)
        Me.DateEndDate.StyleController = Me.StyleController1
        Me.DateEndDate.TabIndex = 94
        '
        'LabelControl96
        '
        Me.LabelControl96.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl96.Appearance.Options.UseFont = True
        Me.LabelControl96.Location = New System.Drawing.Point(12, 33)
        Me.LabelControl96.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl96.Name = "LabelControl96"
        Me.LabelControl96.Size = New System.Drawing.Size(61, 18)
        Me.LabelControl96.TabIndex = 91
        Me.LabelControl96.Text = "Beginning"
        '
        'LabelControl95
        '
        Me.LabelControl95.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl95.Appearance.Options.UseFont = True
        Me.LabelControl95.Location = New System.Drawing.Point(12, 60)
        Me.LabelControl95.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl95.Name = "LabelControl95"
        Me.LabelControl95.Size = New System.Drawing.Size(55, 18)
        Me.LabelControl95.TabIndex = 92
        Me.LabelControl95.Text = "Through"
        '
        'CheckDateRange
        '
        Me.CheckDateRange.Location = New System.Drawing.Point(13, 89)
        Me.CheckDateRange.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckDateRange.Name = "CheckDateRange"
        Me.CheckDateRange.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckDateRange.Properties.Appearance.Options.UseFont = True
        Me.CheckDateRange.Properties.Caption = "Check here to use dates "
        Me.CheckDateRange.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CheckDateRange.Size = New System.Drawing.Size(205, 22)
        Me.CheckDateRange.TabIndex = 97
        '
        'TextEdit1
        '
        Me.TextEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit1.EditValue = "LOCKED"
        Me.TextEdit1.Location = New System.Drawing.Point(1212, 33)
        Me.TextEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.LightSalmon
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(134, 23)
        Me.TextEdit1.TabIndex = 359
        '
        'TextEdit12
        '
        Me.TextEdit12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit12.EditValue = "UNGROUPED"
        Me.TextEdit12.Location = New System.Drawing.Point(1212, 9)
        Me.TextEdit12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.TextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseFont = True
        Me.TextEdit12.Size = New System.Drawing.Size(134, 23)
        Me.TextEdit12.TabIndex = 358
        '
        'btnclose
        '
        Me.btnclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnclose.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.Appearance.Options.UseFont = True
        Me.btnclose.ImageIndex = 1
        Me.btnclose.ImageList = Me.ImageCollection2
        Me.btnclose.Location = New System.Drawing.Point(1212, 65)
        Me.btnclose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(133, 37)
        Me.btnclose.TabIndex = 99
        Me.btnclose.Text = "&Hide Panel"
        '
        'textselectedentry
        '
        Me.textselectedentry.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.textselectedentry.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textselectedentry.Appearance.Options.UseFont = True
        Me.textselectedentry.Location = New System.Drawing.Point(1063, 32)
        Me.textselectedentry.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textselectedentry.Name = "textselectedentry"
        Me.textselectedentry.Size = New System.Drawing.Size(84, 24)
        Me.textselectedentry.TabIndex = 98
        Me.textselectedentry.Text = "selected"
        '
        'btnprintdeclarationList
        '
        Me.btnprintdeclarationList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnprintdeclarationList.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprintdeclarationList.Appearance.Options.UseFont = True
        Me.btnprintdeclarationList.Location = New System.Drawing.Point(815, 87)
        Me.btnprintdeclarationList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnprintdeclarationList.Name = "btnprintdeclarationList"
        Me.btnprintdeclarationList.Size = New System.Drawing.Size(92, 37)
        Me.btnprintdeclarationList.TabIndex = 85
        Me.btnprintdeclarationList.Text = "Print "
        '
        'LabelControl40
        '
        Me.LabelControl40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Location = New System.Drawing.Point(1063, 11)
        Me.LabelControl40.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(100, 19)
        Me.LabelControl40.TabIndex = 85
        Me.LabelControl40.Text = "Selected Entry"
        '
        'mainsearchcontrolgrid
        '
        Me.mainsearchcontrolgrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mainsearchcontrolgrid.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.mainsearchcontrolgrid.Location = New System.Drawing.Point(0, 135)
        Me.mainsearchcontrolgrid.MainView = Me.GridView2
        Me.mainsearchcontrolgrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.mainsearchcontrolgrid.Name = "mainsearchcontrolgrid"
        Me.mainsearchcontrolgrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryTracking})
        Me.mainsearchcontrolgrid.Size = New System.Drawing.Size(1366, 537)
        Me.mainsearchcontrolgrid.TabIndex = 0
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
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn66, Me.GridColumn67, Me.GridColumn68, Me.GridColumn69, Me.GridColumn70, Me.GridColumn142, Me.GridColumn71, Me.GridColumn179, Me.GridColumn208, Me.GridColumn209})
        Me.GridView2.CustomizationFormBounds = New System.Drawing.Rectangle(854, 430, 208, 170)
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.LightSalmon
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.GridColumn10
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.NotEqual
        StyleFormatCondition1.Value1 = "UNLOCKED"
        StyleFormatCondition4.Appearance.BackColor = System.Drawing.Color.LightYellow
        StyleFormatCondition4.Appearance.Options.UseBackColor = True
        StyleFormatCondition4.ApplyToRow = True
        StyleFormatCondition4.Column = Me.GridColumn208
        StyleFormatCondition4.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition4.Value1 = "UNGROUPED"
        StyleFormatCondition5.Appearance.BackColor = System.Drawing.Color.LightGreen
        StyleFormatCondition5.Appearance.Options.UseBackColor = True
        StyleFormatCondition5.Column = Me.GridColumn2
        StyleFormatCondition5.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition5.Value1 = "FROM BOND"
        Me.GridView2.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition4, StyleFormatCondition5})
        Me.GridView2.GridControl = Me.mainsearchcontrolgrid
        Me.GridView2.GroupCount = 1
        Me.GridView2.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.None, "", Nothing, "")})
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn2, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Decl.  #"
        Me.GridColumn1.FieldName = "entry_no"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 108
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Importer"
        Me.GridColumn3.FieldName = "importer"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 6
        Me.GridColumn3.Width = 257
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Supplier"
        Me.GridColumn4.FieldName = "supplier"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        Me.GridColumn4.Width = 238
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Tracking Reference"
        Me.GridColumn5.FieldName = "reference_number"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 172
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
        Me.GridColumn7.VisibleIndex = 7
        Me.GridColumn7.Width = 228
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Created by"
        Me.GridColumn8.FieldName = "created_by"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn8.Width = 118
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
        Me.GridColumn9.Width = 71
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
        Me.GridColumn142.Visible = True
        Me.GridColumn142.VisibleIndex = 2
        Me.GridColumn142.Width = 100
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
        Me.GridColumn179.Visible = True
        Me.GridColumn179.VisibleIndex = 10
        Me.GridColumn179.Width = 157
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
        Me.GridColumn209.Width = 132
        '
        'LineItems
        '
        Me.LineItems.AutoScroll = True
        Me.LineItems.Controls.Add(Me.ControlContainer2)
        Me.LineItems.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.LineItems.ID = New System.Guid("ee0bf8c0-d7e2-4f1f-90cd-0da87261e05c")
        Me.LineItems.Location = New System.Drawing.Point(0, -710)
        Me.LineItems.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LineItems.Name = "LineItems"
        Me.LineItems.Options.ShowAutoHideButton = False
        Me.LineItems.Options.ShowCloseButton = False
        Me.LineItems.Options.ShowMaximizeButton = False
        Me.LineItems.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.LineItems.SavedIndex = 0
        Me.LineItems.Size = New System.Drawing.Size(1372, 710)
        Me.LineItems.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Top
        Me.LineItems.Text = "Worksheet Items"
        Me.LineItems.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'ControlContainer2
        '
        Me.ControlContainer2.Controls.Add(Me.btnextractitems)
        Me.ControlContainer2.Controls.Add(Me.cboGridView)
        Me.ControlContainer2.Controls.Add(Me.LabelControl188)
        Me.ControlContainer2.Controls.Add(Me.btnresequence)
        Me.ControlContainer2.Controls.Add(Me.LabelControl10)
        Me.ControlContainer2.Controls.Add(Me.btnCloseItemsForms)
        Me.ControlContainer2.Controls.Add(Me.LineItemGridControl)
        Me.ControlContainer2.Location = New System.Drawing.Point(3, 25)
        Me.ControlContainer2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ControlContainer2.Name = "ControlContainer2"
        Me.ControlContainer2.Size = New System.Drawing.Size(1366, 682)
        Me.ControlContainer2.TabIndex = 0
        '
        'btnextractitems
        '
        Me.btnextractitems.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnextractitems.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnextractitems.Appearance.Options.UseFont = True
        Me.btnextractitems.Location = New System.Drawing.Point(1011, 634)
        Me.btnextractitems.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnextractitems.Name = "btnextractitems"
        Me.btnextractitems.Size = New System.Drawing.Size(112, 42)
        Me.btnextractitems.TabIndex = 36
        Me.btnextractitems.Text = "Extract"
        Me.btnextractitems.ToolTip = "Extract Displayed fields to Spreadsheet/Report"
        '
        'cboGridView
        '
        Me.cboGridView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboGridView.EditValue = "Standard Worksheet"
        Me.cboGridView.Location = New System.Drawing.Point(700, 650)
        Me.cboGridView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboGridView.Name = "cboGridView"
        Me.cboGridView.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGridView.Properties.Appearance.Options.UseFont = True
        Me.cboGridView.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGridView.Properties.Items.AddRange(New Object() {"Standard Worksheet", "Bonded Entry", "Vehicle Data", "Export Entry", "Duty Exempt", "Multi Currency", "Tax Rates", "Add'l Charges & Discount", "Column Chooser"})
        Me.cboGridView.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboGridView.Size = New System.Drawing.Size(208, 23)
        Me.cboGridView.TabIndex = 35
        Me.cboGridView.ToolTip = "Add fields to the grid to help you check the entered data."
        '
        'LabelControl188
        '
        Me.LabelControl188.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl188.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl188.Appearance.Options.UseFont = True
        Me.LabelControl188.Location = New System.Drawing.Point(691, 625)
        Me.LabelControl188.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl188.Name = "LabelControl188"
        Me.LabelControl188.Size = New System.Drawing.Size(134, 17)
        Me.LabelControl188.TabIndex = 34
        Me.LabelControl188.Text = "Preferred Grid View"
        '
        'btnresequence
        '
        Me.btnresequence.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnresequence.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnresequence.Appearance.Options.UseFont = True
        Me.btnresequence.Enabled = False
        Me.btnresequence.Location = New System.Drawing.Point(1129, 634)
        Me.btnresequence.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnresequence.Name = "btnresequence"
        Me.btnresequence.Size = New System.Drawing.Size(112, 42)
        Me.btnresequence.TabIndex = 32
        Me.btnresequence.Text = "Resequence"
        Me.btnresequence.ToolTip = "Reset all line numbers beginning with 1"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(3, 641)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(689, 17)
        Me.LabelControl10.TabIndex = 31
        Me.LabelControl10.Text = "Double Click to select item.  Drag Group or Part Entry # caption to header to vie" & _
            "w group totals."
        '
        'btnCloseItemsForms
        '
        Me.btnCloseItemsForms.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseItemsForms.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseItemsForms.Appearance.Options.UseFont = True
        Me.btnCloseItemsForms.Location = New System.Drawing.Point(1247, 633)
        Me.btnCloseItemsForms.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCloseItemsForms.Name = "btnCloseItemsForms"
        Me.btnCloseItemsForms.Size = New System.Drawing.Size(112, 42)
        Me.btnCloseItemsForms.TabIndex = 30
        Me.btnCloseItemsForms.Text = "Close Panel"
        Me.btnCloseItemsForms.ToolTip = "Close Items Panel"
        '
        'LineItemGridControl
        '
        Me.LineItemGridControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineItemGridControl.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LineItemGridControl.Location = New System.Drawing.Point(1, 1)
        Me.LineItemGridControl.MainView = Me.GridView1
        Me.LineItemGridControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LineItemGridControl.Name = "LineItemGridControl"
        Me.LineItemGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemCheckEdit2, Me.RepositoryInsert})
        Me.LineItemGridControl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LineItemGridControl.Size = New System.Drawing.Size(1366, 624)
        Me.LineItemGridControl.TabIndex = 1
        Me.LineItemGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupFooter.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupFooter.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.Ivory
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn25, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn23, Me.GridColumn72, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn26, Me.GridColumn43, Me.GridColumn47, Me.GridColumn48, Me.GridColumn65, Me.GridColumn73, Me.GridColumn180, Me.GridColumn136, Me.GridColumn137, Me.GridColumn138, Me.GridColumn139, Me.GridColumn115, Me.GridColumn140, Me.GridColumn141, Me.GridColumn105, Me.GridColumn116, Me.GridColumn117, Me.GridColumn192, Me.GridColumn193, Me.GridColumn194, Me.GridColumn195, Me.GridColumn196, Me.GridColumn197, Me.GridColumn198, Me.GridColumn199, Me.GridColumn200, Me.GridColumn201, Me.GridColumn202, Me.GridColumn210, Me.GridColumn211, Me.GridColumn212, Me.GridColumn220, Me.GridColumn221, Me.GridColumn222, Me.GridColumn223, Me.GridColumn224, Me.GridColumn225, Me.GridColumn226, Me.GridColumn227, Me.GridColumn228, Me.GridColumn229, Me.GridColumn230, Me.GridColumn231, Me.GridColumn232, Me.GridColumn235, Me.GridColumn236, Me.GridColumn238, Me.GridColumn239, Me.GridColumn240})
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.Column = Me.GridColumn105
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = "Y"
        StyleFormatCondition3.Appearance.BackColor = System.Drawing.Color.LightSalmon
        StyleFormatCondition3.Appearance.Options.UseBackColor = True
        StyleFormatCondition3.ApplyToRow = True
        StyleFormatCondition3.Column = Me.GridColumn220
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition3.Value1 = "Y"
        StyleFormatCondition6.Appearance.BackColor = System.Drawing.Color.LavenderBlush
        StyleFormatCondition6.Appearance.Options.UseBackColor = True
        StyleFormatCondition6.ApplyToRow = True
        StyleFormatCondition6.Column = Me.GridColumn236
        StyleFormatCondition6.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition6.Value1 = "Y"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition2, StyleFormatCondition3, StyleFormatCondition6})
        Me.GridView1.GridControl = Me.LineItemGridControl

    End Sub
End Class
