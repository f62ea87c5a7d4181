Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition3 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "quantity", Me.GridColumn16, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "invoice_amount", Me.GridColumn23, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "gross_weight", Me.GridColumn48, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "net_weight", Me.GridColumn65, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "id_taxes", Me.GridColumn136, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "et_taxes", Me.GridColumn137, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "rrd_taxes", Me.GridColumn138, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "gst_taxes", Me.GridColumn139, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "social_fee", Me.GridColumn140, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "admin_fee", Me.GridColumn141, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "supplier_fob", Me.GridColumn210, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "packages", Me.GridColumn221, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "excise_taxes", Me.GridColumn115, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "suppl_qty", Me.GridColumn194, "")})
        Me.GridView1.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn25, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn25
        '
        Me.GridColumn25.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn25.Caption = "Line"
        Me.GridColumn25.FieldName = "line_number"
        Me.GridColumn25.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 0
        Me.GridColumn25.Width = 45
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Stock No."
        Me.GridColumn15.FieldName = "stock_no"
        Me.GridColumn15.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 5
        Me.GridColumn15.Width = 83
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Quantity"
        Me.GridColumn16.FieldName = "quantity"
        Me.GridColumn16.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 7
        Me.GridColumn16.Width = 47
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Item Description"
        Me.GridColumn17.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn17.FieldName = "description"
        Me.GridColumn17.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 6
        Me.GridColumn17.Width = 152
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Inv.FOB"
        Me.GridColumn23.FieldName = "invoice_amount"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 8
        Me.GridColumn23.Width = 51
        '
        'GridColumn72
        '
        Me.GridColumn72.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn72.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn72.Caption = "Regime"
        Me.GridColumn72.FieldName = "regime_code"
        Me.GridColumn72.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn72.Name = "GridColumn72"
        Me.GridColumn72.OptionsColumn.AllowEdit = False
        Me.GridColumn72.Visible = True
        Me.GridColumn72.VisibleIndex = 3
        Me.GridColumn72.Width = 32
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Tariff #"
        Me.GridColumn18.FieldName = "tariff_no"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 9
        Me.GridColumn18.Width = 38
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Cty Code"
        Me.GridColumn19.FieldName = "country_code"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Width = 64
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.Caption = "Part"
        Me.GridColumn20.FieldName = "entry_code"
        Me.GridColumn20.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 1
        Me.GridColumn20.Width = 55
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceCell.BackColor = System.Drawing.Color.LemonChiffon
        Me.GridColumn21.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn21.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.Caption = "Group"
        Me.GridColumn21.FieldName = "entry_group"
        Me.GridColumn21.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 2
        Me.GridColumn21.Width = 42
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Vin Required"
        Me.GridColumn26.FieldName = "vin_required"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "Alt Gp."
        Me.GridColumn43.FieldName = "alternate_group"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.OptionsColumn.AllowEdit = False
        Me.GridColumn43.Width = 53
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Invoice"
        Me.GridColumn47.FieldName = "invoice_number"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.OptionsColumn.AllowEdit = False
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 10
        Me.GridColumn47.Width = 32
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "Gr. Wgt"
        Me.GridColumn48.FieldName = "gross_weight"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.OptionsColumn.AllowEdit = False
        Me.GridColumn48.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 12
        Me.GridColumn48.Width = 32
        '
        'GridColumn65
        '
        Me.GridColumn65.Caption = "Net Wgt"
        Me.GridColumn65.FieldName = "net_weight"
        Me.GridColumn65.Name = "GridColumn65"
        Me.GridColumn65.OptionsColumn.AllowEdit = False
        Me.GridColumn65.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn65.Visible = True
        Me.GridColumn65.VisibleIndex = 13
        Me.GridColumn65.Width = 32
        '
        'GridColumn73
        '
        Me.GridColumn73.Caption = "Agmt Code"
        Me.GridColumn73.FieldName = "natl_status"
        Me.GridColumn73.Name = "GridColumn73"
        Me.GridColumn73.OptionsColumn.AllowEdit = False
        Me.GridColumn73.Width = 70
        '
        'GridColumn180
        '
        Me.GridColumn180.Caption = "CIF Value"
        Me.GridColumn180.FieldName = "cif_value"
        Me.GridColumn180.Name = "GridColumn180"
        Me.GridColumn180.OptionsColumn.AllowEdit = False
        Me.GridColumn180.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn180.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn180.Visible = True
        Me.GridColumn180.VisibleIndex = 11
        Me.GridColumn180.Width = 59
        '
        'GridColumn136
        '
        Me.GridColumn136.Caption = "Imp. Duty"
        Me.GridColumn136.FieldName = "id_taxes"
        Me.GridColumn136.Name = "GridColumn136"
        Me.GridColumn136.OptionsColumn.AllowEdit = False
        Me.GridColumn136.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn136.Visible = True
        Me.GridColumn136.VisibleIndex = 14
        Me.GridColumn136.Width = 46
        '
        'GridColumn137
        '
        Me.GridColumn137.Caption = "Env. Tax"
        Me.GridColumn137.FieldName = "et_taxes"
        Me.GridColumn137.Name = "GridColumn137"
        Me.GridColumn137.OptionsColumn.AllowEdit = False
        Me.GridColumn137.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn137.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn137.Visible = True
        Me.GridColumn137.VisibleIndex = 15
        Me.GridColumn137.Width = 46
        '
        'GridColumn138
        '
        Me.GridColumn138.Caption = "Rev. Repl."
        Me.GridColumn138.FieldName = "rrd_taxes"
        Me.GridColumn138.Name = "GridColumn138"
        Me.GridColumn138.OptionsColumn.AllowEdit = False
        Me.GridColumn138.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn138.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn138.Visible = True
        Me.GridColumn138.VisibleIndex = 16
        Me.GridColumn138.Width = 46
        '
        'GridColumn139
        '
        Me.GridColumn139.Caption = "GST Tax"
        Me.GridColumn139.FieldName = "gst_taxes"
        Me.GridColumn139.Name = "GridColumn139"
        Me.GridColumn139.OptionsColumn.AllowEdit = False
        Me.GridColumn139.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn139.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn139.Visible = True
        Me.GridColumn139.VisibleIndex = 18
        Me.GridColumn139.Width = 46
        '
        'GridColumn115
        '
        Me.GridColumn115.Caption = "Excise Tax"
        Me.GridColumn115.FieldName = "excise_taxes"
        Me.GridColumn115.Name = "GridColumn115"
        Me.GridColumn115.OptionsColumn.AllowEdit = False
        Me.GridColumn115.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn115.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn115.Visible = True
        Me.GridColumn115.VisibleIndex = 17
        Me.GridColumn115.Width = 59
        '
        'GridColumn140
        '
        Me.GridColumn140.Caption = "Soc.Fee"
        Me.GridColumn140.FieldName = "social_fee"
        Me.GridColumn140.Name = "GridColumn140"
        Me.GridColumn140.OptionsColumn.AllowEdit = False
        Me.GridColumn140.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn140.Width = 58
        '
        'GridColumn141
        '
        Me.GridColumn141.Caption = "Adm. Fee"
        Me.GridColumn141.FieldName = "admin_fee"
        Me.GridColumn141.Name = "GridColumn141"
        Me.GridColumn141.OptionsColumn.AllowEdit = False
        Me.GridColumn141.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn141.Width = 103
        '
        'GridColumn116
        '
        Me.GridColumn116.Caption = "Activity"
        Me.GridColumn116.ColumnEdit = Me.RepositoryInsert
        Me.GridColumn116.FieldName = "activity"
        Me.GridColumn116.Name = "GridColumn116"
        Me.GridColumn116.Visible = True
        Me.GridColumn116.VisibleIndex = 19
        Me.GridColumn116.Width = 59
        '
        'RepositoryInsert
        '
        Me.RepositoryInsert.AutoHeight = False
        Me.RepositoryInsert.Name = "RepositoryInsert"
        '
        'GridColumn117
        '
        Me.GridColumn117.Caption = "Tariff Desc."
        Me.GridColumn117.FieldName = "tariff_description"
        Me.GridColumn117.Name = "GridColumn117"
        Me.GridColumn117.OptionsColumn.AllowEdit = False
        Me.GridColumn117.Visible = True
        Me.GridColumn117.VisibleIndex = 20
        Me.GridColumn117.Width = 80
        '
        'GridColumn192
        '
        Me.GridColumn192.Caption = "Sup Wgt"
        Me.GridColumn192.FieldName = "suppl_weight"
        Me.GridColumn192.Name = "GridColumn192"
        Me.GridColumn192.OptionsColumn.AllowEdit = False
        Me.GridColumn192.Visible = True
        Me.GridColumn192.VisibleIndex = 24
        '
        'GridColumn193
        '
        Me.GridColumn193.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn193.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn193.Caption = "SW Unit"
        Me.GridColumn193.FieldName = "suppl_weight_unit"
        Me.GridColumn193.Name = "GridColumn193"
        Me.GridColumn193.OptionsColumn.AllowEdit = False
        Me.GridColumn193.Visible = True
        Me.GridColumn193.VisibleIndex = 25
        '
        'GridColumn194
        '
        Me.GridColumn194.Caption = "Sup Qty"
        Me.GridColumn194.FieldName = "suppl_qty"
        Me.GridColumn194.Name = "GridColumn194"
        Me.GridColumn194.OptionsColumn.AllowEdit = False
        Me.GridColumn194.Visible = True
        Me.GridColumn194.VisibleIndex = 22
        '
        'GridColumn195
        '
        Me.GridColumn195.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn195.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn195.Caption = "SQ Unit"
        Me.GridColumn195.FieldName = "suppl_desc"
        Me.GridColumn195.Name = "GridColumn195"
        Me.GridColumn195.OptionsColumn.AllowEdit = False
        Me.GridColumn195.Visible = True
        Me.GridColumn195.VisibleIndex = 23
        '
        'GridColumn196
        '
        Me.GridColumn196.Caption = "Pre.Doc"
        Me.GridColumn196.FieldName = "preceeding_code"
        Me.GridColumn196.Name = "GridColumn196"
        Me.GridColumn196.OptionsColumn.AllowEdit = False
        '
        'GridColumn197
        '
        Me.GridColumn197.Caption = "CalcMode"
        Me.GridColumn197.FieldName = "calculation_mode"
        Me.GridColumn197.Name = "GridColumn197"
        Me.GridColumn197.OptionsColumn.AllowEdit = False
        '
        'GridColumn198
        '
        Me.GridColumn198.Caption = "AltGrp"
        Me.GridColumn198.FieldName = "alternate_group"
        Me.GridColumn198.Name = "GridColumn198"
        Me.GridColumn198.OptionsColumn.AllowEdit = False
        '
        'GridColumn199
        '
        Me.GridColumn199.Caption = "VIN#"
        Me.GridColumn199.FieldName = "vin_number"
        Me.GridColumn199.Name = "GridColumn199"
        Me.GridColumn199.OptionsColumn.AllowEdit = False
        '
        'GridColumn200
        '
        Me.GridColumn200.Caption = "Exempt"
        Me.GridColumn200.FieldName = "id_rate_exemption"
        Me.GridColumn200.Name = "GridColumn200"
        Me.GridColumn200.OptionsColumn.AllowEdit = False
        '
        'GridColumn201
        '
        Me.GridColumn201.Caption = "Addl.Chg"
        Me.GridColumn201.FieldName = "additional_charge"
        Me.GridColumn201.Name = "GridColumn201"
        Me.GridColumn201.OptionsColumn.AllowEdit = False
        Me.GridColumn201.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        '
        'GridColumn202
        '
        Me.GridColumn202.Caption = "Disc"
        Me.GridColumn202.FieldName = "discount"
        Me.GridColumn202.Name = "GridColumn202"
        Me.GridColumn202.OptionsColumn.AllowEdit = False
        Me.GridColumn202.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        '
        'GridColumn210
        '
        Me.GridColumn210.Caption = "Invoice Currency"
        Me.GridColumn210.FieldName = "supplier_fob"
        Me.GridColumn210.Name = "GridColumn210"
        Me.GridColumn210.OptionsColumn.AllowEdit = False
        Me.GridColumn210.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        '
        'GridColumn211
        '
        Me.GridColumn211.Caption = "Exch. Rate"
        Me.GridColumn211.FieldName = "exchange_rate"
        Me.GridColumn211.Name = "GridColumn211"
        Me.GridColumn211.OptionsColumn.AllowEdit = False
        '
        'GridColumn212
        '
        Me.GridColumn212.Caption = "Rec#"
        Me.GridColumn212.FieldName = "record_number"
        Me.GridColumn212.Name = "GridColumn212"
        '
        'GridColumn221
        '
        Me.GridColumn221.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn221.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn221.Caption = "B/L Pkg Cnt"
        Me.GridColumn221.FieldName = "packages"
        Me.GridColumn221.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn221.Name = "GridColumn221"
        Me.GridColumn221.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn221.Visible = True
        Me.GridColumn221.VisibleIndex = 26
        '
        'GridColumn222
        '
        Me.GridColumn222.Caption = "ID Rate"
        Me.GridColumn222.FieldName = "id_rate"
        Me.GridColumn222.Name = "GridColumn222"
        Me.GridColumn222.OptionsColumn.AllowEdit = False
        '
        'GridColumn223
        '
        Me.GridColumn223.Caption = "RRD Rate"
        Me.GridColumn223.FieldName = "rrd_rate"
        Me.GridColumn223.Name = "GridColumn223"
        Me.GridColumn223.OptionsColumn.AllowEdit = False
        '
        'GridColumn224
        '
        Me.GridColumn224.Caption = "Ex Rate"
        Me.GridColumn224.FieldName = "excise_rate"
        Me.GridColumn224.Name = "GridColumn224"
        Me.GridColumn224.OptionsColumn.AllowEdit = False
        '
        'GridColumn225
        '
        Me.GridColumn225.Caption = "ET Rate"
        Me.GridColumn225.FieldName = "et_rate"
        Me.GridColumn225.Name = "GridColumn225"
        Me.GridColumn225.OptionsColumn.AllowEdit = False
        '
        'GridColumn226
        '
        Me.GridColumn226.Caption = "GST Rate"
        Me.GridColumn226.FieldName = "gst_rate"
        Me.GridColumn226.Name = "GridColumn226"
        Me.GridColumn226.OptionsColumn.AllowEdit = False
        '
        'GridColumn227
        '
        Me.GridColumn227.Caption = "ID Exempt"
        Me.GridColumn227.FieldName = "id_rate_exemption"
        Me.GridColumn227.Name = "GridColumn227"
        Me.GridColumn227.OptionsColumn.AllowEdit = False
        '
        'GridColumn228
        '
        Me.GridColumn228.Caption = "RRD Exempt"
        Me.GridColumn228.FieldName = "rrd_rate_exemption"
        Me.GridColumn228.Name = "GridColumn228"
        Me.GridColumn228.OptionsColumn.AllowEdit = False
        '
        'GridColumn229
        '
        Me.GridColumn229.Caption = "Ex Exempt"
        Me.GridColumn229.FieldName = "excise_rate_exemption"
        Me.GridColumn229.Name = "GridColumn229"
        Me.GridColumn229.OptionsColumn.AllowEdit = False
        '
        'GridColumn230
        '
        Me.GridColumn230.Caption = "ET Exempt"
        Me.GridColumn230.FieldName = "et_rate_exemption"
        Me.GridColumn230.Name = "GridColumn230"
        Me.GridColumn230.OptionsColumn.AllowEdit = False
        '
        'GridColumn231
        '
        Me.GridColumn231.Caption = "GST Exempt"
        Me.GridColumn231.FieldName = "gst_rate_exemption"
        Me.GridColumn231.Name = "GridColumn231"
        Me.GridColumn231.OptionsColumn.AllowEdit = False
        '
        'GridColumn232
        '
        Me.GridColumn232.Caption = "PkgCode"
        Me.GridColumn232.FieldName = "package_code"
        Me.GridColumn232.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.GridColumn232.Name = "GridColumn232"
        Me.GridColumn232.OptionsColumn.AllowEdit = False
        Me.GridColumn232.Visible = True
        Me.GridColumn232.VisibleIndex = 21
        '
        'GridColumn235
        '
        Me.GridColumn235.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn235.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn235.Caption = "Qty to Bond"
        Me.GridColumn235.DisplayFormat.FormatString = "{0:n0}"
        Me.GridColumn235.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn235.FieldName = "packing_list"
        Me.GridColumn235.Name = "GridColumn235"
        '
        'GridColumn238
        '
        Me.GridColumn238.Caption = "Source Entry"
        Me.GridColumn238.FieldName = "source_entry"
        Me.GridColumn238.Name = "GridColumn238"
        Me.GridColumn238.OptionsColumn.AllowEdit = False
        '
        'GridColumn239
        '
        Me.GridColumn239.Caption = "Bonding #"
        Me.GridColumn239.FieldName = "bonding_number"
        Me.GridColumn239.Name = "GridColumn239"
        Me.GridColumn239.OptionsColumn.AllowEdit = False
        Me.GridColumn239.Visible = True
        Me.GridColumn239.VisibleIndex = 27
        '
        'GridColumn240
        '
        Me.GridColumn240.Caption = "CPC Code"
        Me.GridColumn240.FieldName = "cpc_code"
        Me.GridColumn240.Name = "GridColumn240"
        Me.GridColumn240.OptionsColumn.AllowEdit = False
        Me.GridColumn240.Visible = True
        Me.GridColumn240.VisibleIndex = 28
        '
        'EntrySummary
        '
        Me.EntrySummary.Controls.Add(Me.ControlContainer3)
        Me.EntrySummary.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.EntrySummary.FloatVertical = True
        Me.EntrySummary.ID = New System.Guid("46bf5b7f-8f8d-4d1f-9434-384786582df5")
        Me.EntrySummary.Location = New System.Drawing.Point(0, 0)
        Me.EntrySummary.Name = "EntrySummary"
        Me.EntrySummary.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.EntrySummary.SavedIndex = 0
        Me.EntrySummary.Size = New System.Drawing.Size(1292, 699)
        Me.EntrySummary.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Top
        Me.EntrySummary.Text = "Calculate Duties/Taxes"
        Me.EntrySummary.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer3
        '
        Me.ControlContainer3.Controls.Add(Me.XtraTabControl2)
        Me.ControlContainer3.Controls.Add(Me.btnclearsummary)
        Me.ControlContainer3.Location = New System.Drawing.Point(3, 25)
        Me.ControlContainer3.Name = "ControlContainer3"
        Me.ControlContainer3.Size = New System.Drawing.Size(1286, 671)
        Me.ControlContainer3.TabIndex = 0
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl2.Location = New System.Drawing.Point(5, 6)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl2.Size = New System.Drawing.Size(1282, 605)
        Me.XtraTabControl2.TabIndex = 54
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2})
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1273, 571)
        Me.XtraTabPage2.Text = "Calculation of Duties"
        '
        'btnclearsummary
        '
        Me.btnclearsummary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnclearsummary.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclearsummary.Appearance.Options.UseFont = True
        Me.btnclearsummary.Location = New System.Drawing.Point(1089, 616)
        Me.btnclearsummary.Name = "btnclearsummary"
        Me.btnclearsummary.Size = New System.Drawing.Size(140, 36)
        Me.btnclearsummary.TabIndex = 53
        Me.btnclearsummary.Text = "Close Panel"
        '
        'EntryDetails
        '
        Me.EntryDetails.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EntryDetails.Appearance.Options.UseFont = True
        Me.EntryDetails.Controls.Add(Me.ControlContainer4)
        Me.EntryDetails.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.EntryDetails.ID = New System.Guid("4ba6e00e-5ee4-43f3-99f3-f95d2185cad3")
        Me.EntryDetails.Location = New System.Drawing.Point(0, 0)
        Me.EntryDetails.Name = "EntryDetails"
        Me.EntryDetails.Options.ShowAutoHideButton = False
        Me.EntryDetails.Options.ShowCloseButton = False
        Me.EntryDetails.Options.ShowMaximizeButton = False
        Me.EntryDetails.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.EntryDetails.SavedIndex = 0
        Me.EntryDetails.Size = New System.Drawing.Size(1292, 704)
        Me.EntryDetails.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Top
        Me.EntryDetails.Text = "Manage Entries and Documents"
        Me.EntryDetails.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer4
        '
        Me.ControlContainer4.Location = New System.Drawing.Point(3, 25)
        Me.ControlContainer4.Name = "ControlContainer4"
        Me.ControlContainer4.Size = New System.Drawing.Size(1286, 676)
        Me.ControlContainer4.TabIndex = 0
        '
        'EntryHeader
        '
        Me.EntryHeader.Controls.Add(Me.ControlContainer1)
        Me.EntryHeader.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.EntryHeader.ID = New System.Guid("687fb6c7-8b07-471d-9073-203bb513ff89")
        Me.EntryHeader.Location = New System.Drawing.Point(0, 0)
        Me.EntryHeader.Name = "EntryHeader"
        Me.EntryHeader.Options.ShowAutoHideButton = False
        Me.EntryHeader.Options.ShowCloseButton = False
        Me.EntryHeader.Options.ShowMaximizeButton = False
        Me.EntryHeader.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.EntryHeader.SavedIndex = 0
        Me.EntryHeader.Size = New System.Drawing.Size(1292, 700)
        Me.EntryHeader.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Right
        Me.EntryHeader.Text = "Declaration Header/Footer"
        Me.EntryHeader.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.HeaderPanel)
        Me.ControlContainer1.Location = New System.Drawing.Point(3, 25)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(1286, 672)
        Me.ControlContainer1.TabIndex = 0
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeaderPanel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.HeaderPanel.Appearance.Options.UseForeColor = True
        Me.HeaderPanel.Enabled = False
        Me.HeaderPanel.Location = New System.Drawing.Point(0, 5)
        Me.HeaderPanel.Name = "HeaderPanel"
        Me.HeaderPanel.Size = New System.Drawing.Size(1286, 454)
        Me.HeaderPanel.TabIndex = 0
        '
        'PurchaseItems
        '
        Me.PurchaseItems.Controls.Add(Me.ControlContainer6)
        Me.PurchaseItems.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.PurchaseItems.ID = New System.Guid("f12f251f-5f60-4679-a6d7-2f58d836eb6d")
        Me.PurchaseItems.Location = New System.Drawing.Point(0, -660)
        Me.PurchaseItems.Name = "PurchaseItems"
        Me.PurchaseItems.Options.ShowAutoHideButton = False
        Me.PurchaseItems.Options.ShowCloseButton = False
        Me.PurchaseItems.Options.ShowMaximizeButton = False
        Me.PurchaseItems.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.PurchaseItems.SavedIndex = 0
        Me.PurchaseItems.Size = New System.Drawing.Size(1189, 660)
        Me.PurchaseItems.Text = "Items on Active Purchase Orders"
        Me.PurchaseItems.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ControlContainer6
        '
        Me.ControlContainer6.Controls.Add(Me.btnclearscreen)
        Me.ControlContainer6.Controls.Add(Me.btndisplay)
        Me.ControlContainer6.Controls.Add(Me.PanelControl12)
        Me.ControlContainer6.Location = New System.Drawing.Point(3, 25)
        Me.ControlContainer6.Name = "ControlContainer6"
        Me.ControlContainer6.Size = New System.Drawing.Size(1183, 632)
        Me.ControlContainer6.TabIndex = 0
        '
        'btnclearscreen
        '
        Me.btnclearscreen.Location = New System.Drawing.Point(1070, 10)
        Me.btnclearscreen.Name = "btnclearscreen"
        Me.btnclearscreen.Size = New System.Drawing.Size(107, 29)
        Me.btnclearscreen.TabIndex = 2
        Me.btnclearscreen.Text = "Clear Items"
        '
        'btndisplay
        '
        Me.btndisplay.Location = New System.Drawing.Point(957, 10)
        Me.btndisplay.Name = "btndisplay"
        Me.btndisplay.Size = New System.Drawing.Size(107, 29)
        Me.btndisplay.TabIndex = 1
        Me.btndisplay.Text = "Display Items"
        '
        'PanelControl12
        '
        Me.PanelControl12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl12.Controls.Add(Me.GridControl1)
        Me.PanelControl12.Location = New System.Drawing.Point(4, 49)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(1176, 576)
        Me.PanelControl12.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView12
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2, Me.RepositoryItemCheckEdit3})
        Me.GridControl1.Size = New System.Drawing.Size(1172, 572)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView12, Me.GridView13})
        '
        'GridView12
        '
        Me.GridView12.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Snow
        Me.GridView12.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView12.Appearance.Empty.BackColor = System.Drawing.Color.Snow
        Me.GridView12.Appearance.Empty.Options.UseBackColor = True
        Me.GridView12.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView12.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView12.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView12.Appearance.Row.Options.UseFont = True
        Me.GridView12.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn114, Me.GridColumn106, Me.GridColumn107, Me.GridColumn108, Me.GridColumn109, Me.GridColumn110, Me.GridColumn111, Me.GridColumn112, Me.GridColumn113})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.PaleGreen
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.Column = Me.GridColumn109
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.GreaterOrEqual
        StyleFormatCondition1.Value1 = 0
        StyleFormatCondition2.Appearance.BackColor = System.Drawing.Color.PaleGreen
        StyleFormatCondition2.Appearance.Options.UseBackColor = True
        StyleFormatCondition2.Column = Me.GridColumn111
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.GreaterOrEqual
        StyleFormatCondition2.Value1 = 0
        StyleFormatCondition3.Appearance.BackColor = System.Drawing.Color.PaleGreen
        StyleFormatCondition3.Appearance.Options.UseBackColor = True
        StyleFormatCondition3.Column = Me.GridColumn110
        StyleFormatCondition3.Condition = DevExpress.XtraGrid.FormatConditionEnum.GreaterOrEqual
        StyleFormatCondition3.Value1 = 0
        Me.GridView12.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1, StyleFormatCondition2, StyleFormatCondition3})
        Me.GridView12.GridControl = Me.GridControl1
        Me.GridView12.Name = "GridView12"
        Me.GridView12.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView12.OptionsView.RowAutoHeight = True
        '
        'GridColumn114
        '
        Me.GridColumn114.Caption = "Order #"
        Me.GridColumn114.FieldName = "order_number"
        Me.GridColumn114.Name = "GridColumn114"
        Me.GridColumn114.OptionsColumn.AllowEdit = False
        Me.GridColumn114.Visible = True
        Me.GridColumn114.VisibleIndex = 0
        Me.GridColumn114.Width = 115
        '
        'GridColumn106
        '
        Me.GridColumn106.Caption = "Stock No."
        Me.GridColumn106.FieldName = "stock_no"
        Me.GridColumn106.Name = "GridColumn106"
        Me.GridColumn106.OptionsColumn.AllowEdit = False
        Me.GridColumn106.Visible = True
        Me.GridColumn106.VisibleIndex = 1
        Me.GridColumn106.Width = 134
        '
        'GridColumn107
        '
        Me.GridColumn107.Caption = "Item Name / Description"
        Me.GridColumn107.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn107.FieldName = "item_name"
        Me.GridColumn107.Name = "GridColumn107"
        Me.GridColumn107.OptionsColumn.AllowEdit = False
        Me.GridColumn107.Visible = True
        Me.GridColumn107.VisibleIndex = 2
        Me.GridColumn107.Width = 415
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridColumn108
        '
        Me.GridColumn108.Caption = "Tariff No."
        Me.GridColumn108.FieldName = "tariff_no"
        Me.GridColumn108.Name = "GridColumn108"
        Me.GridColumn108.OptionsColumn.AllowEdit = False
        Me.GridColumn108.Visible = True
        Me.GridColumn108.VisibleIndex = 3
        Me.GridColumn108.Width = 117
        '
        'GridColumn112
        '
        Me.GridColumn112.Caption = "Line Number"
        Me.GridColumn112.FieldName = "line_no"
        Me.GridColumn112.Name = "GridColumn112"
        Me.GridColumn112.OptionsColumn.AllowEdit = False
        '
        'GridColumn113
        '
        Me.GridColumn113.Caption = "Include"
        Me.GridColumn113.ColumnEdit = Me.RepositoryItemCheckEdit3
        Me.GridColumn113.FieldName = "include"
        Me.GridColumn113.Name = "GridColumn113"
        Me.GridColumn113.Visible = True
        Me.GridColumn113.VisibleIndex = 7
        Me.GridColumn113.Width = 109
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemCheckEdit3.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit3.ValueUnchecked = "N"
        '
        'GridView13
        '
        Me.GridView13.GridControl = Me.GridControl1
        Me.GridView13.Name = "GridView13"
        '
        'barbtnInvoices
        '
        Me.barbtnInvoices.Caption = "Reset Invoice Numbers"
        Me.barbtnInvoices.Id = 9
        Me.barbtnInvoices.Name = "barbtnInvoices"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Resequence Entry"
        Me.BarSubItem1.Id = 10
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarResequenceLine
        '
        Me.BarResequenceLine.Caption = "Resequence Entry"
        Me.BarResequenceLine.Id = 11
        Me.BarResequenceLine.Name = "BarResequenceLine"
        '
        'BarResetInvoiceLines
        '
        Me.BarResetInvoiceLines.Caption = "Reset Invoice Page Number"
        Me.BarResetInvoiceLines.Id = 18
        Me.BarResetInvoiceLines.Name = "BarResetInvoiceLines"
        '
        'BarButtonDeleteLines
        '
        Me.BarButtonDeleteLines.Caption = "Delete all Lines"
        Me.BarButtonDeleteLines.Id = 19
        Me.BarButtonDeleteLines.Name = "BarButtonDeleteLines"
        '
        'barbuttoninsert
        '
        Me.barbuttoninsert.Caption = "Insert Line Item"
        Me.barbuttoninsert.Id = 23
        Me.barbuttoninsert.Name = "barbuttoninsert"
        Me.barbuttoninsert.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barbuttoninsert.UseOwnFont = True
        '
        'BarRenumberInv
        '
        Me.BarRenumberInv.Caption = "Renumber Invoice #"
        Me.BarRenumberInv.Id = 24
        Me.BarRenumberInv.Name = "BarRenumberInv"
        Me.BarRenumberInv.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarRenumberInv.UseOwnFont = True
        '
        'BtnAttach
        '
        Me.BtnAttach.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAttach.Appearance.Options.UseFont = True
        Me.BtnAttach.DropDownControl = Me.PopupUtilities
        Me.BtnAttach.Enabled = False
        Me.BtnAttach.ImageIndex = 21
        Me.BtnAttach.ImageList = Me.ImageCollection2
        Me.BtnAttach.Location = New System.Drawing.Point(306, 2)
        Me.BtnAttach.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnAttach.Name = "BtnAttach"
        BarManager2.SetPopupContextMenu(Me.BtnAttach, Me.PopupUtilities)
        Me.BtnAttach.Size = New System.Drawing.Size(134, 43)
        Me.BtnAttach.TabIndex = 191
        Me.BtnAttach.Text = "Utilities"
        '
        'PopupAdmin
        '
        Me.PopupAdmin.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MNUINVENTORY), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUTARIFF), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUCOMPANIES), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUFINANCIALS), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUOTHERCONTROLS), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUDEFAULTVALUES)})
        Me.PopupAdmin.Manager = Me.BarManager1
        Me.PopupAdmin.Name = "PopupAdmin"
        '
        'MNUINVENTORY
        '
        Me.MNUINVENTORY.Caption = "Inventory Manager"
        Me.MNUINVENTORY.Id = 16
        Me.MNUINVENTORY.Name = "MNUINVENTORY"
        Me.MNUINVENTORY.OwnFont = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUINVENTORY.UseOwnFont = True
        '
        'MNUTARIFF
        '
        Me.MNUTARIFF.Caption = "Customs Tariff Manager"
        Me.MNUTARIFF.Id = 18
        Me.MNUTARIFF.Name = "MNUTARIFF"
        Me.MNUTARIFF.OwnFont = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUTARIFF.UseOwnFont = True
        '
        'MNUCOMPANIES
        '
        Me.MNUCOMPANIES.Caption = "Importers\Suppliers"
        Me.MNUCOMPANIES.Id = 27
        Me.MNUCOMPANIES.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MNUIMPORTERS), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUSUPPLIERS), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUDECLARANTS)})
        Me.MNUCOMPANIES.Name = "MNUCOMPANIES"
        Me.MNUCOMPANIES.OwnFont = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUCOMPANIES.UseOwnFont = True
        '
        'MNUIMPORTERS
        '
        Me.MNUIMPORTERS.Caption = "Importer Codes"
        Me.MNUIMPORTERS.Id = 36
        Me.MNUIMPORTERS.Name = "MNUIMPORTERS"
        Me.MNUIMPORTERS.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUIMPORTERS.UseOwnFont = True
        '
        'MNUSUPPLIERS
        '
        Me.MNUSUPPLIERS.Caption = "Supplier Codes"
        Me.MNUSUPPLIERS.Id = 37
        Me.MNUSUPPLIERS.Name = "MNUSUPPLIERS"
        Me.MNUSUPPLIERS.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUSUPPLIERS.UseOwnFont = True
        '
        'MNUDECLARANTS
        '
        Me.MNUDECLARANTS.Caption = "Declarants"
        Me.MNUDECLARANTS.Id = 45
        Me.MNUDECLARANTS.Name = "MNUDECLARANTS"
        Me.MNUDECLARANTS.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUDECLARANTS.UseOwnFont = True
        '
        'MNUFINANCIALS
        '
        Me.MNUFINANCIALS.Caption = "Financial Controls"
        Me.MNUFINANCIALS.Id = 29
        Me.MNUFINANCIALS.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MNUBANKS), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUBRANCHES), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUCURRENCIES), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUEXCHANGERATE), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUPAYMENTTYPES), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUTERMSOFPAYMENT)})
        Me.MNUFINANCIALS.Name = "MNUFINANCIALS"
        Me.MNUFINANCIALS.OwnFont = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUFINANCIALS.UseOwnFont = True
        '
        'MNUBANKS
        '
        Me.MNUBANKS.Caption = "Banks Definition"
        Me.MNUBANKS.Id = 30
        Me.MNUBANKS.Name = "MNUBANKS"
        '
        'MNUBRANCHES
        '
        Me.MNUBRANCHES.Caption = "Bank Branches"
        Me.MNUBRANCHES.Id = 31
        Me.MNUBRANCHES.Name = "MNUBRANCHES"
        '
        'MNUCURRENCIES
        '
        Me.MNUCURRENCIES.Caption = "Currency Definition"
        Me.MNUCURRENCIES.Id = 32
        Me.MNUCURRENCIES.Name = "MNUCURRENCIES"
        '
        'MNUEXCHANGERATE
        '
        Me.MNUEXCHANGERATE.Caption = "Exchange Rates"
        Me.MNUEXCHANGERATE.Id = 33
        Me.MNUEXCHANGERATE.Name = "MNUEXCHANGERATE"
        Me.MNUEXCHANGERATE.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'MNUPAYMENTTYPES
        '
        Me.MNUPAYMENTTYPES.Caption = "Payment Types"
        Me.MNUPAYMENTTYPES.Id = 34
        Me.MNUPAYMENTTYPES.Name = "MNUPAYMENTTYPES"
        Me.MNUPAYMENTTYPES.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'MNUTERMSOFPAYMENT
        '
        Me.MNUTERMSOFPAYMENT.Caption = "Terms of Payment"
        Me.MNUTERMSOFPAYMENT.Id = 35
        Me.MNUTERMSOFPAYMENT.Name = "MNUTERMSOFPAYMENT"
        '
        'MNUOTHERCONTROLS
        '
        Me.MNUOTHERCONTROLS.Caption = "Other Controls"
        Me.MNUOTHERCONTROLS.Id = 38
        Me.MNUOTHERCONTROLS.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MNUCOUNTRIES), New DevExpress.XtraBars.LinkPersistInfo(Me.barbuttoncpcs), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUDELIVERY), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUDEPARTMENTS), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUPACKAGES), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUREGIMES), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUREGIONS), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUVEHICLETYPE), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUWAREHOUSES), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonVessels), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnProcedures)})
        Me.MNUOTHERCONTROLS.Name = "MNUOTHERCONTROLS"
        Me.MNUOTHERCONTROLS.OwnFont = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUOTHERCONTROLS.UseOwnFont = True
        '
        'MNUCOUNTRIES
        '
        Me.MNUCOUNTRIES.Caption = "Country Codes"
        Me.MNUCOUNTRIES.Id = 39
        Me.MNUCOUNTRIES.Name = "MNUCOUNTRIES"
        Me.MNUCOUNTRIES.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUCOUNTRIES.UseOwnFont = True
        '
        'barbuttoncpcs
        '
        Me.barbuttoncpcs.Caption = "CPCs"
        Me.barbuttoncpcs.Id = 60
        Me.barbuttoncpcs.Name = "barbuttoncpcs"
        Me.barbuttoncpcs.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barbuttoncpcs.UseOwnFont = True
        '
        'MNUDELIVERY
        '
        Me.MNUDELIVERY.Caption = "Delivery Codes"
        Me.MNUDELIVERY.Id = 40
        Me.MNUDELIVERY.Name = "MNUDELIVERY"
        Me.MNUDELIVERY.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUDELIVERY.UseOwnFont = True
        '
        'MNUDEPARTMENTS
        '
        Me.MNUDEPARTMENTS.Caption = "Departments"
        Me.MNUDEPARTMENTS.Id = 41
        Me.MNUDEPARTMENTS.Name = "MNUDEPARTMENTS"
        Me.MNUDEPARTMENTS.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUDEPARTMENTS.UseOwnFont = True
        '
        'MNUPACKAGES
        '
        Me.MNUPACKAGES.Caption = "Package Codes"
        Me.MNUPACKAGES.Id = 42
        Me.MNUPACKAGES.Name = "MNUPACKAGES"
        Me.MNUPACKAGES.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUPACKAGES.UseOwnFont = True
        '
        'MNUREGIMES
        '
        Me.MNUREGIMES.Caption = "Regimes"
        Me.MNUREGIMES.Id = 43
        Me.MNUREGIMES.Name = "MNUREGIMES"
        Me.MNUREGIMES.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUREGIMES.UseOwnFont = True
        '
        'MNUREGIONS
        '
        Me.MNUREGIONS.Caption = "Regions"
        Me.MNUREGIONS.Id = 44
        Me.MNUREGIONS.Name = "MNUREGIONS"
        Me.MNUREGIONS.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUREGIONS.UseOwnFont = True
        '
        'MNUVEHICLETYPE
        '
        Me.MNUVEHICLETYPE.Caption = "Vehicle Type Definition"
        Me.MNUVEHICLETYPE.Id = 46
        Me.MNUVEHICLETYPE.Name = "MNUVEHICLETYPE"
        Me.MNUVEHICLETYPE.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUVEHICLETYPE.UseOwnFont = True
        '
        'MNUWAREHOUSES
        '
        Me.MNUWAREHOUSES.Caption = "Warehouses"
        Me.MNUWAREHOUSES.Id = 47
    End Sub

End Class
