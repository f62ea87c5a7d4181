<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSocialExemptions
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
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.textcodetype = New DevExpress.XtraEditors.TextEdit
        Me.cbosocialfee = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.labelmode = New DevExpress.XtraEditors.LabelControl
        Me.checkactive = New DevExpress.XtraEditors.CheckEdit
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton
        Me.textexceptionid = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btntariff = New DevExpress.XtraEditors.SimpleButton
        Me.texttariffnumber = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.textcpccode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.textregime = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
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
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.Repositorybond = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.btnclose = New DevExpress.XtraEditors.SimpleButton
        Me.btnnew = New DevExpress.XtraEditors.SimpleButton
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.View_cost_sheet_itemsTableAdapter = New Entries.reports_datasetTableAdapters.view_cost_sheet_itemsTableAdapter
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.textcodetype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbosocialfee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkactive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textexceptionid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttariffnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcpccode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textregime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Repositorybond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.textcodetype)
        Me.GroupControl1.Controls.Add(Me.cbosocialfee)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.labelmode)
        Me.GroupControl1.Controls.Add(Me.checkactive)
        Me.GroupControl1.Controls.Add(Me.btnsave)
        Me.GroupControl1.Controls.Add(Me.textexceptionid)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.btntariff)
        Me.GroupControl1.Controls.Add(Me.texttariffnumber)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.textcpccode)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.textregime)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Enabled = False
        Me.GroupControl1.Location = New System.Drawing.Point(12, 13)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1283, 113)
        Me.GroupControl1.TabIndex = 2
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(135, 42)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl3.TabIndex = 148
        Me.LabelControl3.Text = "Code Type"
        '
        'textcodetype
        '
        Me.textcodetype.Location = New System.Drawing.Point(124, 67)
        Me.textcodetype.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcodetype.Name = "textcodetype"
        Me.textcodetype.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcodetype.Properties.Appearance.Options.UseFont = True
        Me.textcodetype.Properties.MaxLength = 50
        Me.textcodetype.Properties.ReadOnly = True
        Me.textcodetype.Size = New System.Drawing.Size(104, 25)
        Me.textcodetype.TabIndex = 1
        '
        'cbosocialfee
        '
        Me.cbosocialfee.Location = New System.Drawing.Point(626, 69)
        Me.cbosocialfee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbosocialfee.Name = "cbosocialfee"
        Me.cbosocialfee.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbosocialfee.Properties.Appearance.Options.UseFont = True
        Me.cbosocialfee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbosocialfee.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Social Fee", 200), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fee_code", "fee_type", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.cbosocialfee.Size = New System.Drawing.Size(210, 24)
        Me.cbosocialfee.TabIndex = 5
        Me.cbosocialfee.ToolTip = "Trade Agreement"
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.cbosocialfee, ConditionValidationRule1)
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(626, 42)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(129, 18)
        Me.LabelControl2.TabIndex = 22
        Me.LabelControl2.Text = "Select Fee from List"
        '
        'labelmode
        '
        Me.labelmode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.labelmode.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelmode.Appearance.Options.UseFont = True
        Me.labelmode.Location = New System.Drawing.Point(1170, 31)
        Me.labelmode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.labelmode.Name = "labelmode"
        Me.labelmode.Size = New System.Drawing.Size(61, 16)
        Me.labelmode.TabIndex = 19
        Me.labelmode.Text = "LabelMode"
        Me.labelmode.Visible = False
        '
        'checkactive
        '
        Me.checkactive.Location = New System.Drawing.Point(932, 66)
        Me.checkactive.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkactive.Name = "checkactive"
        Me.checkactive.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkactive.Properties.Appearance.Options.UseFont = True
        Me.checkactive.Properties.Caption = "Active Exception"
        Me.checkactive.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkactive.Size = New System.Drawing.Size(166, 26)
        Me.checkactive.TabIndex = 6
        '
        'btnsave
        '
        Me.btnsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnsave.Location = New System.Drawing.Point(1140, 55)
        Me.btnsave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(125, 37)
        Me.btnsave.TabIndex = 7
        Me.btnsave.Text = "Save / Update"
        '
        'textexceptionid
        '
        Me.textexceptionid.Location = New System.Drawing.Point(17, 67)
        Me.textexceptionid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textexceptionid.Name = "textexceptionid"
        Me.textexceptionid.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textexceptionid.Properties.Appearance.Options.UseFont = True
        Me.textexceptionid.Properties.MaxLength = 50
        Me.textexceptionid.Properties.ReadOnly = True
        Me.textexceptionid.Size = New System.Drawing.Size(86, 25)
        Me.textexceptionid.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(17, 41)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(94, 18)
        Me.LabelControl1.TabIndex = 15
        Me.LabelControl1.Text = "Exception ID#"
        '
        'btntariff
        '
        Me.btntariff.Location = New System.Drawing.Point(578, 71)
        Me.btntariff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btntariff.Name = "btntariff"
        Me.btntariff.Size = New System.Drawing.Size(25, 22)
        Me.btntariff.TabIndex = 12
        Me.btntariff.Text = ".."
        '
        'texttariffnumber
        '
        Me.texttariffnumber.Location = New System.Drawing.Point(396, 69)
        Me.texttariffnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttariffnumber.Name = "texttariffnumber"
        Me.texttariffnumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttariffnumber.Properties.Appearance.Options.UseFont = True
        Me.texttariffnumber.Properties.MaxLength = 50
        Me.texttariffnumber.Properties.ReadOnly = True
        Me.texttariffnumber.Size = New System.Drawing.Size(157, 25)
        Me.texttariffnumber.TabIndex = 4
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.texttariffnumber, ConditionValidationRule2)
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(415, 42)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(63, 18)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "Tariff No."
        '
        'textcpccode
        '
        Me.textcpccode.Location = New System.Drawing.Point(326, 68)
        Me.textcpccode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcpccode.Name = "textcpccode"
        Me.textcpccode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcpccode.Properties.Appearance.Options.UseFont = True
        Me.textcpccode.Properties.MaxLength = 50
        Me.textcpccode.Properties.ReadOnly = True
        Me.textcpccode.Size = New System.Drawing.Size(64, 25)
        Me.textcpccode.TabIndex = 3
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(335, 42)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(64, 18)
        Me.LabelControl6.TabIndex = 12
        Me.LabelControl6.Text = "CPC Code"
        '
        'textregime
        '
        Me.textregime.Location = New System.Drawing.Point(234, 68)
        Me.textregime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textregime.Name = "textregime"
        Me.textregime.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textregime.Properties.Appearance.Options.UseFont = True
        Me.textregime.Properties.MaxLength = 50
        Me.textregime.Properties.ReadOnly = True
        Me.textregime.Size = New System.Drawing.Size(86, 25)
        Me.textregime.TabIndex = 2
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(234, 42)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(86, 18)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "Regime Code"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 134)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1283, 490)
        Me.PanelControl2.TabIndex = 7
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.Repositorybond, Me.RepositoryItemCheckEdit2, Me.RepositoryItemCheckEdit3})
        Me.GridControl1.Size = New System.Drawing.Size(1279, 486)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.2!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn10, Me.GridColumn9})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Rec #"
        Me.GridColumn1.FieldName = "record_number"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Width = 128
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Regime"
        Me.GridColumn2.FieldName = "regime_code"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 122
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "CPC"
        Me.GridColumn3.FieldName = "cpc_code"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 132
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Tariff #"
        Me.GridColumn4.FieldName = "tariff_code"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 177
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Tariff Desc."
        Me.GridColumn5.FieldName = "tariff_desc"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 787
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Fee Code"
        Me.GridColumn6.FieldName = "fee_code"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Width = 214
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Charge"
        Me.GridColumn7.FieldName = "description"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 4
        Me.GridColumn7.Width = 183
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Date Created"
        Me.GridColumn8.FieldName = "date_created"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Width = 214
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Fee Type"
        Me.GridColumn10.FieldName = "code_type"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 6
        Me.GridColumn10.Width = 230
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Active"
        Me.GridColumn9.ColumnEdit = Me.RepositoryItemCheckEdit3
        Me.GridColumn9.FieldName = "current_status"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 5
        Me.GridColumn9.Width = 97
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemCheckEdit3.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit3.ValueUnchecked = "N"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'Repositorybond
        '
        Me.Repositorybond.AutoHeight = False
        Me.Repositorybond.Name = "Repositorybond"
        Me.Repositorybond.ValueChecked = "Y"
        Me.Repositorybond.ValueUnchecked = "N"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'btnclose
        '
        Me.btnclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnclose.Location = New System.Drawing.Point(1168, 632)
        Me.btnclose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(125, 37)
        Me.btnclose.TabIndex = 8
        Me.btnclose.Text = "Close / Exit"
        '
        'btnnew
        '
        Me.btnnew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnnew.Location = New System.Drawing.Point(12, 632)
        Me.btnnew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(125, 37)
        Me.btnnew.TabIndex = 9
        Me.btnnew.Text = "New Exception"
        '
        'View_cost_sheet_itemsTableAdapter
        '
        Me.View_cost_sheet_itemsTableAdapter.ClearBeforeFill = True
        '
        'FormSocialExemptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1307, 687)
        Me.Controls.Add(Me.btnnew)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "FormSocialExemptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Social / Admin Fee Exception"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.textcodetype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbosocialfee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkactive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textexceptionid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texttariffnumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcpccode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textregime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Repositorybond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btntariff As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents texttariffnumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textcpccode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textregime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents Repositorybond As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents textexceptionid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnclose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnnew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents checkactive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents labelmode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbosocialfee As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents View_cost_sheet_itemsTableAdapter As Entries.reports_datasetTableAdapters.view_cost_sheet_itemsTableAdapter
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textcodetype As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
End Class
