<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCustomsProcedures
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
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormCustomsProcedures))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemo = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.lookupmodes = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.checkAlternate = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.textgst = New DevExpress.XtraEditors.TextEdit
        Me.textrrd = New DevExpress.XtraEditors.TextEdit
        Me.textexcise = New DevExpress.XtraEditors.TextEdit
        Me.textenviron = New DevExpress.XtraEditors.TextEdit
        Me.textimport = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.memodescription = New DevExpress.XtraEditors.MemoEdit
        Me.textprocedurecode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btnclose = New DevExpress.XtraEditors.SimpleButton
        Me.ImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.btnnew = New DevExpress.XtraEditors.SimpleButton
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.lookupmodes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkAlternate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrrd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textexcise.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textenviron.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textimport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memodescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textprocedurecode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(777, 656)
        Me.PanelControl1.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemo})
        Me.GridControl1.Size = New System.Drawing.Size(773, 652)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Code"
        Me.GridColumn1.FieldName = "code"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 132
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Description"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemMemo
        Me.GridColumn2.FieldName = "description"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 831
        '
        'RepositoryItemMemo
        '
        Me.RepositoryItemMemo.Name = "RepositoryItemMemo"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "ID"
        Me.GridColumn3.FieldName = "id_exemption"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 148
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "ET"
        Me.GridColumn4.FieldName = "et_exemption"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        Me.GridColumn4.Width = 148
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.BackColor = System.Drawing.Color.LemonChiffon
        Me.GridColumn5.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn5.Caption = "EX"
        Me.GridColumn5.FieldName = "ex_exemption"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 148
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.BackColor = System.Drawing.Color.LemonChiffon
        Me.GridColumn6.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn6.Caption = "RRD"
        Me.GridColumn6.FieldName = "rrd_exemption"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        Me.GridColumn6.Width = 148
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.GridColumn7.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn7.AppearanceHeader.BackColor2 = System.Drawing.Color.Transparent
        Me.GridColumn7.Caption = "GST"
        Me.GridColumn7.FieldName = "gst_exemption"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 173
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.lookupmodes)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.checkAlternate)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.textgst)
        Me.GroupControl1.Controls.Add(Me.textrrd)
        Me.GroupControl1.Controls.Add(Me.textexcise)
        Me.GroupControl1.Controls.Add(Me.textenviron)
        Me.GroupControl1.Controls.Add(Me.textimport)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.memodescription)
        Me.GroupControl1.Controls.Add(Me.textprocedurecode)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(794, 14)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(517, 654)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Enter details of the selected / current procedure"
        '
        'lookupmodes
        '
        Me.lookupmodes.Location = New System.Drawing.Point(167, 487)
        Me.lookupmodes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupmodes.Name = "lookupmodes"
        Me.lookupmodes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupmodes.Properties.Appearance.Options.UseFont = True
        Me.lookupmodes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupmodes.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Mode Description", 200), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("calculation_mode", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.lookupmodes.Properties.NullText = ""
        Me.lookupmodes.Size = New System.Drawing.Size(332, 26)
        Me.lookupmodes.TabIndex = 163
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(38, 492)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(121, 21)
        Me.LabelControl14.TabIndex = 162
        Me.LabelControl14.Text = "GST Calculation "
        '
        'checkAlternate
        '
        Me.checkAlternate.Location = New System.Drawing.Point(34, 544)
        Me.checkAlternate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkAlternate.Name = "checkAlternate"
        Me.checkAlternate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkAlternate.Properties.Appearance.Options.UseFont = True
        Me.checkAlternate.Properties.Caption = "Apply Alternate GST Calculation"
        Me.checkAlternate.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkAlternate.Size = New System.Drawing.Size(281, 26)
        Me.checkAlternate.TabIndex = 161
        Me.checkAlternate.Visible = False
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(323, 458)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(17, 21)
        Me.LabelControl13.TabIndex = 160
        Me.LabelControl13.Text = "%"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(323, 422)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(17, 21)
        Me.LabelControl12.TabIndex = 159
        Me.LabelControl12.Text = "%"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(323, 389)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(17, 21)
        Me.LabelControl11.TabIndex = 158
        Me.LabelControl11.Text = "%"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(321, 355)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(17, 21)
        Me.LabelControl10.TabIndex = 157
        Me.LabelControl10.Text = "%"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(323, 319)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(17, 21)
        Me.LabelControl9.TabIndex = 156
        Me.LabelControl9.Text = "%"
        '
        'textgst
        '
        Me.textgst.Location = New System.Drawing.Point(167, 452)
        Me.textgst.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgst.Name = "textgst"
        Me.textgst.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.textgst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgst.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.textgst.Properties.Appearance.Options.UseBackColor = True
        Me.textgst.Properties.Appearance.Options.UseFont = True
        Me.textgst.Properties.Appearance.Options.UseForeColor = True
        Me.textgst.Properties.Appearance.Options.UseTextOptions = True
        Me.textgst.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textgst.Properties.DisplayFormat.FormatString = "n2"
        Me.textgst.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.textgst.Properties.Mask.EditMask = "n"
        Me.textgst.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textgst.Size = New System.Drawing.Size(148, 27)
        Me.textgst.TabIndex = 155
        Me.textgst.TabStop = False
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textgst, ConditionValidationRule7)
        '
        'textrrd
        '
        Me.textrrd.Location = New System.Drawing.Point(167, 349)
        Me.textrrd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrrd.Name = "textrrd"
        Me.textrrd.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.textrrd.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrrd.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.textrrd.Properties.Appearance.Options.UseBackColor = True
        Me.textrrd.Properties.Appearance.Options.UseFont = True
        Me.textrrd.Properties.Appearance.Options.UseForeColor = True
        Me.textrrd.Properties.Appearance.Options.UseTextOptions = True
        Me.textrrd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textrrd.Properties.DisplayFormat.FormatString = "n2"
        Me.textrrd.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.textrrd.Properties.Mask.EditMask = "n"
        Me.textrrd.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textrrd.Size = New System.Drawing.Size(148, 27)
        Me.textrrd.TabIndex = 154
        Me.textrrd.TabStop = False
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textrrd, ConditionValidationRule1)
        '
        'textexcise
        '
        Me.textexcise.Location = New System.Drawing.Point(167, 384)
        Me.textexcise.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textexcise.Name = "textexcise"
        Me.textexcise.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.textexcise.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textexcise.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.textexcise.Properties.Appearance.Options.UseBackColor = True
        Me.textexcise.Properties.Appearance.Options.UseFont = True
        Me.textexcise.Properties.Appearance.Options.UseForeColor = True
        Me.textexcise.Properties.Appearance.Options.UseTextOptions = True
        Me.textexcise.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textexcise.Properties.DisplayFormat.FormatString = "n2"
        Me.textexcise.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.textexcise.Properties.Mask.EditMask = "n"
        Me.textexcise.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textexcise.Size = New System.Drawing.Size(148, 27)
        Me.textexcise.TabIndex = 153
        Me.textexcise.TabStop = False
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textexcise, ConditionValidationRule2)
        '
        'textenviron
        '
        Me.textenviron.Location = New System.Drawing.Point(167, 417)
        Me.textenviron.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textenviron.Name = "textenviron"
        Me.textenviron.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.textenviron.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textenviron.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.textenviron.Properties.Appearance.Options.UseBackColor = True
        Me.textenviron.Properties.Appearance.Options.UseFont = True
        Me.textenviron.Properties.Appearance.Options.UseForeColor = True
        Me.textenviron.Properties.Appearance.Options.UseTextOptions = True
        Me.textenviron.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textenviron.Properties.DisplayFormat.FormatString = "n2"
        Me.textenviron.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.textenviron.Properties.Mask.EditMask = "n"
        Me.textenviron.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textenviron.Size = New System.Drawing.Size(148, 27)
        Me.textenviron.TabIndex = 152
        Me.textenviron.TabStop = False
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textenviron, ConditionValidationRule5)
        '
        'textimport
        '
        Me.textimport.Location = New System.Drawing.Point(167, 314)
        Me.textimport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textimport.Name = "textimport"
        Me.textimport.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.textimport.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textimport.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.textimport.Properties.Appearance.Options.UseBackColor = True
        Me.textimport.Properties.Appearance.Options.UseFont = True
        Me.textimport.Properties.Appearance.Options.UseForeColor = True
        Me.textimport.Properties.Appearance.Options.UseTextOptions = True
        Me.textimport.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textimport.Properties.DisplayFormat.FormatString = "n2"
        Me.textimport.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.textimport.Properties.Mask.EditMask = "n"
        Me.textimport.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textimport.Size = New System.Drawing.Size(148, 27)
        Me.textimport.TabIndex = 151
        Me.textimport.TabStop = False
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textimport, ConditionValidationRule6)
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(38, 457)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(118, 21)
        Me.LabelControl8.TabIndex = 10
        Me.LabelControl8.Text = "Gross Sales Tax"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(38, 352)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(108, 21)
        Me.LabelControl7.TabIndex = 9
        Me.LabelControl7.Text = "Rev. Repl. Tax"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(38, 387)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(79, 21)
        Me.LabelControl6.TabIndex = 8
        Me.LabelControl6.Text = "Excise Tax"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(38, 424)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(92, 21)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Environ. Tax"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(38, 316)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(90, 21)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Import Duty"
        '
        'memodescription
        '
        Me.memodescription.Location = New System.Drawing.Point(15, 143)
        Me.memodescription.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.memodescription.Name = "memodescription"
        Me.memodescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.memodescription.Properties.Appearance.Options.UseFont = True
        Me.memodescription.Properties.MaxLength = 100
        Me.memodescription.Size = New System.Drawing.Size(484, 121)
        Me.memodescription.TabIndex = 5
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.memodescription, ConditionValidationRule3)
        '
        'textprocedurecode
        '
        Me.textprocedurecode.Location = New System.Drawing.Point(15, 62)
        Me.textprocedurecode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.textprocedurecode.Name = "textprocedurecode"
        Me.textprocedurecode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textprocedurecode.Properties.Appearance.Options.UseFont = True
        Me.textprocedurecode.Size = New System.Drawing.Size(112, 27)
        Me.textprocedurecode.TabIndex = 4
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textprocedurecode, ConditionValidationRule4)
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(15, 34)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(116, 21)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Procedure Code"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(15, 276)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(144, 21)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Exemption Rates"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 116)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(153, 21)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Description / Details"
        '
        'btnclose
        '
        Me.btnclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnclose.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.Appearance.Options.UseFont = True
        Me.btnclose.ImageIndex = 1
        Me.btnclose.ImageList = Me.ImageCollection
        Me.btnclose.Location = New System.Drawing.Point(1139, 681)
        Me.btnclose.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(173, 46)
        Me.btnclose.TabIndex = 3
        Me.btnclose.Text = "Close / Exit"
        '
        'ImageCollection
        '
        Me.ImageCollection.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection.ImageStream = CType(resources.GetObject("ImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'btnnew
        '
        Me.btnnew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnnew.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.Appearance.Options.UseFont = True
        Me.btnnew.ImageIndex = 9
        Me.btnnew.ImageList = Me.ImageCollection
        Me.btnnew.Location = New System.Drawing.Point(14, 681)
        Me.btnnew.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(163, 46)
        Me.btnnew.TabIndex = 4
        Me.btnnew.Text = "New Procedure"
        '
        'btnsave
        '
        Me.btnsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsave.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.Appearance.Options.UseFont = True
        Me.btnsave.Enabled = False
        Me.btnsave.ImageIndex = 2
        Me.btnsave.ImageList = Me.ImageCollection
        Me.btnsave.Location = New System.Drawing.Point(183, 681)
        Me.btnsave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(163, 46)
        Me.btnsave.TabIndex = 5
        Me.btnsave.Text = "Save "
        '
        'FormCustomsProcedures
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1324, 740)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnnew)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "FormCustomsProcedures"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "PROCEDURES"
        Me.Text = "Customs Procedures / Exemptions"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.lookupmodes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkAlternate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textgst.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textrrd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textexcise.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textenviron.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textimport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memodescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textprocedurecode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memodescription As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents textprocedurecode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textgst As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textrrd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textexcise As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textenviron As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textimport As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemo As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents btnclose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnnew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsave As DevExpress.XtraEditors.SimpleButton
    Private WithEvents ImageCollection As DevExpress.Utils.ImageCollection
    Friend WithEvents checkAlternate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupmodes As DevExpress.XtraEditors.LookUpEdit
End Class
