<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAdditionalItems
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
        Dim ConditionValidationRule2 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule1 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule3 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.ReposDefaultCost = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.reposCalculateLoss = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepoApplyGst = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.mainpanel = New DevExpress.XtraEditors.PanelControl
        Me.checkschedule = New DevExpress.XtraEditors.CheckEdit
        Me.checkactive = New DevExpress.XtraEditors.CheckEdit
        Me.checkgst = New DevExpress.XtraEditors.CheckEdit
        Me.checkloss = New DevExpress.XtraEditors.CheckEdit
        Me.textitemcode = New DevExpress.XtraEditors.TextEdit
        Me.checkdefault = New DevExpress.XtraEditors.CheckEdit
        Me.textitemdescription = New DevExpress.XtraEditors.TextEdit
        Me.textitemcost = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton
        Me.btnnew = New DevExpress.XtraEditors.SimpleButton
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton
        Me.DxValidateItems = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReposDefaultCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reposCalculateLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepoApplyGst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mainpanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mainpanel.SuspendLayout()
        CType(Me.checkschedule.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkactive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkgst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkloss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textitemcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkdefault.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textitemdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textitemcost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidateItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Location = New System.Drawing.Point(12, 14)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.ReposDefaultCost, Me.reposCalculateLoss, Me.RepoApplyGst, Me.RepositoryItemCheckEdit2})
        Me.GridControl2.Size = New System.Drawing.Size(1142, 421)
        Me.GridControl2.TabIndex = 49
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.Empty.BackColor = System.Drawing.Color.Snow
        Me.GridView2.Appearance.Empty.Options.UseBackColor = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Item Code"
        Me.GridColumn1.FieldName = "fee_code"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 175
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Description of Item"
        Me.GridColumn2.FieldName = "fee_description"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 671
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Cost"
        Me.GridColumn3.FieldName = "fee_amount"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 176
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Status"
        Me.GridColumn4.FieldName = "fee_status"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 151
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Default Cost"
        Me.GridColumn5.ColumnEdit = Me.ReposDefaultCost
        Me.GridColumn5.FieldName = "default_cost"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 160
        '
        'ReposDefaultCost
        '
        Me.ReposDefaultCost.AutoHeight = False
        Me.ReposDefaultCost.Name = "ReposDefaultCost"
        Me.ReposDefaultCost.ValueChecked = "Y"
        Me.ReposDefaultCost.ValueUnchecked = "N"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Calculate Loss"
        Me.GridColumn6.ColumnEdit = Me.reposCalculateLoss
        Me.GridColumn6.FieldName = "calculate_loss"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 166
        '
        'reposCalculateLoss
        '
        Me.reposCalculateLoss.AutoHeight = False
        Me.reposCalculateLoss.Name = "reposCalculateLoss"
        Me.reposCalculateLoss.ValueChecked = "Y"
        Me.reposCalculateLoss.ValueUnchecked = "N"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Apply GST"
        Me.GridColumn7.ColumnEdit = Me.RepoApplyGst
        Me.GridColumn7.FieldName = "apply_gst"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 110
        '
        'RepoApplyGst
        '
        Me.RepoApplyGst.AutoHeight = False
        Me.RepoApplyGst.Name = "RepoApplyGst"
        Me.RepoApplyGst.ValueChecked = "Y"
        Me.RepoApplyGst.ValueUnchecked = "N"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "3rd. Schedule"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn8.FieldName = "third_schedule"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 7
        Me.GridColumn8.Width = 119
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'mainpanel
        '
        Me.mainpanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mainpanel.Controls.Add(Me.checkschedule)
        Me.mainpanel.Controls.Add(Me.checkactive)
        Me.mainpanel.Controls.Add(Me.checkgst)
        Me.mainpanel.Controls.Add(Me.checkloss)
        Me.mainpanel.Controls.Add(Me.textitemcode)
        Me.mainpanel.Controls.Add(Me.checkdefault)
        Me.mainpanel.Controls.Add(Me.textitemdescription)
        Me.mainpanel.Controls.Add(Me.textitemcost)
        Me.mainpanel.Controls.Add(Me.LabelControl3)
        Me.mainpanel.Controls.Add(Me.LabelControl2)
        Me.mainpanel.Controls.Add(Me.LabelControl1)
        Me.mainpanel.Enabled = False
        Me.mainpanel.Location = New System.Drawing.Point(12, 441)
        Me.mainpanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.mainpanel.Name = "mainpanel"
        Me.mainpanel.Size = New System.Drawing.Size(1143, 194)
        Me.mainpanel.TabIndex = 50
        '
        'checkschedule
        '
        Me.checkschedule.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.checkschedule.Location = New System.Drawing.Point(869, 106)
        Me.checkschedule.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkschedule.Name = "checkschedule"
        Me.checkschedule.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkschedule.Properties.Appearance.Options.UseFont = True
        Me.checkschedule.Properties.Caption = "Use for 3rd.  Schedule"
        Me.checkschedule.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.checkschedule.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkschedule.Size = New System.Drawing.Size(260, 23)
        Me.checkschedule.TabIndex = 27
        '
        'checkactive
        '
        Me.checkactive.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.checkactive.Location = New System.Drawing.Point(869, 155)
        Me.checkactive.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkactive.Name = "checkactive"
        Me.checkactive.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkactive.Properties.Appearance.Options.UseFont = True
        Me.checkactive.Properties.Caption = "Active / In Use"
        Me.checkactive.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.checkactive.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkactive.Size = New System.Drawing.Size(260, 23)
        Me.checkactive.TabIndex = 26
        '
        'checkgst
        '
        Me.checkgst.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.checkgst.Location = New System.Drawing.Point(869, 75)
        Me.checkgst.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkgst.Name = "checkgst"
        Me.checkgst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkgst.Properties.Appearance.Options.UseFont = True
        Me.checkgst.Properties.Caption = "Apply GST"
        Me.checkgst.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.checkgst.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkgst.Size = New System.Drawing.Size(260, 23)
        Me.checkgst.TabIndex = 25
        '
        'checkloss
        '
        Me.checkloss.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.checkloss.Location = New System.Drawing.Point(869, 44)
        Me.checkloss.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkloss.Name = "checkloss"
        Me.checkloss.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkloss.Properties.Appearance.Options.UseFont = True
        Me.checkloss.Properties.Caption = "Calculate Loss"
        Me.checkloss.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.checkloss.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkloss.Size = New System.Drawing.Size(260, 23)
        Me.checkloss.TabIndex = 24
        '
        'textitemcode
        '
        Me.textitemcode.Location = New System.Drawing.Point(121, 20)
        Me.textitemcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textitemcode.Name = "textitemcode"
        Me.textitemcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textitemcode.Properties.Appearance.Options.UseFont = True
        Me.textitemcode.Properties.MaxLength = 10
        Me.textitemcode.Size = New System.Drawing.Size(129, 27)
        Me.textitemcode.TabIndex = 23
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidateItems.SetValidationRule(Me.textitemcode, ConditionValidationRule2)
        '
        'checkdefault
        '
        Me.checkdefault.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.checkdefault.Location = New System.Drawing.Point(869, 14)
        Me.checkdefault.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkdefault.Name = "checkdefault"
        Me.checkdefault.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkdefault.Properties.Appearance.Options.UseFont = True
        Me.checkdefault.Properties.Caption = "Apply Default Cost"
        Me.checkdefault.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.checkdefault.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkdefault.Size = New System.Drawing.Size(260, 23)
        Me.checkdefault.TabIndex = 22
        '
        'textitemdescription
        '
        Me.textitemdescription.Location = New System.Drawing.Point(121, 52)
        Me.textitemdescription.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textitemdescription.Name = "textitemdescription"
        Me.textitemdescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textitemdescription.Properties.Appearance.Options.UseFont = True
        Me.textitemdescription.Size = New System.Drawing.Size(485, 27)
        Me.textitemdescription.TabIndex = 7
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidateItems.SetValidationRule(Me.textitemdescription, ConditionValidationRule1)
        '
        'textitemcost
        '
        Me.textitemcost.Location = New System.Drawing.Point(121, 85)
        Me.textitemcost.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textitemcost.Name = "textitemcost"
        Me.textitemcost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textitemcost.Properties.Appearance.Options.UseFont = True
        Me.textitemcost.Properties.MaxLength = 3
        Me.textitemcost.Size = New System.Drawing.Size(129, 27)
        Me.textitemcost.TabIndex = 6
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidateItems.SetValidationRule(Me.textitemcost, ConditionValidationRule3)
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(15, 23)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(77, 21)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Item Code"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(15, 89)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(92, 21)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Default Cost"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 55)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(84, 21)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Description"
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnexit.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.Appearance.Options.UseFont = True
        Me.btnexit.Location = New System.Drawing.Point(992, 642)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(163, 33)
        Me.btnexit.TabIndex = 51
        Me.btnexit.Text = "Exit / Close"
        '
        'btnnew
        '
        Me.btnnew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnnew.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.Appearance.Options.UseFont = True
        Me.btnnew.Location = New System.Drawing.Point(12, 642)
        Me.btnnew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(163, 33)
        Me.btnnew.TabIndex = 52
        Me.btnnew.Text = "New Item"
        '
        'btnsave
        '
        Me.btnsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.Appearance.Options.UseFont = True
        Me.btnsave.Enabled = False
        Me.btnsave.Location = New System.Drawing.Point(181, 642)
        Me.btnsave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(163, 33)
        Me.btnsave.TabIndex = 53
        Me.btnsave.Text = "Save Item"
        '
        'FormAdditionalItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1167, 689)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnnew)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.mainpanel)
        Me.Controls.Add(Me.GridControl2)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "FormAdditionalItems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Additional Items Definition"
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReposDefaultCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reposCalculateLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepoApplyGst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mainpanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mainpanel.ResumeLayout(False)
        Me.mainpanel.PerformLayout()
        CType(Me.checkschedule.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkactive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkgst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkloss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textitemcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkdefault.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textitemdescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textitemcost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidateItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents mainpanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents textitemdescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textitemcost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents checkdefault As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents checkgst As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents checkloss As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents textitemcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents checkactive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnnew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ReposDefaultCost As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents reposCalculateLoss As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepoApplyGst As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents DxValidateItems As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents checkschedule As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
End Class
