Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim ConditionValidationRule29 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule30 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule31 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule32 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        '
        'cpcgrid
        '
        Me.cpcgrid.Name = "cpcgrid"
        Me.cpcgrid.Size = New System.Drawing.Size(569, 800)
        Me.cpcgrid.TabIndex = 1
        Me.cpcgrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView3.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.Row.Options.UseFont = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14})
        Me.GridView3.GridControl = Me.cpcgrid
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Regime"
        Me.GridColumn11.FieldName = "regime"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        Me.GridColumn11.Width = 91
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "CPC Code"
        Me.GridColumn12.FieldName = "code"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        Me.GridColumn12.Width = 86
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Description / Details of Customs Procedure Code (CPC)"
        Me.GridColumn13.FieldName = "description"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 2
        Me.GridColumn13.Width = 716
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "GridColumn14"
        Me.GridColumn14.FieldName = "cfz"
        Me.GridColumn14.Name = "GridColumn14"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.GridControl3)
        Me.XtraTabPage4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.PageVisible = False
        Me.XtraTabPage4.Size = New System.Drawing.Size(20, 4)
        Me.XtraTabPage4.Text = "Exemption Procedure Codes"
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.GridView4
        Me.GridControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(20, 4)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView4.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.Row.Options.UseFont = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn22, Me.GridColumn24})
        Me.GridView4.GridControl = Me.GridControl3
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Exemption Code"
        Me.GridColumn22.FieldName = "code"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 0
        Me.GridColumn22.Width = 96
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Item Description"
        Me.GridColumn24.FieldName = "description"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 1
        Me.GridColumn24.Width = 785
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.gridTariff)
        Me.XtraTabPage7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.PageVisible = False
        Me.XtraTabPage7.Size = New System.Drawing.Size(20, 4)
        Me.XtraTabPage7.Text = "Customs Tariff (Selection)"
        '
        'gridTariff
        '
        Me.gridTariff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridTariff.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gridTariff.Location = New System.Drawing.Point(0, 0)
        Me.gridTariff.MainView = Me.ratesview
        Me.gridTariff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gridTariff.Name = "gridTariff"
        Me.gridTariff.Size = New System.Drawing.Size(20, 4)
        Me.gridTariff.TabIndex = 0
        Me.gridTariff.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ratesview})
        '
        'ratesview
        '
        Me.ratesview.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ratesview.Appearance.Row.Options.UseFont = True
        Me.ratesview.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33})
        Me.ratesview.GridControl = Me.gridTariff
        Me.ratesview.Name = "ratesview"
        Me.ratesview.OptionsBehavior.Editable = False
        Me.ratesview.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Tariff #"
        Me.GridColumn27.FieldName = "tariff_no"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 0
        Me.GridColumn27.Width = 120
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Agreement"
        Me.GridColumn28.FieldName = "agreement_code"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 1
        Me.GridColumn28.Width = 154
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Description"
        Me.GridColumn29.FieldName = "description"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 2
        Me.GridColumn29.Width = 348
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Rpt. Unit"
        Me.GridColumn30.FieldName = "rpt_unit"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 3
        Me.GridColumn30.Width = 98
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Calc. Mode"
        Me.GridColumn31.FieldName = "calculation_mode"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 4
        Me.GridColumn31.Width = 128
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Id Rate"
        Me.GridColumn32.FieldName = "id_rate"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 5
        Me.GridColumn32.Width = 108
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Status"
        Me.GridColumn33.FieldName = "tax_status"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 6
        Me.GridColumn33.Width = 132
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Location = New System.Drawing.Point(749, 20)
        Me.PanelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(12, 22)
        Me.PanelControl5.TabIndex = 17
        Me.PanelControl5.Visible = False
        '
        'btnnavigateprevious
        '
        Me.btnnavigateprevious.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnavigateprevious.Appearance.Options.UseFont = True
        Me.btnnavigateprevious.Location = New System.Drawing.Point(661, 10)
        Me.btnnavigateprevious.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnavigateprevious.Name = "btnnavigateprevious"
        Me.btnnavigateprevious.Size = New System.Drawing.Size(45, 28)
        Me.btnnavigateprevious.TabIndex = 169
        Me.btnnavigateprevious.Text = "<"
        Me.btnnavigateprevious.ToolTip = "Display the previous record"
        Me.btnnavigateprevious.Visible = False
        '
        'btnSaveitem
        '
        Me.btnSaveitem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveitem.Appearance.BackColor = System.Drawing.Color.Beige
        Me.btnSaveitem.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveitem.Appearance.Options.UseBackColor = True
        Me.btnSaveitem.Appearance.Options.UseFont = True
        Me.btnSaveitem.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnSaveitem.Enabled = False
        Me.btnSaveitem.ImageIndex = 7
        Me.btnSaveitem.ImageList = Me.ImageCollection2
        Me.btnSaveitem.Location = New System.Drawing.Point(7, 2)
        Me.btnSaveitem.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSaveitem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSaveitem.Name = "btnSaveitem"
        Me.btnSaveitem.Size = New System.Drawing.Size(128, 44)
        Me.btnSaveitem.TabIndex = 59
        Me.btnSaveitem.Text = "Save  (F5)"
        '
        'btnnavigationhome
        '
        Me.btnnavigationhome.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnavigationhome.Appearance.Options.UseFont = True
        Me.btnnavigationhome.Location = New System.Drawing.Point(685, -2)
        Me.btnnavigationhome.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnavigationhome.Name = "btnnavigationhome"
        Me.btnnavigationhome.Size = New System.Drawing.Size(45, 28)
        Me.btnnavigationhome.TabIndex = 168
        Me.btnnavigationhome.Text = "|<<"
        Me.btnnavigationhome.ToolTip = "Move to  / Display the first record"
        Me.btnnavigationhome.Visible = False
        '
        'btnclassify
        '
        Me.btnclassify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnclassify.Appearance.BackColor = System.Drawing.Color.Beige
        Me.btnclassify.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclassify.Appearance.Options.UseBackColor = True
        Me.btnclassify.Appearance.Options.UseFont = True
        Me.btnclassify.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnclassify.Enabled = False
        Me.btnclassify.ImageList = Me.ImageCollection2
        Me.btnclassify.Location = New System.Drawing.Point(147, 2)
        Me.btnclassify.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnclassify.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclassify.Name = "btnclassify"
        Me.btnclassify.Size = New System.Drawing.Size(128, 44)
        Me.btnclassify.TabIndex = 153
        Me.btnclassify.Text = "Product Editor"
        Me.btnclassify.ToolTip = "Classify Inventory item, change default weight, description, repacking quantity"
        '
        'btntariff
        '
        Me.btntariff.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btntariff.Appearance.BackColor = System.Drawing.Color.Beige
        Me.btntariff.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntariff.Appearance.Options.UseBackColor = True
        Me.btntariff.Appearance.Options.UseFont = True
        Me.btntariff.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btntariff.ImageIndex = 58
        Me.btntariff.ImageList = Me.ImageCollection2
        Me.btntariff.Location = New System.Drawing.Point(286, 2)
        Me.btntariff.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btntariff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btntariff.Name = "btntariff"
        Me.btntariff.Size = New System.Drawing.Size(128, 44)
        Me.btntariff.TabIndex = 65
        Me.btntariff.Text = " Tariff"
        Me.btntariff.ToolTip = "Tariff Book"
        '
        'btnDeleteItem
        '
        Me.btnDeleteItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteItem.Appearance.BackColor = System.Drawing.Color.Beige
        Me.btnDeleteItem.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteItem.Appearance.Options.UseBackColor = True
        Me.btnDeleteItem.Appearance.Options.UseFont = True
        Me.btnDeleteItem.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnDeleteItem.Enabled = False
        Me.btnDeleteItem.ImageIndex = 56
        Me.btnDeleteItem.ImageList = Me.ImageCollection2
        Me.btnDeleteItem.Location = New System.Drawing.Point(422, 2)
        Me.btnDeleteItem.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDeleteItem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDeleteItem.Name = "btnDeleteItem"
        Me.btnDeleteItem.Size = New System.Drawing.Size(128, 44)
        Me.btnDeleteItem.TabIndex = 60
        Me.btnDeleteItem.Text = "Delete "
        Me.btnDeleteItem.ToolTip = "Delete selected item from worksheet"
        '
        'Panel11
        '
        Me.Panel11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel11.BackColor = System.Drawing.Color.Maroon
        Me.Panel11.Controls.Add(Me.GroupBox12)
        Me.Panel11.Controls.Add(Me.GroupBox11)
        Me.Panel11.Location = New System.Drawing.Point(887, 0)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(472, 443)
        Me.Panel11.TabIndex = 182
        '
        'GroupBox12
        '
        Me.GroupBox12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox12.Controls.Add(Me.LabelControl195)
        Me.GroupBox12.Controls.Add(Me.LabelControl194)
        Me.GroupBox12.Controls.Add(Me.LabelControl192)
        Me.GroupBox12.Controls.Add(Me.LabelControl189)
        Me.GroupBox12.Controls.Add(Me.textadditional)
        Me.GroupBox12.Controls.Add(Me.LabelControl27)
        Me.GroupBox12.Controls.Add(Me.LabelControl28)
        Me.GroupBox12.Controls.Add(Me.LabelControl29)
        Me.GroupBox12.Controls.Add(Me.textitemcost)
        Me.GroupBox12.Controls.Add(Me.textdiscount)
        Me.GroupBox12.Controls.Add(Me.textitemfob)
        Me.GroupBox12.Controls.Add(Me.LabelControl94)
        Me.GroupBox12.Controls.Add(Me.LabelControl26)
        Me.GroupBox12.Controls.Add(Me.textExchangeRate)
        Me.GroupBox12.Controls.Add(Me.LabelControl25)
        Me.GroupBox12.Controls.Add(Me.cbocurrency)
        Me.GroupBox12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox12.Location = New System.Drawing.Point(1, 263)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox12.Size = New System.Drawing.Size(465, 178)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Worksheet Line item costs"
        '
        'LabelControl195
        '
        Me.LabelControl195.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl195.Appearance.Options.UseFont = True
        Me.LabelControl195.Location = New System.Drawing.Point(35, 148)
        Me.LabelControl195.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl195.Name = "LabelControl195"
        Me.LabelControl195.Size = New System.Drawing.Size(293, 17)
        Me.LabelControl195.TabIndex = 183
        Me.LabelControl195.Text = "(FOB Value at common currency for this entry)"
        '
        'LabelControl194
        '
        Me.LabelControl194.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl194.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl194.Appearance.Options.UseFont = True
        Me.LabelControl194.Appearance.Options.UseForeColor = True
        Me.LabelControl194.Location = New System.Drawing.Point(13, 143)
        Me.LabelControl194.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl194.Name = "LabelControl194"
        Me.LabelControl194.Size = New System.Drawing.Size(11, 30)
        Me.LabelControl194.TabIndex = 182
        Me.LabelControl194.Text = "*"
        '
        'LabelControl192
        '
        Me.LabelControl192.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl192.Appearance.Options.UseFont = True
        Me.LabelControl192.Location = New System.Drawing.Point(232, 57)
        Me.LabelControl192.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl192.Name = "LabelControl192"
        Me.LabelControl192.Size = New System.Drawing.Size(51, 17)
        Me.LabelControl192.TabIndex = 117
        Me.LabelControl192.Text = "Invoice"
        '
        'LabelControl189
        '
        Me.LabelControl189.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl189.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl189.Appearance.Options.UseFont = True
        Me.LabelControl189.Appearance.Options.UseForeColor = True
        Me.LabelControl189.Location = New System.Drawing.Point(96, 46)
        Me.LabelControl189.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl189.Name = "LabelControl189"
        Me.LabelControl189.Size = New System.Drawing.Size(11, 30)
        Me.LabelControl189.TabIndex = 116
        Me.LabelControl189.Text = "*"
        '
        'textadditional
        '
        Me.textadditional.EnterMoveNextControl = True
        Me.textadditional.Location = New System.Drawing.Point(113, 84)
        Me.textadditional.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textadditional.Name = "textadditional"
        Me.textadditional.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textadditional.Properties.Appearance.Options.UseFont = True
        Me.textadditional.Properties.Appearance.Options.UseTextOptions = True
        Me.textadditional.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textadditional.Size = New System.Drawing.Size(105, 23)
        Me.textadditional.StyleController = Me.StyleController1
        Me.textadditional.TabIndex = 2
        Me.textadditional.ToolTip = "Any additional cost applicable to this item"
        ConditionValidationRule29.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule29.ErrorText = "This value is not valid"
        ConditionValidationRule29.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textadditional, ConditionValidationRule29)
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(232, 26)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(216, 17)
        Me.LabelControl27.TabIndex = 24
        Me.LabelControl27.Text = "Normalize to Single Currency:"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Location = New System.Drawing.Point(7, 84)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(102, 17)
        Me.LabelControl28.TabIndex = 25
        Me.LabelControl28.Text = "Addl. Charges"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Location = New System.Drawing.Point(8, 114)
        Me.LabelControl29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(63, 17)
        Me.LabelControl29.TabIndex = 26
        Me.LabelControl29.Text = "Discount"
        '
        'textitemcost
        '
        Me.textitemcost.EnterMoveNextControl = True
        Me.textitemcost.Location = New System.Drawing.Point(301, 49)
        Me.textitemcost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textitemcost.Name = "textitemcost"
        Me.textitemcost.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textitemcost.Properties.Appearance.Options.UseFont = True
        Me.textitemcost.Properties.Appearance.Options.UseTextOptions = True
        Me.textitemcost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textitemcost.Properties.Mask.EditMask = "c"
        Me.textitemcost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textitemcost.Size = New System.Drawing.Size(146, 23)
        Me.textitemcost.StyleController = Me.StyleController1
        Me.textitemcost.TabIndex = 0
        Me.textitemcost.ToolTip = "Cost of the items in Supplier's Currency"
        ConditionValidationRule30.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule30.ErrorText = "This value is not valid"
        ConditionValidationRule30.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textitemcost, ConditionValidationRule30)
        '
        'textdiscount
        '
        Me.textdiscount.EnterMoveNextControl = True
        Me.textdiscount.Location = New System.Drawing.Point(113, 114)
        Me.textdiscount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdiscount.Name = "textdiscount"
        Me.textdiscount.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdiscount.Properties.Appearance.Options.UseFont = True
        Me.textdiscount.Properties.Appearance.Options.UseTextOptions = True
        Me.textdiscount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textdiscount.Size = New System.Drawing.Size(105, 23)
        Me.textdiscount.StyleController = Me.StyleController1
        Me.textdiscount.TabIndex = 4
        Me.textdiscount.ToolTip = "Any discounts applicable to this item"
        ConditionValidationRule31.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule31.ErrorText = "This value is not valid"
        ConditionValidationRule31.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textdiscount, ConditionValidationRule31)
        '
        'textitemfob
        '
        Me.textitemfob.EnterMoveNextControl = True
        Me.textitemfob.Location = New System.Drawing.Point(113, 49)
        Me.textitemfob.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textitemfob.Name = "textitemfob"
        Me.textitemfob.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textitemfob.Properties.Appearance.Options.UseFont = True
        Me.textitemfob.Properties.Appearance.Options.UseTextOptions = True
        Me.textitemfob.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textitemfob.Properties.Mask.EditMask = "c"
        Me.textitemfob.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textitemfob.Properties.ReadOnly = True
        Me.textitemfob.Size = New System.Drawing.Size(105, 23)
        Me.textitemfob.StyleController = Me.StyleController1
        Me.textitemfob.TabIndex = 5
        Me.textitemfob.TabStop = False
        Me.textitemfob.ToolTip = "This is the true FOB ( Cost + Additional Charges - Discount)"
        '
        'LabelControl94
        '
        Me.LabelControl94.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl94.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl94.Appearance.Options.UseFont = True
        Me.LabelControl94.Appearance.Options.UseForeColor = True
        Me.LabelControl94.Location = New System.Drawing.Point(8, 53)
        Me.LabelControl94.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl94.Name = "LabelControl94"
        Me.LabelControl94.Size = New System.Drawing.Size(77, 17)
        Me.LabelControl94.TabIndex = 115
        Me.LabelControl94.Text = "FOB Value"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(232, 122)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(66, 17)
        Me.LabelControl26.TabIndex = 23
        Me.LabelControl26.Text = "Xch Rate"
        '
        'textExchangeRate
        '
        Me.textExchangeRate.EnterMoveNextControl = True
        Me.textExchangeRate.Location = New System.Drawing.Point(301, 118)
        Me.textExchangeRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textExchangeRate.Name = "textExchangeRate"
        Me.textExchangeRate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textExchangeRate.Properties.Appearance.Options.UseFont = True
        Me.textExchangeRate.Properties.Appearance.Options.UseTextOptions = True
        Me.textExchangeRate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textExchangeRate.Properties.ReadOnly = True
        Me.textExchangeRate.Size = New System.Drawing.Size(146, 23)
        Me.textExchangeRate.StyleController = Me.StyleController1
        Me.textExchangeRate.TabIndex = 1
        Me.textExchangeRate.TabStop = False
        Me.textExchangeRate.ToolTip = "Currency exchange rate"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Location = New System.Drawing.Point(232, 89)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(65, 17)
        Me.LabelControl25.TabIndex = 22
        Me.LabelControl25.Text = "Currency"
        '
        'cbocurrency
        '
        Me.cbocurrency.EnterMoveNextControl = True
        Me.cbocurrency.Location = New System.Drawing.Point(301, 84)
        Me.cbocurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbocurrency.Name = "cbocurrency"
        Me.cbocurrency.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbocurrency.Properties.Appearance.Options.UseFont = True
        Me.cbocurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbocurrency.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("code", "Name9", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Currency Type", 200), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("exchange_rate", "Name11", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.cbocurrency.Properties.NullText = ""
        Me.cbocurrency.Size = New System.Drawing.Size(146, 23)
        Me.cbocurrency.StyleController = Me.StyleController1
        Me.cbocurrency.TabIndex = 3
        Me.cbocurrency.ToolTip = "Currency for this invoice if different from other invoices"
        ConditionValidationRule32.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule32.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.cbocurrency, ConditionValidationRule32)
        '
        'GroupBox11
        '
        Me.GroupBox11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GroupBox11.Controls.Add(Me.textbondingnumber)
        Me.GroupBox11.Controls.Add(Me.LabelControl281)
        Me.GroupBox11.Controls.Add(Me.textsourceentry)
        Me.GroupBox11.Controls.Add(Me.LabelControl280)
        Me.GroupBox11.Controls.Add(Me.lblentryInvPage)
        Me.GroupBox11.Controls.Add(Me.cbo_cat_item_supplier)
        Me.GroupBox11.Controls.Add(Me.LabelControl1)
        Me.GroupBox11.Controls.Add(Me.textentrynumber)
        Me.GroupBox11.Controls.Add(Me.LabelControl150)
        Me.GroupBox11.Controls.Add(Me.textrowid)
        Me.GroupBox11.Controls.Add(Me.textlinenumber)
        Me.GroupBox11.Controls.Add(Me.LabelControl149)
        Me.GroupBox11.Controls.Add(Me.textmultiple)
        Me.GroupBox11.Controls.Add(Me.LabelControl35)
        Me.GroupBox11.Controls.Add(Me.textentrygroup)
        Me.GroupBox11.Controls.Add(Me.LabelControl90)
        Me.GroupBox11.Controls.Add(Me.LabelControl47)
        Me.GroupBox11.Controls.Add(Me.textpurchaseorder)
        Me.GroupBox11.Controls.Add(Me.LabelControl45)
        Me.GroupBox11.Controls.Add(Me.DateItemInvoiceDate)
        Me.GroupBox11.Controls.Add(Me.LabelControl44)
        Me.GroupBox11.Controls.Add(Me.textItemInvoice)
        Me.GroupBox11.Controls.Add(Me.LabelControl46)
        Me.GroupBox11.Controls.Add(Me.textpagenumber)
        Me.GroupBox11.Controls.Add(Me.LabelControl22)
        Me.GroupBox11.Controls.Add(Me.textstocknumber)
        Me.GroupBox11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(1, 1)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox11.Size = New System.Drawing.Size(465, 261)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Line Item Editor/Organize Worksheet"
        '
        'textbondingnumber
        '
        Me.textbondingnumber.EnterMoveNextControl = True
        Me.textbondingnumber.Location = New System.Drawing.Point(278, 224)
        Me.textbondingnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textbondingnumber.Name = "textbondingnumber"
        Me.textbondingnumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbondingnumber.Properties.Appearance.Options.UseFont = True
        Me.textbondingnumber.Properties.Appearance.Options.UseTextOptions = True
        Me.textbondingnumber.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textbondingnumber.Properties.Mask.EditMask = "n0"
        Me.textbondingnumber.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textbondingnumber.Properties.MaxLength = 2
        Me.textbondingnumber.Properties.ReadOnly = True
        Me.textbondingnumber.Size = New System.Drawing.Size(121, 23)
        Me.textbondingnumber.StyleController = Me.StyleController1
        Me.textbondingnumber.TabIndex = 213
        Me.textbondingnumber.ToolTip = "Bonding #"
        '
        'LabelControl281
        '
        Me.LabelControl281.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl281.Appearance.Options.UseFont = True
        Me.LabelControl281.Location = New System.Drawing.Point(187, 226)
        Me.LabelControl281.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl281.Name = "LabelControl281"
        Me.LabelControl281.Size = New System.Drawing.Size(73, 17)
        Me.LabelControl281.TabIndex = 212
        Me.LabelControl281.Text = "Bonding #"
        '
        'textsourceentry
        '
        Me.textsourceentry.EnterMoveNextControl = True
        Me.textsourceentry.Location = New System.Drawing.Point(107, 224)
        Me.textsourceentry.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsourceentry.Name = "textsourceentry"
        Me.textsourceentry.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsourceentry.Properties.Appearance.Options.UseFont = True
        Me.textsourceentry.Properties.Appearance.Options.UseTextOptions = True
        Me.textsourceentry.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textsourceentry.Properties.Mask.EditMask = "n0"
        Me.textsourceentry.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textsourceentry.Properties.MaxLength = 2
        Me.textsourceentry.Properties.ReadOnly = True
        Me.textsourceentry.Size = New System.Drawing.Size(63, 23)
        Me.textsourceentry.StyleController = Me.StyleController1
        Me.textsourceentry.TabIndex = 211
        Me.textsourceentry.ToolTip = "Source Entry #"
        '
        'LabelControl280
        '
        Me.LabelControl280.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl280.Appearance.Options.UseFont = True
        Me.LabelControl280.Location = New System.Drawing.Point(13, 226)
        Me.LabelControl280.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl280.Name = "LabelControl280"
        Me.LabelControl280.Size = New System.Drawing.Size(87, 17)
        Me.LabelControl280.TabIndex = 210
        Me.LabelControl280.Text = "Source Ent#"
        '
        'lblentryInvPage
        '
        Me.lblentryInvPage.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblentryInvPage.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblentryInvPage.Appearance.Options.UseFont = True
        Me.lblentryInvPage.Appearance.Options.UseForeColor = True
    End Sub
End Class
