<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formUsers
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
        Me.btnsignature = New DevExpress.XtraEditors.SimpleButton()
        Me.btnsaveuser = New DevExpress.XtraEditors.SimpleButton()
        Me.btnnewuser = New DevExpress.XtraEditors.SimpleButton()
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.btnpassword = New DevExpress.XtraEditors.SimpleButton()
        Me.textconfirmation = New DevExpress.XtraEditors.TextEdit()
        Me.textpassword = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lookupdistricts = New DevExpress.XtraEditors.LookUpEdit()
        Me.checklimit = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.textcomments = New DevExpress.XtraEditors.MemoExEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.textemailaddress = New DevExpress.XtraEditors.TextEdit()
        Me.checkauditor = New DevExpress.XtraEditors.CheckEdit()
        Me.checkshowall = New DevExpress.XtraEditors.CheckEdit()
        Me.cbogroups = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.textfullname = New DevExpress.XtraEditors.TextEdit()
        Me.textloginname = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.checkclosed = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.UsersView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.btnshowaccess = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.textconfirmation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.lookupdistricts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checklimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcomments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textemailaddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkauditor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkshowall.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbogroups.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textfullname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textloginname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkclosed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnsignature
        '
        Me.btnsignature.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsignature.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsignature.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnsignature.Appearance.Options.UseFont = True
        Me.btnsignature.Appearance.Options.UseForeColor = True
        Me.btnsignature.Enabled = False
        Me.btnsignature.ImageIndex = 12
        Me.btnsignature.Location = New System.Drawing.Point(329, 678)
        Me.btnsignature.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsignature.Name = "btnsignature"
        Me.btnsignature.Size = New System.Drawing.Size(150, 39)
        Me.btnsignature.TabIndex = 35
        Me.btnsignature.Text = "Signature"
        Me.btnsignature.ToolTip = "Save / Update the signature for this user"
        '
        'btnsaveuser
        '
        Me.btnsaveuser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsaveuser.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsaveuser.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnsaveuser.Appearance.Options.UseFont = True
        Me.btnsaveuser.Appearance.Options.UseForeColor = True
        Me.btnsaveuser.Enabled = False
        Me.btnsaveuser.ImageIndex = 1
        Me.btnsaveuser.Location = New System.Drawing.Point(171, 678)
        Me.btnsaveuser.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsaveuser.Name = "btnsaveuser"
        Me.btnsaveuser.Size = New System.Drawing.Size(150, 39)
        Me.btnsaveuser.TabIndex = 29
        Me.btnsaveuser.Text = "Save User (F3)"
        Me.btnsaveuser.ToolTip = "Save / Update the User account"
        '
        'btnnewuser
        '
        Me.btnnewuser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnnewuser.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnewuser.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnnewuser.Appearance.Options.UseFont = True
        Me.btnnewuser.Appearance.Options.UseForeColor = True
        Me.btnnewuser.ImageIndex = 14
        Me.btnnewuser.Location = New System.Drawing.Point(15, 678)
        Me.btnnewuser.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnewuser.Name = "btnnewuser"
        Me.btnnewuser.Size = New System.Drawing.Size(149, 39)
        Me.btnnewuser.TabIndex = 34
        Me.btnnewuser.Text = "New User (F2)"
        Me.btnnewuser.ToolTip = "Create an account for a new system user"
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnexit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnexit.Appearance.Options.UseFont = True
        Me.btnexit.Appearance.Options.UseForeColor = True
        Me.btnexit.ImageIndex = 10
        Me.btnexit.Location = New System.Drawing.Point(992, 678)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(147, 39)
        Me.btnexit.TabIndex = 33
        Me.btnexit.Text = "Exit (Esc)"
        Me.btnexit.ToolTip = "Exit the User's Definition Form"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.btnpassword)
        Me.PanelControl4.Controls.Add(Me.textconfirmation)
        Me.PanelControl4.Controls.Add(Me.textpassword)
        Me.PanelControl4.Controls.Add(Me.LabelControl7)
        Me.PanelControl4.Controls.Add(Me.LabelControl6)
        Me.PanelControl4.Location = New System.Drawing.Point(628, 399)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(511, 94)
        Me.PanelControl4.TabIndex = 32
        '
        'btnpassword
        '
        Me.btnpassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnpassword.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnpassword.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnpassword.Appearance.Options.UseFont = True
        Me.btnpassword.Appearance.Options.UseForeColor = True
        Me.btnpassword.Enabled = False
        Me.btnpassword.ImageIndex = 17
        Me.btnpassword.Location = New System.Drawing.Point(307, 25)
        Me.btnpassword.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnpassword.Name = "btnpassword"
        Me.btnpassword.Size = New System.Drawing.Size(132, 47)
        Me.btnpassword.TabIndex = 2
        Me.btnpassword.Text = "Save Password"
        '
        'textconfirmation
        '
        Me.textconfirmation.Location = New System.Drawing.Point(110, 49)
        Me.textconfirmation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textconfirmation.Name = "textconfirmation"
        Me.textconfirmation.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textconfirmation.Properties.Appearance.Options.UseFont = True
        Me.textconfirmation.Properties.MaxLength = 15
        Me.textconfirmation.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.textconfirmation.Size = New System.Drawing.Size(173, 25)
        Me.textconfirmation.TabIndex = 1
        '
        'textpassword
        '
        Me.textpassword.Location = New System.Drawing.Point(110, 16)
        Me.textpassword.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textpassword.Name = "textpassword"
        Me.textpassword.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textpassword.Properties.Appearance.Options.UseFont = True
        Me.textpassword.Properties.MaxLength = 15
        Me.textpassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.textpassword.Size = New System.Drawing.Size(173, 25)
        Me.textpassword.TabIndex = 0
        Me.textpassword.ToolTip = "Passwords must be at least 10 Characters"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(7, 52)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(90, 20)
        Me.LabelControl7.TabIndex = 54
        Me.LabelControl7.Text = "Confirmation"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(7, 18)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(69, 20)
        Me.LabelControl6.TabIndex = 53
        Me.LabelControl6.Text = "Password"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.lookupdistricts)
        Me.PanelControl2.Controls.Add(Me.checklimit)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.textcomments)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.textemailaddress)
        Me.PanelControl2.Controls.Add(Me.checkauditor)
        Me.PanelControl2.Controls.Add(Me.checkshowall)
        Me.PanelControl2.Controls.Add(Me.cbogroups)
        Me.PanelControl2.Controls.Add(Me.textfullname)
        Me.PanelControl2.Controls.Add(Me.textloginname)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.checkclosed)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.LabelControl24)
        Me.PanelControl2.Location = New System.Drawing.Point(628, 9)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(511, 383)
        Me.PanelControl2.TabIndex = 31
        '
        'lookupdistricts
        '
        Me.lookupdistricts.Location = New System.Drawing.Point(132, 183)
        Me.lookupdistricts.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupdistricts.Name = "lookupdistricts"
        Me.lookupdistricts.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupdistricts.Properties.Appearance.Options.UseFont = True
        Me.lookupdistricts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupdistricts.Properties.NullText = ""
        Me.lookupdistricts.Size = New System.Drawing.Size(359, 26)
        Me.lookupdistricts.TabIndex = 67
        '
        'checklimit
        '
        Me.checklimit.Location = New System.Drawing.Point(6, 315)
        Me.checklimit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checklimit.Name = "checklimit"
        Me.checklimit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checklimit.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.checklimit.Properties.Appearance.Options.UseFont = True
        Me.checklimit.Properties.Appearance.Options.UseForeColor = True
        Me.checklimit.Properties.Caption = "Limit Audits to District Assigned"
        Me.checklimit.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checklimit.Size = New System.Drawing.Size(433, 24)
        Me.checklimit.TabIndex = 66
        Me.checklimit.ToolTip = "When loading records the system will only display the matching Audits"
        Me.checklimit.Visible = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(7, 190)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(119, 20)
        Me.LabelControl4.TabIndex = 64
        Me.LabelControl4.Text = "District Assigned"
        '
        'textcomments
        '
        Me.textcomments.Location = New System.Drawing.Point(131, 148)
        Me.textcomments.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcomments.Name = "textcomments"
        Me.textcomments.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcomments.Properties.Appearance.Options.UseFont = True
        Me.textcomments.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.textcomments.Properties.PopupStartSize = New System.Drawing.Size(400, 250)
        Me.textcomments.Size = New System.Drawing.Size(360, 26)
        Me.textcomments.TabIndex = 63
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(7, 116)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(102, 20)
        Me.LabelControl3.TabIndex = 62
        Me.LabelControl3.Text = "Email Address"
        '
        'textemailaddress
        '
        Me.textemailaddress.Location = New System.Drawing.Point(131, 112)
        Me.textemailaddress.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textemailaddress.Name = "textemailaddress"
        Me.textemailaddress.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textemailaddress.Properties.Appearance.Options.UseFont = True
        Me.textemailaddress.Properties.MaxLength = 45
        Me.textemailaddress.Size = New System.Drawing.Size(360, 26)
        Me.textemailaddress.TabIndex = 61
        '
        'checkauditor
        '
        Me.checkauditor.Location = New System.Drawing.Point(6, 282)
        Me.checkauditor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkauditor.Name = "checkauditor"
        Me.checkauditor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkauditor.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.checkauditor.Properties.Appearance.Options.UseFont = True
        Me.checkauditor.Properties.Appearance.Options.UseForeColor = True
        Me.checkauditor.Properties.Caption = "Include this user in the list of Auditors"
        Me.checkauditor.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkauditor.Size = New System.Drawing.Size(433, 24)
        Me.checkauditor.TabIndex = 60
        Me.checkauditor.Visible = False
        '
        'checkshowall
        '
        Me.checkshowall.Location = New System.Drawing.Point(6, 249)
        Me.checkshowall.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkshowall.Name = "checkshowall"
        Me.checkshowall.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkshowall.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.checkshowall.Properties.Appearance.Options.UseFont = True
        Me.checkshowall.Properties.Appearance.Options.UseForeColor = True
        Me.checkshowall.Properties.Caption = "Display all active entries when user logs on "
        Me.checkshowall.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkshowall.Size = New System.Drawing.Size(433, 24)
        Me.checkshowall.TabIndex = 4
        '
        'cbogroups
        '
        Me.cbogroups.Location = New System.Drawing.Point(131, 78)
        Me.cbogroups.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbogroups.Name = "cbogroups"
        Me.cbogroups.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbogroups.Properties.Appearance.Options.UseFont = True
        Me.cbogroups.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbogroups.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cbogroups.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbogroups.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cbogroups.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbogroups.Size = New System.Drawing.Size(360, 26)
        Me.cbogroups.TabIndex = 2
        '
        'textfullname
        '
        Me.textfullname.Location = New System.Drawing.Point(131, 44)
        Me.textfullname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textfullname.Name = "textfullname"
        Me.textfullname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textfullname.Properties.Appearance.Options.UseFont = True
        Me.textfullname.Properties.MaxLength = 45
        Me.textfullname.Size = New System.Drawing.Size(360, 26)
        Me.textfullname.TabIndex = 1
        '
        'textloginname
        '
        Me.textloginname.Location = New System.Drawing.Point(131, 12)
        Me.textloginname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textloginname.Name = "textloginname"
        Me.textloginname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textloginname.Properties.Appearance.Options.UseFont = True
        Me.textloginname.Properties.MaxLength = 15
        Me.textloginname.Size = New System.Drawing.Size(360, 26)
        Me.textloginname.TabIndex = 0
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(7, 154)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(77, 20)
        Me.LabelControl5.TabIndex = 59
        Me.LabelControl5.Text = "Comments"
        '
        'checkclosed
        '
        Me.checkclosed.Location = New System.Drawing.Point(6, 351)
        Me.checkclosed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkclosed.Name = "checkclosed"
        Me.checkclosed.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkclosed.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.checkclosed.Properties.Appearance.Options.UseFont = True
        Me.checkclosed.Properties.Appearance.Options.UseForeColor = True
        Me.checkclosed.Properties.Caption = "Account has been Closed"
        Me.checkclosed.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkclosed.Size = New System.Drawing.Size(433, 24)
        Me.checkclosed.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(6, 78)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(106, 20)
        Me.LabelControl2.TabIndex = 54
        Me.LabelControl2.Text = "Security Group"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(6, 50)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(65, 20)
        Me.LabelControl1.TabIndex = 53
        Me.LabelControl1.Text = "Fullname"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(6, 12)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(85, 20)
        Me.LabelControl24.TabIndex = 52
        Me.LabelControl24.Text = "Login Name"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(15, 9)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(605, 486)
        Me.PanelControl1.TabIndex = 30
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.UsersView
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(601, 482)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.UsersView})
        '
        'UsersView
        '
        Me.UsersView.Appearance.Empty.BackColor = System.Drawing.Color.FloralWhite
        Me.UsersView.Appearance.Empty.Options.UseBackColor = True
        Me.UsersView.Appearance.EvenRow.BackColor = System.Drawing.Color.Transparent
        Me.UsersView.Appearance.EvenRow.Options.UseBackColor = True
        Me.UsersView.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsersView.Appearance.HeaderPanel.Options.UseFont = True
        Me.UsersView.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsersView.Appearance.Row.Options.UseFont = True
        Me.UsersView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn5, Me.GridColumn6, Me.GridColumn4})
        Me.UsersView.GridControl = Me.GridControl1
        Me.UsersView.Name = "UsersView"
        Me.UsersView.OptionsBehavior.Editable = False
        Me.UsersView.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Username"
        Me.GridColumn1.FieldName = "login_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 90
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Employee"
        Me.GridColumn2.FieldName = "fullname"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 90
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Security Group"
        Me.GridColumn3.FieldName = "group_code"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 134
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Dept. Section"
        Me.GridColumn5.FieldName = "section_code"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 74
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Branch"
        Me.GridColumn6.FieldName = "branch"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Status"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn4.FieldName = "closed"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 74
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GridControl2)
        Me.PanelControl3.Location = New System.Drawing.Point(15, 502)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1123, 164)
        Me.PanelControl3.TabIndex = 36
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Location = New System.Drawing.Point(2, 2)
        Me.GridControl2.MainView = Me.GridView1
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.GridControl2.Size = New System.Drawing.Size(1119, 160)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.FloralWhite
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.EvenRow.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12})
        Me.GridView1.GridControl = Me.GridControl2
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Username"
        Me.GridColumn7.FieldName = "login_name"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        Me.GridColumn7.Width = 90
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Employee"
        Me.GridColumn8.FieldName = "fullname"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 1
        Me.GridColumn8.Width = 90
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Security Group"
        Me.GridColumn9.FieldName = "group_code"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 2
        Me.GridColumn9.Width = 134
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Dept. Section"
        Me.GridColumn10.FieldName = "section_code"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 3
        Me.GridColumn10.Width = 74
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Branch"
        Me.GridColumn11.FieldName = "branch"
        Me.GridColumn11.Name = "GridColumn11"
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Status"
        Me.GridColumn12.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn12.FieldName = "closed"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 4
        Me.GridColumn12.Width = 74
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'btnshowaccess
        '
        Me.btnshowaccess.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnshowaccess.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnshowaccess.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnshowaccess.Appearance.Options.UseFont = True
        Me.btnshowaccess.Appearance.Options.UseForeColor = True
        Me.btnshowaccess.Enabled = False
        Me.btnshowaccess.ImageIndex = 12
        Me.btnshowaccess.Location = New System.Drawing.Point(486, 678)
        Me.btnshowaccess.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnshowaccess.Name = "btnshowaccess"
        Me.btnshowaccess.Size = New System.Drawing.Size(150, 39)
        Me.btnshowaccess.TabIndex = 37
        Me.btnshowaccess.Text = "System Access"
        Me.btnshowaccess.ToolTip = "Display when the user accessed the system"
        '
        'formUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1153, 725)
        Me.Controls.Add(Me.btnshowaccess)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.btnsignature)
        Me.Controls.Add(Me.btnsaveuser)
        Me.Controls.Add(Me.btnnewuser)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "formUsers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Users Definition Form"
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.textconfirmation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textpassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.lookupdistricts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checklimit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcomments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textemailaddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkauditor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkshowall.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbogroups.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textfullname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textloginname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkclosed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnsignature As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsaveuser As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnnewuser As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnpassword As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents textconfirmation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textpassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents checkshowall As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbogroups As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents textfullname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textloginname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents checkclosed As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents UsersView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents checkauditor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textemailaddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcomments As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents checklimit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupdistricts As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnshowaccess As DevExpress.XtraEditors.SimpleButton
End Class
