<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCPC
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCPC))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Repositorybond = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.cboadminfee = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.cbosocialfee = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.checkbonded = New DevExpress.XtraEditors.CheckEdit
        Me.checkextendsocial = New DevExpress.XtraEditors.CheckEdit
        Me.checkcfz = New DevExpress.XtraEditors.CheckEdit
        Me.textcpcdescription = New DevExpress.XtraEditors.TextEdit
        Me.textcpc = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.textregimedescription = New DevExpress.XtraEditors.TextEdit
        Me.textregime = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.btnnewcpc = New DevExpress.XtraEditors.SimpleButton
        Me.ImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.btnsavecpc = New DevExpress.XtraEditors.SimpleButton
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton
        Me.btnexceptions = New DevExpress.XtraEditors.SimpleButton
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.btnadmin = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Repositorybond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.cboadminfee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbosocialfee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkbonded.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkextendsocial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkcfz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcpcdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcpc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textregimedescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textregime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(7, 15)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1056, 433)
        Me.PanelControl1.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.Repositorybond, Me.RepositoryItemCheckEdit2})
        Me.GridControl1.Size = New System.Drawing.Size(1052, 429)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Regime"
        Me.GridColumn1.FieldName = "regime"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 92
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "CPC Code"
        Me.GridColumn2.FieldName = "code"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 121
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Description"
        Me.GridColumn3.FieldName = "description"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 827
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "CFZ"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn4.FieldName = "cfz"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 124
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Bonded"
        Me.GridColumn5.ColumnEdit = Me.Repositorybond
        Me.GridColumn5.FieldName = "bond"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 131
        '
        'Repositorybond
        '
        Me.Repositorybond.AutoHeight = False
        Me.Repositorybond.Name = "Repositorybond"
        Me.Repositorybond.ValueChecked = "Y"
        Me.Repositorybond.ValueUnchecked = "N"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "GridColumn6"
        Me.GridColumn6.FieldName = "regime_description"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Social Fee "
        Me.GridColumn7.FieldName = "default_social_fee_code"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        Me.GridColumn7.Width = 214
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Admin Fee"
        Me.GridColumn8.FieldName = "default_admin_fee_code"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 6
        Me.GridColumn8.Width = 219
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.cboadminfee)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.cbosocialfee)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.checkbonded)
        Me.PanelControl2.Controls.Add(Me.checkextendsocial)
        Me.PanelControl2.Controls.Add(Me.checkcfz)
        Me.PanelControl2.Controls.Add(Me.textcpcdescription)
        Me.PanelControl2.Controls.Add(Me.textcpc)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.textregimedescription)
        Me.PanelControl2.Controls.Add(Me.textregime)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Location = New System.Drawing.Point(7, 456)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1053, 187)
        Me.PanelControl2.TabIndex = 1
        '
        'cboadminfee
        '
        Me.cboadminfee.Location = New System.Drawing.Point(77, 123)
        Me.cboadminfee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboadminfee.Name = "cboadminfee"
        Me.cboadminfee.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboadminfee.Properties.Appearance.Options.UseFont = True
        Me.cboadminfee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboadminfee.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fee_code", "Code", 50), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Social Fee", 200)})
        Me.cboadminfee.Properties.NullText = ""
        Me.cboadminfee.Size = New System.Drawing.Size(406, 26)
        Me.cboadminfee.TabIndex = 149
        Me.cboadminfee.ToolTip = "Trade Agreement"
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.cboadminfee, ConditionValidationRule3)
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(15, 127)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(44, 20)
        Me.LabelControl4.TabIndex = 148
        Me.LabelControl4.Text = "A/Fee"
        '
        'cbosocialfee
        '
        Me.cbosocialfee.Location = New System.Drawing.Point(77, 89)
        Me.cbosocialfee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbosocialfee.Name = "cbosocialfee"
        Me.cbosocialfee.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbosocialfee.Properties.Appearance.Options.UseFont = True
        Me.cbosocialfee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbosocialfee.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fee_code", "Code", 50), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Social Fee", 200)})
        Me.cbosocialfee.Properties.NullText = ""
        Me.cbosocialfee.Size = New System.Drawing.Size(406, 26)
        Me.cbosocialfee.TabIndex = 147
        Me.cbosocialfee.ToolTip = "Trade Agreement"
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.cbosocialfee, ConditionValidationRule4)
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(15, 93)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(44, 20)
        Me.LabelControl3.TabIndex = 71
        Me.LabelControl3.Text = "S/Fee"
        '
        'checkbonded
        '
        Me.checkbonded.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.checkbonded.Location = New System.Drawing.Point(744, 47)
        Me.checkbonded.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkbonded.Name = "checkbonded"
        Me.checkbonded.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkbonded.Properties.Appearance.Options.UseFont = True
        Me.checkbonded.Properties.Caption = "Place in Bonded W/House"
        Me.checkbonded.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkbonded.Size = New System.Drawing.Size(287, 26)
        Me.checkbonded.TabIndex = 70
        '
        'checkextendsocial
        '
        Me.checkextendsocial.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.checkextendsocial.Location = New System.Drawing.Point(745, 121)
        Me.checkextendsocial.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkextendsocial.Name = "checkextendsocial"
        Me.checkextendsocial.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkextendsocial.Properties.Appearance.Options.UseFont = True
        Me.checkextendsocial.Properties.Caption = "Build Soc/Adm Fee Exceptions File"
        Me.checkextendsocial.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkextendsocial.Size = New System.Drawing.Size(286, 26)
        Me.checkextendsocial.TabIndex = 69
        Me.checkextendsocial.Visible = False
        '
        'checkcfz
        '
        Me.checkcfz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.checkcfz.Location = New System.Drawing.Point(745, 13)
        Me.checkcfz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkcfz.Name = "checkcfz"
        Me.checkcfz.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkcfz.Properties.Appearance.Options.UseFont = True
        Me.checkcfz.Properties.Caption = "Use for CFZ/Transfer Transactions"
        Me.checkcfz.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkcfz.Size = New System.Drawing.Size(286, 26)
        Me.checkcfz.TabIndex = 68
        '
        'textcpcdescription
        '
        Me.textcpcdescription.Location = New System.Drawing.Point(161, 52)
        Me.textcpcdescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcpcdescription.Name = "textcpcdescription"
        Me.textcpcdescription.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcpcdescription.Properties.Appearance.Options.UseFont = True
        Me.textcpcdescription.Properties.MaxLength = 50
        Me.textcpcdescription.Size = New System.Drawing.Size(516, 26)
        Me.textcpcdescription.TabIndex = 67
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textcpcdescription, ConditionValidationRule1)
        '
        'textcpc
        '
        Me.textcpc.Location = New System.Drawing.Point(77, 52)
        Me.textcpc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcpc.Name = "textcpc"
        Me.textcpc.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcpc.Properties.Appearance.Options.UseFont = True
        Me.textcpc.Properties.MaxLength = 50
        Me.textcpc.Size = New System.Drawing.Size(78, 26)
        Me.textcpc.TabIndex = 66
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textcpc, ConditionValidationRule2)
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 56)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(35, 20)
        Me.LabelControl1.TabIndex = 65
        Me.LabelControl1.Text = "CPC"
        '
        'textregimedescription
        '
        Me.textregimedescription.Location = New System.Drawing.Point(161, 15)
        Me.textregimedescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textregimedescription.Name = "textregimedescription"
        Me.textregimedescription.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textregimedescription.Properties.Appearance.Options.UseFont = True
        Me.textregimedescription.Properties.MaxLength = 50
        Me.textregimedescription.Properties.ReadOnly = True
        Me.textregimedescription.Size = New System.Drawing.Size(516, 26)
        Me.textregimedescription.TabIndex = 64
        '
        'textregime
        '
        Me.textregime.Location = New System.Drawing.Point(77, 15)
        Me.textregime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textregime.Name = "textregime"
        Me.textregime.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textregime.Properties.Appearance.Options.UseFont = True
        Me.textregime.Properties.MaxLength = 50
        Me.textregime.Properties.ReadOnly = True
        Me.textregime.Size = New System.Drawing.Size(78, 26)
        Me.textregime.TabIndex = 63
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(14, 17)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(57, 20)
        Me.LabelControl2.TabIndex = 62
        Me.LabelControl2.Text = "Regime"
        '
        'btnnewcpc
        '
        Me.btnnewcpc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnnewcpc.ImageIndex = 45
        Me.btnnewcpc.ImageList = Me.ImageCollection
        Me.btnnewcpc.Location = New System.Drawing.Point(7, 651)
        Me.btnnewcpc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnewcpc.Name = "btnnewcpc"
        Me.btnnewcpc.Size = New System.Drawing.Size(155, 46)
        Me.btnnewcpc.TabIndex = 9
        Me.btnnewcpc.Text = "New CPC"
        Me.btnnewcpc.ToolTip = "Create a new CPC for selected Regime"
        '
        'ImageCollection
        '
        Me.ImageCollection.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection.ImageStream = CType(resources.GetObject("ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'btnsavecpc
        '
        Me.btnsavecpc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsavecpc.Enabled = False
        Me.btnsavecpc.ImageIndex = 2
        Me.btnsavecpc.ImageList = Me.ImageCollection
        Me.btnsavecpc.Location = New System.Drawing.Point(168, 651)
        Me.btnsavecpc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsavecpc.Name = "btnsavecpc"
        Me.btnsavecpc.Size = New System.Drawing.Size(158, 46)
        Me.btnsavecpc.TabIndex = 10
        Me.btnsavecpc.Text = "Save CPC"
        Me.btnsavecpc.ToolTip = "Save the selected CPC"
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnexit.ImageIndex = 1
        Me.btnexit.ImageList = Me.ImageCollection
        Me.btnexit.Location = New System.Drawing.Point(906, 651)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(156, 46)
        Me.btnexit.TabIndex = 11
        Me.btnexit.Text = "Exit"
        Me.btnexit.ToolTip = "Exit CPC Form"
        '
        'btnexceptions
        '
        Me.btnexceptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnexceptions.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexceptions.Appearance.Options.UseFont = True
        Me.btnexceptions.Enabled = False
        Me.btnexceptions.ImageIndex = 21
        Me.btnexceptions.ImageList = Me.ImageCollection
        Me.btnexceptions.Location = New System.Drawing.Point(332, 651)
        Me.btnexceptions.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexceptions.Name = "btnexceptions"
        Me.btnexceptions.Size = New System.Drawing.Size(158, 46)
        Me.btnexceptions.TabIndex = 12
        Me.btnexceptions.Text = "Soc. Fee Except."
        Me.btnexceptions.ToolTip = "Maintain Social Fee Exceptions"
        '
        'btnadmin
        '
        Me.btnadmin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnadmin.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadmin.Appearance.Options.UseFont = True
        Me.btnadmin.Enabled = False
        Me.btnadmin.ImageIndex = 21
        Me.btnadmin.ImageList = Me.ImageCollection
        Me.btnadmin.Location = New System.Drawing.Point(496, 651)
        Me.btnadmin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnadmin.Name = "btnadmin"
        Me.btnadmin.Size = New System.Drawing.Size(158, 46)
        Me.btnadmin.TabIndex = 13
        Me.btnadmin.Text = "Adm. Fee Except."
        Me.btnadmin.ToolTip = "Maintain Admin Fee Exceptions"
        '
        'FrmCPC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1070, 712)
        Me.Controls.Add(Me.btnadmin)
        Me.Controls.Add(Me.btnexceptions)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.btnsavecpc)
        Me.Controls.Add(Me.btnnewcpc)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmCPC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "CPCS"
        Me.Text = "Customs Procedure Codes"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Repositorybond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.cboadminfee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbosocialfee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkbonded.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkextendsocial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkcfz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcpcdescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcpc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textregimedescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textregime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnnewcpc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsavecpc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents textcpcdescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcpc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textregimedescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textregime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents checkextendsocial As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents checkcfz As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents checkbonded As DevExpress.XtraEditors.CheckEdit
    Private WithEvents ImageCollection As DevExpress.Utils.ImageCollection
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Repositorybond As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnexceptions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbosocialfee As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents cboadminfee As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnadmin As DevExpress.XtraEditors.SimpleButton
End Class
