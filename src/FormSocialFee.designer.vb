<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSocialFee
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.labelmode = New DevExpress.XtraEditors.LabelControl
        Me.textdescription = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.checkcif = New DevExpress.XtraEditors.CheckEdit
        Me.textcalculationmode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.btntariff = New DevExpress.XtraEditors.SimpleButton
        Me.btncpc = New DevExpress.XtraEditors.SimpleButton
        Me.btnregime = New DevExpress.XtraEditors.SimpleButton
        Me.texthsnumber = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.textcpccode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.textregime = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.textcoefficient = New DevExpress.XtraEditors.TextEdit
        Me.textbase = New DevExpress.XtraEditors.TextEdit
        Me.textrate = New DevExpress.XtraEditors.TextEdit
        Me.textfeecode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btnregular = New DevExpress.XtraEditors.SimpleButton
        Me.btnextension = New DevExpress.XtraEditors.SimpleButton
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton
        Me.btnclose = New DevExpress.XtraEditors.SimpleButton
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
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.Repositorybond = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.textdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkcif.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcalculationmode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthsnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcpccode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textregime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcoefficient.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textbase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textfeecode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Repositorybond, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.labelmode)
        Me.GroupControl1.Controls.Add(Me.textdescription)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.checkcif)
        Me.GroupControl1.Controls.Add(Me.textcalculationmode)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.btntariff)
        Me.GroupControl1.Controls.Add(Me.btncpc)
        Me.GroupControl1.Controls.Add(Me.btnregime)
        Me.GroupControl1.Controls.Add(Me.texthsnumber)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.textcpccode)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.textregime)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.textcoefficient)
        Me.GroupControl1.Controls.Add(Me.textbase)
        Me.GroupControl1.Controls.Add(Me.textrate)
        Me.GroupControl1.Controls.Add(Me.textfeecode)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(560, 13)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(650, 562)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Fee Editor"
        '
        'labelmode
        '
        Me.labelmode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.labelmode.Appearance.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelmode.Appearance.Options.UseFont = True
        Me.labelmode.Location = New System.Drawing.Point(29, 511)
        Me.labelmode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.labelmode.Name = "labelmode"
        Me.labelmode.Size = New System.Drawing.Size(243, 28)
        Me.labelmode.TabIndex = 72
        Me.labelmode.Text = "Social Fee Configuration"
        '
        'textdescription
        '
        Me.textdescription.Location = New System.Drawing.Point(176, 213)
        Me.textdescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdescription.Name = "textdescription"
        Me.textdescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdescription.Properties.Appearance.Options.UseFont = True
        Me.textdescription.Properties.MaxLength = 50
        Me.textdescription.Size = New System.Drawing.Size(420, 25)
        Me.textdescription.TabIndex = 5
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(29, 213)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(105, 18)
        Me.LabelControl9.TabIndex = 71
        Me.LabelControl9.Text = "Rate Description"
        '
        'checkcif
        '
        Me.checkcif.Location = New System.Drawing.Point(428, 46)
        Me.checkcif.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkcif.Name = "checkcif"
        Me.checkcif.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkcif.Properties.Appearance.Options.UseFont = True
        Me.checkcif.Properties.Caption = "Charge on CIF"
        Me.checkcif.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkcif.Size = New System.Drawing.Size(168, 26)
        Me.checkcif.TabIndex = 2
        '
        'textcalculationmode
        '
        Me.textcalculationmode.Location = New System.Drawing.Point(176, 48)
        Me.textcalculationmode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcalculationmode.Name = "textcalculationmode"
        Me.textcalculationmode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcalculationmode.Properties.Appearance.Options.UseFont = True
        Me.textcalculationmode.Properties.MaxLength = 10
        Me.textcalculationmode.Properties.ReadOnly = True
        Me.textcalculationmode.Size = New System.Drawing.Size(157, 25)
        Me.textcalculationmode.TabIndex = 0
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(29, 48)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(128, 18)
        Me.LabelControl8.TabIndex = 19
        Me.LabelControl8.Text = "Calculation Mode"
        '
        'btntariff
        '
        Me.btntariff.Location = New System.Drawing.Point(339, 368)
        Me.btntariff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btntariff.Name = "btntariff"
        Me.btntariff.Size = New System.Drawing.Size(25, 22)
        Me.btntariff.TabIndex = 12
        Me.btntariff.Text = ".."
        Me.btntariff.Visible = False
        '
        'btncpc
        '
        Me.btncpc.Location = New System.Drawing.Point(339, 333)
        Me.btncpc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncpc.Name = "btncpc"
        Me.btncpc.Size = New System.Drawing.Size(25, 22)
        Me.btncpc.TabIndex = 10
        Me.btncpc.Text = ".."
        Me.btncpc.Visible = False
        '
        'btnregime
        '
        Me.btnregime.Location = New System.Drawing.Point(339, 298)
        Me.btnregime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnregime.Name = "btnregime"
        Me.btnregime.Size = New System.Drawing.Size(25, 22)
        Me.btnregime.TabIndex = 8
        Me.btnregime.Text = ".."
        Me.btnregime.Visible = False
        '
        'texthsnumber
        '
        Me.texthsnumber.Location = New System.Drawing.Point(176, 368)
        Me.texthsnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthsnumber.Name = "texthsnumber"
        Me.texthsnumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthsnumber.Properties.Appearance.Options.UseFont = True
        Me.texthsnumber.Properties.MaxLength = 50
        Me.texthsnumber.Properties.ReadOnly = True
        Me.texthsnumber.Size = New System.Drawing.Size(157, 25)
        Me.texthsnumber.TabIndex = 11
        Me.texthsnumber.Visible = False
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(29, 368)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(63, 18)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "Tariff No."
        Me.LabelControl7.Visible = False
        '
        'textcpccode
        '
        Me.textcpccode.Location = New System.Drawing.Point(176, 333)
        Me.textcpccode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcpccode.Name = "textcpccode"
        Me.textcpccode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcpccode.Properties.Appearance.Options.UseFont = True
        Me.textcpccode.Properties.MaxLength = 50
        Me.textcpccode.Properties.ReadOnly = True
        Me.textcpccode.Size = New System.Drawing.Size(157, 25)
        Me.textcpccode.TabIndex = 9
        Me.textcpccode.Visible = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(29, 333)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(64, 18)
        Me.LabelControl6.TabIndex = 12
        Me.LabelControl6.Text = "CPC Code"
        Me.LabelControl6.Visible = False
        '
        'textregime
        '
        Me.textregime.Location = New System.Drawing.Point(176, 298)
        Me.textregime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textregime.Name = "textregime"
        Me.textregime.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textregime.Properties.Appearance.Options.UseFont = True
        Me.textregime.Properties.MaxLength = 50
        Me.textregime.Properties.ReadOnly = True
        Me.textregime.Size = New System.Drawing.Size(157, 25)
        Me.textregime.TabIndex = 7
        Me.textregime.Visible = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(29, 298)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(86, 18)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "Regime Code"
        Me.LabelControl5.Visible = False
        '
        'textcoefficient
        '
        Me.textcoefficient.Location = New System.Drawing.Point(176, 246)
        Me.textcoefficient.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcoefficient.Name = "textcoefficient"
        Me.textcoefficient.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcoefficient.Properties.Appearance.Options.UseFont = True
        Me.textcoefficient.Properties.MaxLength = 50
        Me.textcoefficient.Size = New System.Drawing.Size(79, 25)
        Me.textcoefficient.TabIndex = 6
        '
        'textbase
        '
        Me.textbase.Location = New System.Drawing.Point(176, 143)
        Me.textbase.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textbase.Name = "textbase"
        Me.textbase.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbase.Properties.Appearance.Options.UseFont = True
        Me.textbase.Properties.MaxLength = 50
        Me.textbase.Properties.ReadOnly = True
        Me.textbase.Size = New System.Drawing.Size(157, 25)
        Me.textbase.TabIndex = 3
        '
        'textrate
        '
        Me.textrate.Location = New System.Drawing.Point(176, 180)
        Me.textrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrate.Name = "textrate"
        Me.textrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrate.Properties.Appearance.Options.UseFont = True
        Me.textrate.Properties.Mask.EditMask = "f"
        Me.textrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textrate.Properties.MaxLength = 50
        Me.textrate.Size = New System.Drawing.Size(157, 25)
        Me.textrate.TabIndex = 4
        '
        'textfeecode
        '
        Me.textfeecode.Location = New System.Drawing.Point(176, 110)
        Me.textfeecode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textfeecode.Name = "textfeecode"
        Me.textfeecode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textfeecode.Properties.Appearance.Options.UseFont = True
        Me.textfeecode.Properties.MaxLength = 10
        Me.textfeecode.Properties.ReadOnly = True
        Me.textfeecode.Size = New System.Drawing.Size(157, 25)
        Me.textfeecode.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(29, 246)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(137, 18)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Coefficient \ Multiplier"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(29, 143)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(128, 18)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Tax Base (CIF etc)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(29, 183)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(59, 18)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Fee Rate"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(29, 110)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(62, 18)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Fee Code"
        '
        'btnregular
        '
        Me.btnregular.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnregular.Location = New System.Drawing.Point(13, 583)
        Me.btnregular.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnregular.Name = "btnregular"
        Me.btnregular.Size = New System.Drawing.Size(125, 37)
        Me.btnregular.TabIndex = 2
        Me.btnregular.Text = "New - Regular"
        '
        'btnextension
        '
        Me.btnextension.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnextension.Location = New System.Drawing.Point(144, 583)
        Me.btnextension.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnextension.Name = "btnextension"
        Me.btnextension.Size = New System.Drawing.Size(125, 37)
        Me.btnextension.TabIndex = 3
        Me.btnextension.Text = "New - Extension"
        Me.btnextension.Visible = False
        '
        'btnsave
        '
        Me.btnsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsave.Enabled = False
        Me.btnsave.Location = New System.Drawing.Point(275, 583)
        Me.btnsave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(125, 37)
        Me.btnsave.TabIndex = 0
        Me.btnsave.Text = "Save"
        '
        'btnclose
        '
        Me.btnclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnclose.Location = New System.Drawing.Point(1085, 583)
        Me.btnclose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(125, 37)
        Me.btnclose.TabIndex = 5
        Me.btnclose.Text = "Close / Exit"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.GridControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(12, 13)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(542, 562)
        Me.PanelControl2.TabIndex = 6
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
        Me.GridControl1.Size = New System.Drawing.Size(538, 558)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Fee Code"
        Me.GridColumn1.FieldName = "fee_code"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 398
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Mode"
        Me.GridColumn2.FieldName = "extension_mode"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 290
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Description"
        Me.GridColumn3.FieldName = "description"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 1040
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Rate"
        Me.GridColumn4.FieldName = "rate"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Unit"
        Me.GridColumn5.FieldName = "unit"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "CIF"
        Me.GridColumn6.FieldName = "cif"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Regime"
        Me.GridColumn7.FieldName = "regime_code"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "CPC"
        Me.GridColumn8.FieldName = "cpc_code"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Tariff"
        Me.GridColumn9.FieldName = "tariff_no"
        Me.GridColumn9.Name = "GridColumn9"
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
        'FormSocialFee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1222, 633)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnextension)
        Me.Controls.Add(Me.btnregular)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "FormSocialFee"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fee Configuration Editor"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.textdescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkcif.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcalculationmode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texthsnumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcpccode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textregime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcoefficient.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textbase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textrate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textfeecode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Repositorybond, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents textrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textfeecode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textcoefficient As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textbase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents texthsnumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textcpccode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textregime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnregular As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnextension As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnclose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btntariff As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btncpc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnregime As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents Repositorybond As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents textcalculationmode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textdescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents checkcif As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents labelmode As DevExpress.XtraEditors.LabelControl
End Class
