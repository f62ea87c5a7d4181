<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBankBranches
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
        Dim RequiredConditionRuleField As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim RequiredConditionRuleField2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim RequiredConditionRuleField3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim RequiredConditionRuleField4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim RequiredConditionRuleField5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBankBranches))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryBanks = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.textcity = New DevExpress.XtraEditors.TextEdit
        Me.textstreet = New DevExpress.XtraEditors.TextEdit
        Me.textbranchname = New DevExpress.XtraEditors.TextEdit
        Me.textbranchcode = New DevExpress.XtraEditors.TextEdit
        Me.lookupbank = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.btnnew = New DevExpress.XtraEditors.SimpleButton
        Me.btnclose = New DevExpress.XtraEditors.SimpleButton
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryBanks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.textcity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textstreet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textbranchname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textbranchcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupbank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(13, 13)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1228, 401)
        Me.PanelControl1.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryBanks})
        Me.GridControl1.Size = New System.Drawing.Size(1224, 397)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.2!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Name of  Bank"
        Me.GridColumn1.ColumnEdit = Me.RepositoryBanks
        Me.GridColumn1.FieldName = "bank_code"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 407
        '
        'RepositoryBanks
        '
        Me.RepositoryBanks.AutoHeight = False
        Me.RepositoryBanks.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryBanks.Name = "RepositoryBanks"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Branch Code"
        Me.GridColumn2.FieldName = "branch_code"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 122
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Name of Branch"
        Me.GridColumn3.FieldName = "branch_name"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 463
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Street Address"
        Me.GridColumn4.FieldName = "address1"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 358
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "City / Town"
        Me.GridColumn5.FieldName = "address2"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 378
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "branch_id"
        Me.GridColumn6.FieldName = "branch_id"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "record_number"
        Me.GridColumn7.FieldName = "record_number"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.textcity)
        Me.PanelControl2.Controls.Add(Me.textstreet)
        Me.PanelControl2.Controls.Add(Me.textbranchname)
        Me.PanelControl2.Controls.Add(Me.textbranchcode)
        Me.PanelControl2.Controls.Add(Me.lookupbank)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(13, 420)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1228, 230)
        Me.PanelControl2.TabIndex = 1
        '
        'textcity
        '
        Me.textcity.Location = New System.Drawing.Point(177, 182)
        Me.textcity.Name = "textcity"
        Me.textcity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcity.Properties.Appearance.Options.UseFont = True
        Me.textcity.Size = New System.Drawing.Size(485, 27)
        Me.textcity.TabIndex = 9
        RequiredConditionRuleField.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        RequiredConditionRuleField.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textcity, RequiredConditionRuleField)
        '
        'textstreet
        '
        Me.textstreet.Location = New System.Drawing.Point(177, 141)
        Me.textstreet.Name = "textstreet"
        Me.textstreet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textstreet.Properties.Appearance.Options.UseFont = True
        Me.textstreet.Size = New System.Drawing.Size(485, 27)
        Me.textstreet.TabIndex = 8
        RequiredConditionRuleField2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        RequiredConditionRuleField2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textstreet, RequiredConditionRuleField2)
        '
        'textbranchname
        '
        Me.textbranchname.Location = New System.Drawing.Point(177, 101)
        Me.textbranchname.Name = "textbranchname"
        Me.textbranchname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbranchname.Properties.Appearance.Options.UseFont = True
        Me.textbranchname.Size = New System.Drawing.Size(485, 27)
        Me.textbranchname.TabIndex = 7
        RequiredConditionRuleField3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        RequiredConditionRuleField3.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textbranchname, RequiredConditionRuleField3)
        '
        'textbranchcode
        '
        Me.textbranchcode.Location = New System.Drawing.Point(177, 63)
        Me.textbranchcode.Name = "textbranchcode"
        Me.textbranchcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbranchcode.Properties.Appearance.Options.UseFont = True
        Me.textbranchcode.Properties.MaxLength = 3
        Me.textbranchcode.Size = New System.Drawing.Size(100, 27)
        Me.textbranchcode.TabIndex = 6
        RequiredConditionRuleField4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        RequiredConditionRuleField4.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textbranchcode, RequiredConditionRuleField4)
        '
        'lookupbank
        '
        Me.lookupbank.Location = New System.Drawing.Point(177, 20)
        Me.lookupbank.Name = "lookupbank"
        Me.lookupbank.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupbank.Properties.Appearance.Options.UseFont = True
        Me.lookupbank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupbank.Properties.NullText = ""
        Me.lookupbank.Size = New System.Drawing.Size(485, 27)
        Me.lookupbank.TabIndex = 5
        RequiredConditionRuleField5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        RequiredConditionRuleField5.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.lookupbank, RequiredConditionRuleField5)
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(16, 185)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(86, 21)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "City / Town"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(16, 144)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(110, 21)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Street Address"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(16, 101)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(118, 21)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Name of Branch"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(16, 63)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(93, 21)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Branch Code"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(16, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(103, 21)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Name of Bank"
        '
        'ImageCollection2
        '
        Me.ImageCollection2.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection2.ImageStream = CType(resources.GetObject("ImageCollection2.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'btnnew
        '
        Me.btnnew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnnew.Location = New System.Drawing.Point(13, 669)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(148, 45)
        Me.btnnew.TabIndex = 2
        Me.btnnew.Text = "New Branch"
        '
        'btnclose
        '
        Me.btnclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnclose.Location = New System.Drawing.Point(1093, 669)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(148, 45)
        Me.btnclose.TabIndex = 3
        Me.btnclose.Text = "Exit / Close"
        '
        'btnsave
        '
        Me.btnsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsave.Enabled = False
        Me.btnsave.Location = New System.Drawing.Point(167, 669)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(148, 45)
        Me.btnsave.TabIndex = 4
        Me.btnsave.Text = "Save Branch"
        '
        'DxValidationProvider1
        '
        '
        'FormBankBranches
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1253, 726)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnnew)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "FormBankBranches"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "BANKBRANCHES"
        Me.Text = "Bank Branches"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryBanks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.textcity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textstreet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textbranchname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textbranchcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupbank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textbranchcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lookupbank As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents textcity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textstreet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textbranchname As DevExpress.XtraEditors.TextEdit
    Private WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents btnnew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnclose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents RepositoryBanks As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
End Class
