<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDeclarants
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDeclarants))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.btnnew = New DevExpress.XtraEditors.SimpleButton
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton
        Me.btnacquire = New DevExpress.XtraEditors.SimpleButton
        Me.btnclose = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.checkinactive = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.textacronym = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.textfax = New DevExpress.XtraEditors.TextEdit
        Me.textcellular = New DevExpress.XtraEditors.TextEdit
        Me.textemail = New DevExpress.XtraEditors.TextEdit
        Me.textphone = New DevExpress.XtraEditors.TextEdit
        Me.textpobox = New DevExpress.XtraEditors.TextEdit
        Me.textdistrict = New DevExpress.XtraEditors.TextEdit
        Me.textcity = New DevExpress.XtraEditors.TextEdit
        Me.textstreet = New DevExpress.XtraEditors.TextEdit
        Me.textname = New DevExpress.XtraEditors.TextEdit
        Me.textcode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerTop = New DevExpress.XtraBars.Docking.AutoHideContainer
        Me.Brokerspanel = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.checkinactive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textacronym.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textfax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcellular.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textemail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textphone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpobox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdistrict.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textstreet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerTop.SuspendLayout()
        Me.Brokerspanel.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageCollection2
        '
        Me.ImageCollection2.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection2.ImageStream = CType(resources.GetObject("ImageCollection2.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'btnnew
        '
        Me.btnnew.ImageIndex = 9
        Me.btnnew.Location = New System.Drawing.Point(13, 438)
        Me.btnnew.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(177, 49)
        Me.btnnew.TabIndex = 0
        Me.btnnew.Text = "New Declarant"
        '
        'btnsave
        '
        Me.btnsave.Enabled = False
        Me.btnsave.ImageIndex = 2
        Me.btnsave.Location = New System.Drawing.Point(196, 438)
        Me.btnsave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(177, 49)
        Me.btnsave.TabIndex = 1
        Me.btnsave.Text = "Save Declarant"
        '
        'btnacquire
        '
        Me.btnacquire.Enabled = False
        Me.btnacquire.ImageIndex = 3
        Me.btnacquire.Location = New System.Drawing.Point(379, 438)
        Me.btnacquire.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnacquire.Name = "btnacquire"
        Me.btnacquire.Size = New System.Drawing.Size(177, 49)
        Me.btnacquire.TabIndex = 2
        Me.btnacquire.Text = "Signature"
        '
        'btnclose
        '
        Me.btnclose.ImageIndex = 1
        Me.btnclose.ImageList = Me.ImageCollection2
        Me.btnclose.Location = New System.Drawing.Point(882, 438)
        Me.btnclose.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(177, 49)
        Me.btnclose.TabIndex = 3
        Me.btnclose.Text = "Close / Exit"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.checkinactive)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.textacronym)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.textfax)
        Me.PanelControl1.Controls.Add(Me.textcellular)
        Me.PanelControl1.Controls.Add(Me.textemail)
        Me.PanelControl1.Controls.Add(Me.textphone)
        Me.PanelControl1.Controls.Add(Me.textpobox)
        Me.PanelControl1.Controls.Add(Me.textdistrict)
        Me.PanelControl1.Controls.Add(Me.textcity)
        Me.PanelControl1.Controls.Add(Me.textstreet)
        Me.PanelControl1.Controls.Add(Me.textname)
        Me.PanelControl1.Controls.Add(Me.textcode)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl17)
        Me.PanelControl1.Location = New System.Drawing.Point(13, 34)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1046, 398)
        Me.PanelControl1.TabIndex = 4
        '
        'checkinactive
        '
        Me.checkinactive.Location = New System.Drawing.Point(640, 319)
        Me.checkinactive.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.checkinactive.Name = "checkinactive"
        Me.checkinactive.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkinactive.Properties.Appearance.Options.UseFont = True
        Me.checkinactive.Properties.Caption = "This Account is Inactive"
        Me.checkinactive.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkinactive.Size = New System.Drawing.Size(248, 23)
        Me.checkinactive.TabIndex = 130
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(234, 327)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(254, 16)
        Me.LabelControl11.TabIndex = 129
        Me.LabelControl11.Text = "2-3 Letter Code representing Declarant/Firm"
        '
        'textacronym
        '
        Me.textacronym.Location = New System.Drawing.Point(132, 325)
        Me.textacronym.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textacronym.Name = "textacronym"
        Me.textacronym.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textacronym.Properties.Appearance.Options.UseFont = True
        Me.textacronym.Properties.MaxLength = 3
        Me.textacronym.Size = New System.Drawing.Size(86, 27)
        Me.textacronym.TabIndex = 128
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textacronym, ConditionValidationRule1)
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(15, 331)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl10.TabIndex = 127
        Me.LabelControl10.Text = "Acronym"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(13, 235)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(24, 18)
        Me.LabelControl2.TabIndex = 126
        Me.LabelControl2.Text = "Fax"
        '
        'textfax
        '
        Me.textfax.Location = New System.Drawing.Point(132, 235)
        Me.textfax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textfax.Name = "textfax"
        Me.textfax.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textfax.Properties.Appearance.Options.UseFont = True
        Me.textfax.Properties.MaxLength = 25
        Me.textfax.Size = New System.Drawing.Size(218, 27)
        Me.textfax.TabIndex = 7
        '
        'textcellular
        '
        Me.textcellular.Location = New System.Drawing.Point(132, 265)
        Me.textcellular.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcellular.Name = "textcellular"
        Me.textcellular.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcellular.Properties.Appearance.Options.UseFont = True
        Me.textcellular.Properties.MaxLength = 25
        Me.textcellular.Size = New System.Drawing.Size(218, 27)
        Me.textcellular.TabIndex = 8
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textcellular, ConditionValidationRule2)
        '
        'textemail
        '
        Me.textemail.Location = New System.Drawing.Point(132, 295)
        Me.textemail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textemail.Name = "textemail"
        Me.textemail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textemail.Properties.Appearance.Options.UseFont = True
        Me.textemail.Properties.MaxLength = 120
        Me.textemail.Size = New System.Drawing.Size(377, 27)
        Me.textemail.TabIndex = 9
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textemail, ConditionValidationRule3)
        '
        'textphone
        '
        Me.textphone.Location = New System.Drawing.Point(132, 204)
        Me.textphone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textphone.Name = "textphone"
        Me.textphone.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textphone.Properties.Appearance.Options.UseFont = True
        Me.textphone.Properties.MaxLength = 25
        Me.textphone.Size = New System.Drawing.Size(218, 27)
        Me.textphone.TabIndex = 6
        '
        'textpobox
        '
        Me.textpobox.Location = New System.Drawing.Point(132, 174)
        Me.textpobox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textpobox.Name = "textpobox"
        Me.textpobox.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textpobox.Properties.Appearance.Options.UseFont = True
        Me.textpobox.Properties.MaxLength = 25
        Me.textpobox.Size = New System.Drawing.Size(218, 27)
        Me.textpobox.TabIndex = 5
        '
        'textdistrict
        '
        Me.textdistrict.Location = New System.Drawing.Point(132, 142)
        Me.textdistrict.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdistrict.Name = "textdistrict"
        Me.textdistrict.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdistrict.Properties.Appearance.Options.UseFont = True
        Me.textdistrict.Properties.MaxLength = 45
        Me.textdistrict.Size = New System.Drawing.Size(377, 27)
        Me.textdistrict.TabIndex = 4
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textdistrict, ConditionValidationRule4)
        '
        'textcity
        '
        Me.textcity.Location = New System.Drawing.Point(132, 112)
        Me.textcity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcity.Name = "textcity"
        Me.textcity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcity.Properties.Appearance.Options.UseFont = True
        Me.textcity.Properties.MaxLength = 45
        Me.textcity.Size = New System.Drawing.Size(377, 27)
        Me.textcity.TabIndex = 3
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textcity, ConditionValidationRule5)
        '
        'textstreet
        '
        Me.textstreet.Location = New System.Drawing.Point(132, 81)
        Me.textstreet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textstreet.Name = "textstreet"
        Me.textstreet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textstreet.Properties.Appearance.Options.UseFont = True
        Me.textstreet.Properties.MaxLength = 45
        Me.textstreet.Size = New System.Drawing.Size(377, 27)
        Me.textstreet.TabIndex = 2
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textstreet, ConditionValidationRule6)
        '
        'textname
        '
        Me.textname.Location = New System.Drawing.Point(132, 50)
        Me.textname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textname.Name = "textname"
        Me.textname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textname.Properties.Appearance.Options.UseFont = True
        Me.textname.Properties.MaxLength = 45
        Me.textname.Size = New System.Drawing.Size(377, 27)
        Me.textname.TabIndex = 1
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textname, ConditionValidationRule7)
        '
        'textcode
        '
        Me.textcode.Location = New System.Drawing.Point(132, 18)
        Me.textcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcode.Name = "textcode"
        Me.textcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcode.Properties.Appearance.Options.UseFont = True
        Me.textcode.Properties.ReadOnly = True
        Me.textcode.Size = New System.Drawing.Size(122, 27)
        Me.textcode.TabIndex = 0
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textcode, ConditionValidationRule8)
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(15, 295)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(90, 18)
        Me.LabelControl9.TabIndex = 125
        Me.LabelControl9.Text = "Email Address"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(14, 265)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(44, 18)
        Me.LabelControl8.TabIndex = 124
        Me.LabelControl8.Text = "Cellular"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(15, 204)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(79, 18)
        Me.LabelControl7.TabIndex = 123
        Me.LabelControl7.Text = "Work Phone"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(15, 174)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(49, 18)
        Me.LabelControl6.TabIndex = 122
        Me.LabelControl6.Text = "PO Box"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(15, 142)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(43, 18)
        Me.LabelControl5.TabIndex = 121
        Me.LabelControl5.Text = "District"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(15, 112)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(24, 18)
        Me.LabelControl4.TabIndex = 120
        Me.LabelControl4.Text = "City"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(15, 81)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(39, 18)
        Me.LabelControl3.TabIndex = 119
        Me.LabelControl3.Text = "Street"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 50)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(39, 18)
        Me.LabelControl1.TabIndex = 118
        Me.LabelControl1.Text = "Name"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(15, 18)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(77, 18)
        Me.LabelControl17.TabIndex = 117
        Me.LabelControl17.Text = "Declarant #"
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerTop})
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerTop
        '
        Me.hideContainerTop.Controls.Add(Me.Brokerspanel)
        Me.hideContainerTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.hideContainerTop.Location = New System.Drawing.Point(0, 0)
        Me.hideContainerTop.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.hideContainerTop.Name = "hideContainerTop"
        Me.hideContainerTop.Size = New System.Drawing.Size(1071, 22)
        '
        'Brokerspanel
        '
        Me.Brokerspanel.Controls.Add(Me.DockPanel1_Container)
        Me.Brokerspanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.Brokerspanel.ID = New System.Guid("8e457124-a7ab-4e75-a5bf-fcbce758f8fe")
        Me.Brokerspanel.Location = New System.Drawing.Point(0, 0)
        Me.Brokerspanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Brokerspanel.Name = "Brokerspanel"
        Me.Brokerspanel.Options.ShowAutoHideButton = False
        Me.Brokerspanel.Options.ShowCloseButton = False
        Me.Brokerspanel.Options.ShowMaximizeButton = False
        Me.Brokerspanel.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.Brokerspanel.SavedIndex = 0
        Me.Brokerspanel.Size = New System.Drawing.Size(1071, 410)
        Me.Brokerspanel.Text = "List of Brokers / Declarants"
        Me.Brokerspanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.GridControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 25)
        Me.DockPanel1_Container.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1065, 382)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1065, 382)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 10.2!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Declarant Code"
        Me.GridColumn1.FieldName = "code"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 169
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Name of Declarant"
        Me.GridColumn2.FieldName = "description"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 526
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Street"
        Me.GridColumn3.FieldName = "street"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 342
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "City / Town"
        Me.GridColumn4.FieldName = "city"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 342
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "District"
        Me.GridColumn5.FieldName = "district"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 349
        '
        'FormDeclarants
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1071, 498)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnacquire)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnnew)
        Me.Controls.Add(Me.hideContainerTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "FormDeclarants"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Declarants / Customs Brokers Editor"
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.checkinactive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textacronym.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textfax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcellular.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textemail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textphone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textpobox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textdistrict.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textstreet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerTop.ResumeLayout(False)
        Me.Brokerspanel.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
    Friend WithEvents btnnew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnacquire As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnclose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textfax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcellular As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textemail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textphone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textpobox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textdistrict As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textstreet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents hideContainerTop As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents Brokerspanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textacronym As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents checkinactive As DevExpress.XtraEditors.CheckEdit
End Class
