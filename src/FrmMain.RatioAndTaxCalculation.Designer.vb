Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Me.XtraTabPage11.Controls.Add(Me.LabelControl117)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl118)
        Me.XtraTabPage11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage11.Name = "XtraTabPage11"
        Me.XtraTabPage11.PageVisible = False
        Me.XtraTabPage11.Size = New System.Drawing.Size(1363, 705)
        Me.XtraTabPage11.Text = "Calculate Ratio / Taxes"
        '
        'btnrefreshcurrency
        '
        Me.btnrefreshcurrency.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrefreshcurrency.Appearance.Options.UseFont = True
        Me.btnrefreshcurrency.Enabled = False
        Me.btnrefreshcurrency.ImageIndex = 53
        Me.btnrefreshcurrency.Location = New System.Drawing.Point(1043, 161)
        Me.btnrefreshcurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnrefreshcurrency.Name = "btnrefreshcurrency"
        Me.btnrefreshcurrency.Size = New System.Drawing.Size(262, 37)
        Me.btnrefreshcurrency.TabIndex = 207
        Me.btnrefreshcurrency.Text = "Refresh Currency Rates"
        '
        'btncurrency
        '
        Me.btncurrency.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncurrency.Appearance.Options.UseFont = True
        Me.btncurrency.Location = New System.Drawing.Point(653, 85)
        Me.btncurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncurrency.Name = "btncurrency"
        Me.btncurrency.Size = New System.Drawing.Size(33, 22)
        Me.btncurrency.TabIndex = 206
        Me.btncurrency.Text = "..."
        Me.btncurrency.ToolTip = "Access the currency feature"
        '
        'btnrefreshtotals
        '
        Me.btnrefreshtotals.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrefreshtotals.Appearance.Options.UseFont = True
        Me.btnrefreshtotals.Enabled = False
        Me.btnrefreshtotals.ImageIndex = 53
        Me.btnrefreshtotals.Location = New System.Drawing.Point(1043, 120)
        Me.btnrefreshtotals.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnrefreshtotals.Name = "btnrefreshtotals"
        Me.btnrefreshtotals.Size = New System.Drawing.Size(262, 37)
        Me.btnrefreshtotals.TabIndex = 205
        Me.btnrefreshtotals.Text = "Refresh Totals"
        '
        'cbogroupingmode
        '
        Me.cbogroupingmode.EditValue = ""
        Me.cbogroupingmode.Location = New System.Drawing.Point(155, 22)
        Me.cbogroupingmode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbogroupingmode.Name = "cbogroupingmode"
        Me.cbogroupingmode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbogroupingmode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("grouping_mode", "Grouping Description", 400), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("check_grouping", "Name2", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Description", 450)})
        Me.cbogroupingmode.Properties.NullText = ""
        Me.cbogroupingmode.Size = New System.Drawing.Size(491, 22)
        Me.cbogroupingmode.TabIndex = 0
        '
        'XtraTabControl4
        '
        Me.XtraTabControl4.Location = New System.Drawing.Point(16, 363)
        Me.XtraTabControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl4.Name = "XtraTabControl4"
        Me.XtraTabControl4.SelectedTabPage = Me.XtraTabPage14
        Me.XtraTabControl4.Size = New System.Drawing.Size(1336, 305)
        Me.XtraTabControl4.TabIndex = 204
        Me.XtraTabControl4.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage14, Me.XtraTabPage15})
        '
        'XtraTabPage14
        '
        Me.XtraTabPage14.Controls.Add(Me.GridControl4)
        Me.XtraTabPage14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage14.Name = "XtraTabPage14"
        Me.XtraTabPage14.Size = New System.Drawing.Size(1327, 272)
        Me.XtraTabPage14.Text = "Freight, Insurance and Other Charges"
        '
        'GridControl4
        '
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl4.Location = New System.Drawing.Point(0, 0)
        Me.GridControl4.MainView = Me.GridView5
        Me.GridControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(1327, 272)
        Me.GridControl4.TabIndex = 1
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView5.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView5.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView5.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView5.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView5.Appearance.Row.Options.UseFont = True
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn135})
        Me.GridView5.GridControl = Me.GridControl4
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsBehavior.Editable = False
        Me.GridView5.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView5.OptionsView.ShowFooter = True
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Entry"
        Me.GridColumn34.FieldName = "entry_no"
        Me.GridColumn34.Name = "GridColumn34"
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Type of Expense / Transaction"
        Me.GridColumn35.FieldName = "item_type"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 0
        Me.GridColumn35.Width = 369
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Transaction Amount"
        Me.GridColumn36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn36.FieldName = "insurance"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 1
        Me.GridColumn36.Width = 208
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Exchange Rate"
        Me.GridColumn37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn37.FieldName = "xch_rate"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 2
        Me.GridColumn37.Width = 171
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Currency Code"
        Me.GridColumn38.FieldName = "currency"
        Me.GridColumn38.Name = "GridColumn38"
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Currency Type"
        Me.GridColumn39.FieldName = "description"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 3
        Me.GridColumn39.Width = 180
        '
        'GridColumn135
        '
        Me.GridColumn135.Caption = "Local Value"
        Me.GridColumn135.FieldName = "local_value"
        Me.GridColumn135.Name = "GridColumn135"
        Me.GridColumn135.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn135.Visible = True
        Me.GridColumn135.VisibleIndex = 4
        Me.GridColumn135.Width = 160
        '
        'XtraTabPage15
        '
        Me.XtraTabPage15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage15.Name = "XtraTabPage15"
        Me.XtraTabPage15.Size = New System.Drawing.Size(1327, 272)
        Me.XtraTabPage15.Text = "XtraTabPage15"
        '
        'textexcisetaxes
        '
        Me.textexcisetaxes.Location = New System.Drawing.Point(861, 86)
        Me.textexcisetaxes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textexcisetaxes.Name = "textexcisetaxes"
        Me.textexcisetaxes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textexcisetaxes.Properties.Appearance.Options.UseFont = True
        Me.textexcisetaxes.Properties.Appearance.Options.UseTextOptions = True
        Me.textexcisetaxes.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textexcisetaxes.Properties.Mask.EditMask = "c"
        Me.textexcisetaxes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textexcisetaxes.Properties.ReadOnly = True
        Me.textexcisetaxes.Size = New System.Drawing.Size(118, 25)
        Me.textexcisetaxes.StyleController = Me.StyleController1
        Me.textexcisetaxes.TabIndex = 203
        '
        'LabelControl176
        '
        Me.LabelControl176.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl176.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl176.Appearance.Options.UseFont = True
        Me.LabelControl176.Appearance.Options.UseForeColor = True
        Me.LabelControl176.Location = New System.Drawing.Point(703, 91)
        Me.LabelControl176.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl176.Name = "LabelControl176"
        Me.LabelControl176.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl176.TabIndex = 202
        Me.LabelControl176.Text = "Excise Tax"
        '
        'PanelControl11
        '
        Me.PanelControl11.Location = New System.Drawing.Point(23, 357)
        Me.PanelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(1301, 2)
        Me.PanelControl11.TabIndex = 115
        '
        'btnsavedata
        '
        Me.btnsavedata.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsavedata.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsavedata.Appearance.Options.UseFont = True
        Me.btnsavedata.Location = New System.Drawing.Point(219, 675)
        Me.btnsavedata.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsavedata.Name = "btnsavedata"
        Me.btnsavedata.Size = New System.Drawing.Size(197, 34)
        Me.btnsavedata.TabIndex = 112
        Me.btnsavedata.Text = "3. Save Entry Data"
        Me.btnsavedata.Visible = False
        '
        'chkdelete
        '
        Me.chkdelete.EditValue = True
        Me.chkdelete.Location = New System.Drawing.Point(23, 310)
        Me.chkdelete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkdelete.Name = "chkdelete"
        Me.chkdelete.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkdelete.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.chkdelete.Properties.Appearance.Options.UseFont = True
        Me.chkdelete.Properties.Appearance.Options.UseForeColor = True
        Me.chkdelete.Properties.Caption = "Delete existing Sub-Entries when building Summary"
        Me.chkdelete.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkdelete.Size = New System.Drawing.Size(437, 23)
        Me.chkdelete.StyleController = Me.StyleController1
        Me.chkdelete.TabIndex = 114
        Me.chkdelete.Visible = False
        '
        'btnstartprocess
        '
        Me.btnstartprocess.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnstartprocess.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnstartprocess.Appearance.Options.UseFont = True
        Me.btnstartprocess.Enabled = False
        Me.btnstartprocess.Location = New System.Drawing.Point(422, 675)
        Me.btnstartprocess.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnstartprocess.Name = "btnstartprocess"
        Me.btnstartprocess.Size = New System.Drawing.Size(197, 34)
        Me.btnstartprocess.TabIndex = 110
        Me.btnstartprocess.Text = "1. Validate Data"
        Me.btnstartprocess.Visible = False
        '
        'textlastgrouping
        '
        Me.textlastgrouping.Location = New System.Drawing.Point(155, 55)
        Me.textlastgrouping.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textlastgrouping.Name = "textlastgrouping"
        Me.textlastgrouping.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textlastgrouping.Properties.Appearance.Options.UseFont = True
        Me.textlastgrouping.Properties.ReadOnly = True
        Me.textlastgrouping.Size = New System.Drawing.Size(491, 23)
        Me.textlastgrouping.StyleController = Me.StyleController1
        Me.textlastgrouping.TabIndex = 1
        '
        'btnsummarize
        '
        Me.btnsummarize.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsummarize.Appearance.Options.UseFont = True
        Me.btnsummarize.Enabled = False
        Me.btnsummarize.ImageIndex = 53
        Me.btnsummarize.Location = New System.Drawing.Point(1043, 206)
        Me.btnsummarize.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsummarize.Name = "btnsummarize"
        Me.btnsummarize.Size = New System.Drawing.Size(262, 37)
        Me.btnsummarize.TabIndex = 14
        Me.btnsummarize.Text = "Build Entry Summary"
        '
        'LabelControl105
        '
        Me.LabelControl105.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl105.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl105.Appearance.Options.UseFont = True
        Me.LabelControl105.Appearance.Options.UseForeColor = True
        Me.LabelControl105.Location = New System.Drawing.Point(23, 60)
        Me.LabelControl105.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl105.Name = "LabelControl105"
        Me.LabelControl105.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl105.TabIndex = 111
        Me.LabelControl105.Text = "Last Grouping"
        '
        'LabelControl103
        '
        Me.LabelControl103.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl103.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl103.Appearance.Options.UseFont = True
        Me.LabelControl103.Appearance.Options.UseForeColor = True
        Me.LabelControl103.Location = New System.Drawing.Point(23, 27)
        Me.LabelControl103.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl103.Name = "LabelControl103"
        Me.LabelControl103.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl103.TabIndex = 108
        Me.LabelControl103.Text = "Entry Grouping"
        '
        'LabelControl104
        '
        Me.LabelControl104.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl104.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelControl104.Appearance.Options.UseFont = True
        Me.LabelControl104.Appearance.Options.UseForeColor = True
        Me.LabelControl104.Appearance.Options.UseTextOptions = True
        Me.LabelControl104.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl104.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl104.Location = New System.Drawing.Point(1043, 21)
        Me.LabelControl104.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl104.Name = "LabelControl104"
        Me.LabelControl104.Size = New System.Drawing.Size(306, 91)
        Me.LabelControl104.TabIndex = 107
        Me.LabelControl104.Text = "*REMINDER - If you need to isolate an item outside it's regular group, assign it " & _
            "any group # 900-999 BEFORE Preforming Automatic grouping Procedure"
        '
        'texttotaltaxes
        '
        Me.texttotaltaxes.EditValue = 0
        Me.texttotaltaxes.Location = New System.Drawing.Point(861, 241)
        Me.texttotaltaxes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotaltaxes.Name = "texttotaltaxes"
        Me.texttotaltaxes.Properties.Appearance.Options.UseTextOptions = True
        Me.texttotaltaxes.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texttotaltaxes.Properties.Mask.EditMask = "c"
        Me.texttotaltaxes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texttotaltaxes.Properties.ReadOnly = True
        Me.texttotaltaxes.Size = New System.Drawing.Size(118, 22)
        Me.texttotaltaxes.StyleController = Me.StyleController1
        Me.texttotaltaxes.TabIndex = 106
        '
        'textlandingtaxes
        '
        Me.textlandingtaxes.Location = New System.Drawing.Point(861, 178)
        Me.textlandingtaxes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textlandingtaxes.Name = "textlandingtaxes"
        Me.textlandingtaxes.Properties.Appearance.Options.UseTextOptions = True
        Me.textlandingtaxes.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textlandingtaxes.Properties.Mask.EditMask = "c"
        Me.textlandingtaxes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textlandingtaxes.Properties.ReadOnly = True
        Me.textlandingtaxes.Size = New System.Drawing.Size(118, 22)
        Me.textlandingtaxes.StyleController = Me.StyleController1
        Me.textlandingtaxes.TabIndex = 105
        '
        'textrrdtaxes
        '
        Me.textrrdtaxes.Location = New System.Drawing.Point(861, 55)
        Me.textrrdtaxes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrrdtaxes.Name = "textrrdtaxes"
        Me.textrrdtaxes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrrdtaxes.Properties.Appearance.Options.UseFont = True
        Me.textrrdtaxes.Properties.Appearance.Options.UseTextOptions = True
        Me.textrrdtaxes.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textrrdtaxes.Properties.Mask.EditMask = "c"
        Me.textrrdtaxes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textrrdtaxes.Properties.ReadOnly = True
        Me.textrrdtaxes.Size = New System.Drawing.Size(118, 25)
        Me.textrrdtaxes.StyleController = Me.StyleController1
        Me.textrrdtaxes.TabIndex = 104
        '
        'textettaxes
        '
        Me.textettaxes.Location = New System.Drawing.Point(861, 117)
        Me.textettaxes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textettaxes.Name = "textettaxes"
        Me.textettaxes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textettaxes.Properties.Appearance.Options.UseFont = True
        Me.textettaxes.Properties.Appearance.Options.UseTextOptions = True
        Me.textettaxes.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textettaxes.Properties.Mask.EditMask = "c"
        Me.textettaxes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textettaxes.Properties.ReadOnly = True
        Me.textettaxes.Size = New System.Drawing.Size(118, 25)
        Me.textettaxes.StyleController = Me.StyleController1
        Me.textettaxes.TabIndex = 103
        '
        'textgsttaxes
        '
        Me.textgsttaxes.Location = New System.Drawing.Point(861, 148)
        Me.textgsttaxes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgsttaxes.Name = "textgsttaxes"
        Me.textgsttaxes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgsttaxes.Properties.Appearance.Options.UseFont = True
        Me.textgsttaxes.Properties.Appearance.Options.UseTextOptions = True
        Me.textgsttaxes.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textgsttaxes.Properties.Mask.EditMask = "c"
        Me.textgsttaxes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textgsttaxes.Properties.ReadOnly = True
        Me.textgsttaxes.Size = New System.Drawing.Size(118, 25)
        Me.textgsttaxes.StyleController = Me.StyleController1
        Me.textgsttaxes.TabIndex = 102
        '
        'textidtaxes
        '
        Me.textidtaxes.Location = New System.Drawing.Point(861, 22)
        Me.textidtaxes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textidtaxes.Name = "textidtaxes"
        Me.textidtaxes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textidtaxes.Properties.Appearance.Options.UseFont = True
        Me.textidtaxes.Properties.Appearance.Options.UseTextOptions = True
        Me.textidtaxes.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textidtaxes.Properties.Mask.EditMask = "c"
        Me.textidtaxes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textidtaxes.Properties.ReadOnly = True
        Me.textidtaxes.Size = New System.Drawing.Size(118, 25)
        Me.textidtaxes.StyleController = Me.StyleController1
        Me.textidtaxes.TabIndex = 101
        '
        'textlanrate
        '
        Me.textlanrate.Location = New System.Drawing.Point(530, 240)
        Me.textlanrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textlanrate.Name = "textlanrate"
        Me.textlanrate.Properties.Mask.EditMask = "n6"
        Me.textlanrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textlanrate.Size = New System.Drawing.Size(117, 22)
        Me.textlanrate.TabIndex = 99
        '
        'textothrate
        '
        Me.textothrate.Location = New System.Drawing.Point(530, 209)
        Me.textothrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textothrate.Name = "textothrate"
        Me.textothrate.Properties.ReadOnly = True
        Me.textothrate.Size = New System.Drawing.Size(117, 22)
        Me.textothrate.StyleController = Me.StyleController1
        Me.textothrate.TabIndex = 98
        '
        'textdrarate
        '
        Me.textdrarate.Location = New System.Drawing.Point(530, 178)
        Me.textdrarate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdrarate.Name = "textdrarate"
        Me.textdrarate.Properties.ReadOnly = True
        Me.textdrarate.Size = New System.Drawing.Size(117, 22)
        Me.textdrarate.StyleController = Me.StyleController1
        Me.textdrarate.TabIndex = 97
        '
        'textinsrate
        '
        Me.textinsrate.Location = New System.Drawing.Point(530, 148)
        Me.textinsrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textinsrate.Name = "textinsrate"
        Me.textinsrate.Properties.ReadOnly = True
        Me.textinsrate.Size = New System.Drawing.Size(117, 22)
        Me.textinsrate.StyleController = Me.StyleController1
        Me.textinsrate.TabIndex = 96
        '
        'textfrtrate
        '
        Me.textfrtrate.Location = New System.Drawing.Point(530, 117)
        Me.textfrtrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textfrtrate.Name = "textfrtrate"
        Me.textfrtrate.Properties.ReadOnly = True
        Me.textfrtrate.Size = New System.Drawing.Size(117, 22)
        Me.textfrtrate.StyleController = Me.StyleController1
        Me.textfrtrate.TabIndex = 95
        '
        'textfobrate
        '
        Me.textfobrate.Location = New System.Drawing.Point(530, 86)
        Me.textfobrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textfobrate.Name = "textfobrate"
        Me.textfobrate.Properties.ReadOnly = True
        Me.textfobrate.Size = New System.Drawing.Size(117, 22)
        Me.textfobrate.StyleController = Me.StyleController1
        Me.textfobrate.TabIndex = 94
        '
        'cbo_cat_lancurrency
        '
        Me.cbo_cat_lancurrency.EditValue = "USL"
        Me.cbo_cat_lancurrency.Location = New System.Drawing.Point(292, 240)
        Me.cbo_cat_lancurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_lancurrency.Name = "cbo_cat_lancurrency"
        Me.cbo_cat_lancurrency.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_lancurrency.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_lancurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_lancurrency.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("code", "Name1", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Name2", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("exchange_rate", "Name3", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.cbo_cat_lancurrency.Properties.NullText = ""
        Me.cbo_cat_lancurrency.Size = New System.Drawing.Size(216, 25)
        Me.cbo_cat_lancurrency.StyleController = Me.StyleController1
        Me.cbo_cat_lancurrency.TabIndex = 13
        '
        'cbo_cat_othcurrency
        '
        Me.cbo_cat_othcurrency.Location = New System.Drawing.Point(292, 209)
        Me.cbo_cat_othcurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_othcurrency.Name = "cbo_cat_othcurrency"
        Me.cbo_cat_othcurrency.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_othcurrency.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_othcurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_othcurrency.Properties.NullText = ""
        Me.cbo_cat_othcurrency.Size = New System.Drawing.Size(216, 25)
        Me.cbo_cat_othcurrency.StyleController = Me.StyleController1
        Me.cbo_cat_othcurrency.TabIndex = 11
        '
        'cbo_cat_dracurrency
        '
        Me.cbo_cat_dracurrency.Location = New System.Drawing.Point(292, 178)
        Me.cbo_cat_dracurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_dracurrency.Name = "cbo_cat_dracurrency"
        Me.cbo_cat_dracurrency.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_dracurrency.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_dracurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_dracurrency.Properties.NullText = ""
        Me.cbo_cat_dracurrency.Size = New System.Drawing.Size(216, 25)
        Me.cbo_cat_dracurrency.StyleController = Me.StyleController1
        Me.cbo_cat_dracurrency.TabIndex = 9
        '
        'cbo_cat_inscurrency
        '
        Me.cbo_cat_inscurrency.Location = New System.Drawing.Point(292, 148)
        Me.cbo_cat_inscurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_inscurrency.Name = "cbo_cat_inscurrency"
        Me.cbo_cat_inscurrency.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_inscurrency.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_inscurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_inscurrency.Properties.NullText = ""
        Me.cbo_cat_inscurrency.Size = New System.Drawing.Size(216, 25)
        Me.cbo_cat_inscurrency.StyleController = Me.StyleController1
        Me.cbo_cat_inscurrency.TabIndex = 7
        '
        'cbo_cat_frtcurrency
        '
        Me.cbo_cat_frtcurrency.Location = New System.Drawing.Point(292, 117)
        Me.cbo_cat_frtcurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_frtcurrency.Name = "cbo_cat_frtcurrency"
        Me.cbo_cat_frtcurrency.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_frtcurrency.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_frtcurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_frtcurrency.Properties.NullText = ""
        Me.cbo_cat_frtcurrency.Size = New System.Drawing.Size(216, 25)
        Me.cbo_cat_frtcurrency.StyleController = Me.StyleController1
        Me.cbo_cat_frtcurrency.TabIndex = 5
        '
        'cbo_cat_fobcurrency
        '
        Me.cbo_cat_fobcurrency.Location = New System.Drawing.Point(292, 86)
        Me.cbo_cat_fobcurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_fobcurrency.Name = "cbo_cat_fobcurrency"
        Me.cbo_cat_fobcurrency.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_fobcurrency.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_fobcurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_fobcurrency.Properties.NullText = ""
        Me.cbo_cat_fobcurrency.Size = New System.Drawing.Size(216, 25)
        Me.cbo_cat_fobcurrency.StyleController = Me.StyleController1
        Me.cbo_cat_fobcurrency.TabIndex = 3
        '
        'textcalculatedratio
        '
        Me.textcalculatedratio.Location = New System.Drawing.Point(155, 277)
        Me.textcalculatedratio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcalculatedratio.Name = "textcalculatedratio"
        Me.textcalculatedratio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcalculatedratio.Properties.Appearance.Options.UseFont = True
        Me.textcalculatedratio.Properties.ReadOnly = True
        Me.textcalculatedratio.Size = New System.Drawing.Size(188, 25)
        Me.textcalculatedratio.StyleController = Me.StyleController1
        Me.textcalculatedratio.TabIndex = 87
        '
        'textlanding
        '
        Me.textlanding.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.textlanding.Location = New System.Drawing.Point(155, 240)
        Me.textlanding.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textlanding.Name = "textlanding"
        Me.textlanding.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textlanding.Properties.Appearance.Options.UseFont = True
        Me.textlanding.Size = New System.Drawing.Size(117, 25)
        Me.textlanding.StyleController = Me.StyleController1
        Me.textlanding.TabIndex = 12
        '
        'textother
        '
        Me.textother.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.textother.Location = New System.Drawing.Point(155, 209)
        Me.textother.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textother.Name = "textother"
        Me.textother.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textother.Properties.Appearance.Options.UseFont = True
        Me.textother.Size = New System.Drawing.Size(117, 25)
        Me.textother.StyleController = Me.StyleController1
        Me.textother.TabIndex = 10
        '
        'textdrayage
        '
        Me.textdrayage.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.textdrayage.Location = New System.Drawing.Point(155, 178)
        Me.textdrayage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdrayage.Name = "textdrayage"
        Me.textdrayage.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdrayage.Properties.Appearance.Options.UseFont = True
        Me.textdrayage.Size = New System.Drawing.Size(117, 25)
        Me.textdrayage.StyleController = Me.StyleController1
        Me.textdrayage.TabIndex = 8
        '
        'textsummaryinsurance
        '
        Me.textsummaryinsurance.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.textsummaryinsurance.Location = New System.Drawing.Point(155, 148)
        Me.textsummaryinsurance.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsummaryinsurance.Name = "textsummaryinsurance"
    End Sub

End Class
