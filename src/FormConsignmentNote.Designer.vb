<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConsignmentNote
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
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule10 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule11 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule12 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule13 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton
        Me.btnprintnote = New DevExpress.XtraEditors.SimpleButton
        Me.tickerpanel = New DevExpress.XtraEditors.PanelControl
        Me.btninitials = New DevExpress.XtraEditors.SimpleButton
        Me.textinitials = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.textconsignee = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.datapanel = New DevExpress.XtraEditors.PanelControl
        Me.lookupinstructions = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.lookupdestinations = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.lookupnationality = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.lookupcountry = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.textrotation = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.textcustomsStation = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.textvoyagenumber = New DevExpress.XtraEditors.TextEdit
        Me.labelvoyagenumber = New DevExpress.XtraEditors.LabelControl
        Me.textdrivername = New DevExpress.XtraEditors.TextEdit
        Me.textconveyanceagent = New DevExpress.XtraEditors.TextEdit
        Me.memogoodsdescription = New DevExpress.XtraEditors.MemoExEdit
        Me.lookuppackages = New DevExpress.XtraEditors.LookUpEdit
        Me.textpackages = New DevExpress.XtraEditors.TextEdit
        Me.textplatenumber = New DevExpress.XtraEditors.TextEdit
        Me.textcarrieraddress = New DevExpress.XtraEditors.TextEdit
        Me.textmotorcarrier = New DevExpress.XtraEditors.TextEdit
        Me.datedeparture = New DevExpress.XtraEditors.DateEdit
        Me.textreference = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.checkdriver = New DevExpress.XtraEditors.CheckEdit
        Me.checkagent = New DevExpress.XtraEditors.CheckEdit
        Me.checkcarrier = New DevExpress.XtraEditors.CheckEdit
        Me.textcarrieragent = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        CType(Me.tickerpanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tickerpanel.SuspendLayout()
        CType(Me.textinitials.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textconsignee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datapanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.datapanel.SuspendLayout()
        CType(Me.lookupinstructions.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupdestinations.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupnationality.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupcountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrotation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcustomsStation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvoyagenumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdrivername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textconveyanceagent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memogoodsdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookuppackages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpackages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textplatenumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcarrieraddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textmotorcarrier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datedeparture.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datedeparture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textreference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkdriver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkagent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkcarrier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcarrieragent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnexit.Location = New System.Drawing.Point(1096, 666)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(133, 38)
        Me.btnexit.TabIndex = 2
        Me.btnexit.Text = "Close / Exit"
        '
        'btnsave
        '
        Me.btnsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnsave.Enabled = False
        Me.btnsave.Location = New System.Drawing.Point(1096, 23)
        Me.btnsave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(133, 38)
        Me.btnsave.TabIndex = 0
        Me.btnsave.Text = "Save Data"
        '
        'btnprintnote
        '
        Me.btnprintnote.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnprintnote.Enabled = False
        Me.btnprintnote.Location = New System.Drawing.Point(1096, 69)
        Me.btnprintnote.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnprintnote.Name = "btnprintnote"
        Me.btnprintnote.Size = New System.Drawing.Size(133, 38)
        Me.btnprintnote.TabIndex = 1
        Me.btnprintnote.Text = "Print Note"
        '
        'tickerpanel
        '
        Me.tickerpanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tickerpanel.Controls.Add(Me.btninitials)
        Me.tickerpanel.Controls.Add(Me.textinitials)
        Me.tickerpanel.Controls.Add(Me.LabelControl7)
        Me.tickerpanel.Controls.Add(Me.textconsignee)
        Me.tickerpanel.Controls.Add(Me.LabelControl6)
        Me.tickerpanel.Location = New System.Drawing.Point(12, 607)
        Me.tickerpanel.Name = "tickerpanel"
        Me.tickerpanel.Size = New System.Drawing.Size(1067, 99)
        Me.tickerpanel.TabIndex = 66
        '
        'btninitials
        '
        Me.btninitials.Location = New System.Drawing.Point(348, 56)
        Me.btninitials.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btninitials.Name = "btninitials"
        Me.btninitials.Size = New System.Drawing.Size(89, 26)
        Me.btninitials.TabIndex = 70
        Me.btninitials.Text = "Save Initials"
        Me.btninitials.ToolTip = "Save the Initials back to the Importer table."
        '
        'textinitials
        '
        Me.textinitials.Location = New System.Drawing.Point(253, 56)
        Me.textinitials.Name = "textinitials"
        Me.textinitials.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textinitials.Properties.Appearance.Options.UseFont = True
        Me.textinitials.Properties.MaxLength = 5
        Me.textinitials.Size = New System.Drawing.Size(89, 26)
        Me.textinitials.TabIndex = 69
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(16, 59)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(150, 19)
        Me.LabelControl7.TabIndex = 68
        Me.LabelControl7.Text = "Initials for Consignee"
        '
        'textconsignee
        '
        Me.textconsignee.Location = New System.Drawing.Point(253, 21)
        Me.textconsignee.Name = "textconsignee"
        Me.textconsignee.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textconsignee.Properties.Appearance.Options.UseFont = True
        Me.textconsignee.Properties.ReadOnly = True
        Me.textconsignee.Size = New System.Drawing.Size(446, 26)
        Me.textconsignee.TabIndex = 67
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(16, 21)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(165, 19)
        Me.LabelControl6.TabIndex = 66
        Me.LabelControl6.Text = "Shipment Consigned to"
        '
        'datapanel
        '
        Me.datapanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.datapanel.Controls.Add(Me.LabelControl2)
        Me.datapanel.Controls.Add(Me.textcarrieragent)
        Me.datapanel.Controls.Add(Me.checkcarrier)
        Me.datapanel.Controls.Add(Me.checkagent)
        Me.datapanel.Controls.Add(Me.checkdriver)
        Me.datapanel.Controls.Add(Me.lookupinstructions)
        Me.datapanel.Controls.Add(Me.LabelControl19)
        Me.datapanel.Controls.Add(Me.lookupdestinations)
        Me.datapanel.Controls.Add(Me.LabelControl11)
        Me.datapanel.Controls.Add(Me.lookupnationality)
        Me.datapanel.Controls.Add(Me.LabelControl10)
        Me.datapanel.Controls.Add(Me.lookupcountry)
        Me.datapanel.Controls.Add(Me.LabelControl9)
        Me.datapanel.Controls.Add(Me.textrotation)
        Me.datapanel.Controls.Add(Me.LabelControl8)
        Me.datapanel.Controls.Add(Me.textcustomsStation)
        Me.datapanel.Controls.Add(Me.LabelControl5)
        Me.datapanel.Controls.Add(Me.textvoyagenumber)
        Me.datapanel.Controls.Add(Me.labelvoyagenumber)
        Me.datapanel.Controls.Add(Me.textdrivername)
        Me.datapanel.Controls.Add(Me.textconveyanceagent)
        Me.datapanel.Controls.Add(Me.memogoodsdescription)
        Me.datapanel.Controls.Add(Me.lookuppackages)
        Me.datapanel.Controls.Add(Me.textpackages)
        Me.datapanel.Controls.Add(Me.textplatenumber)
        Me.datapanel.Controls.Add(Me.textcarrieraddress)
        Me.datapanel.Controls.Add(Me.textmotorcarrier)
        Me.datapanel.Controls.Add(Me.datedeparture)
        Me.datapanel.Controls.Add(Me.textreference)
        Me.datapanel.Controls.Add(Me.LabelControl4)
        Me.datapanel.Controls.Add(Me.LabelControl3)
        Me.datapanel.Controls.Add(Me.LabelControl1)
        Me.datapanel.Controls.Add(Me.LabelControl18)
        Me.datapanel.Controls.Add(Me.LabelControl17)
        Me.datapanel.Controls.Add(Me.LabelControl16)
        Me.datapanel.Controls.Add(Me.LabelControl15)
        Me.datapanel.Controls.Add(Me.LabelControl14)
        Me.datapanel.Controls.Add(Me.LabelControl13)
        Me.datapanel.Location = New System.Drawing.Point(13, 13)
        Me.datapanel.Name = "datapanel"
        Me.datapanel.Size = New System.Drawing.Size(1066, 588)
        Me.datapanel.TabIndex = 67
        '
        'lookupinstructions
        '
        Me.lookupinstructions.Location = New System.Drawing.Point(262, 548)
        Me.lookupinstructions.Name = "lookupinstructions"
        Me.lookupinstructions.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupinstructions.Properties.Appearance.Options.UseFont = True
        Me.lookupinstructions.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupinstructions.Properties.NullText = ""
        Me.lookupinstructions.Size = New System.Drawing.Size(446, 26)
        Me.lookupinstructions.TabIndex = 17
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.lookupinstructions, ConditionValidationRule2)
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(22, 548)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(137, 19)
        Me.LabelControl19.TabIndex = 93
        Me.LabelControl19.Text = "Freight Instructions"
        '
        'lookupdestinations
        '
        Me.lookupdestinations.Location = New System.Drawing.Point(263, 516)
        Me.lookupdestinations.Name = "lookupdestinations"
        Me.lookupdestinations.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupdestinations.Properties.Appearance.Options.UseFont = True
        Me.lookupdestinations.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupdestinations.Properties.NullText = ""
        Me.lookupdestinations.Size = New System.Drawing.Size(446, 26)
        Me.lookupdestinations.TabIndex = 16
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.lookupdestinations, ConditionValidationRule5)
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(20, 519)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(139, 19)
        Me.LabelControl11.TabIndex = 90
        Me.LabelControl11.Text = "Place of Destination"
        '
        'lookupnationality
        '
        Me.lookupnationality.Location = New System.Drawing.Point(263, 384)
        Me.lookupnationality.Name = "lookupnationality"
        Me.lookupnationality.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupnationality.Properties.Appearance.Options.UseFont = True
        Me.lookupnationality.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupnationality.Properties.NullText = ""
        Me.lookupnationality.Size = New System.Drawing.Size(446, 26)
        Me.lookupnationality.TabIndex = 11
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.lookupnationality, ConditionValidationRule6)
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(20, 387)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(143, 19)
        Me.LabelControl10.TabIndex = 89
        Me.LabelControl10.Text = "Nationality of Vessel"
        '
        'lookupcountry
        '
        Me.lookupcountry.Location = New System.Drawing.Point(263, 285)
        Me.lookupcountry.Name = "lookupcountry"
        Me.lookupcountry.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupcountry.Properties.Appearance.Options.UseFont = True
        Me.lookupcountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupcountry.Properties.NullText = ""
        Me.lookupcountry.Size = New System.Drawing.Size(446, 26)
        Me.lookupcountry.TabIndex = 8
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.lookupcountry, ConditionValidationRule7)
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(20, 288)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(128, 19)
        Me.LabelControl9.TabIndex = 87
        Me.LabelControl9.Text = "Country of Carrier"
        '
        'textrotation
        '
        Me.textrotation.Location = New System.Drawing.Point(262, 86)
        Me.textrotation.Name = "textrotation"
        Me.textrotation.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrotation.Properties.Appearance.Options.UseFont = True
        Me.textrotation.Properties.ReadOnly = True
        Me.textrotation.Size = New System.Drawing.Size(225, 26)
        Me.textrotation.TabIndex = 2
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(19, 86)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(121, 19)
        Me.LabelControl8.TabIndex = 85
        Me.LabelControl8.Text = "Rotation Number"
        '
        'textcustomsStation
        '
        Me.textcustomsStation.Location = New System.Drawing.Point(262, 22)
        Me.textcustomsStation.Name = "textcustomsStation"
        Me.textcustomsStation.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcustomsStation.Properties.Appearance.Options.UseFont = True
        Me.textcustomsStation.Properties.ReadOnly = True
        Me.textcustomsStation.Size = New System.Drawing.Size(446, 26)
        Me.textcustomsStation.TabIndex = 0
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(19, 22)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(115, 19)
        Me.LabelControl5.TabIndex = 83
        Me.LabelControl5.Text = "Customs Station"
        '
        'textvoyagenumber
        '
        Me.textvoyagenumber.Location = New System.Drawing.Point(262, 118)
        Me.textvoyagenumber.Name = "textvoyagenumber"
        Me.textvoyagenumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvoyagenumber.Properties.Appearance.Options.UseFont = True
        Me.textvoyagenumber.Size = New System.Drawing.Size(225, 26)
        Me.textvoyagenumber.TabIndex = 3
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textvoyagenumber, ConditionValidationRule8)
        '
        'labelvoyagenumber
        '
        Me.labelvoyagenumber.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelvoyagenumber.Appearance.Options.UseFont = True
        Me.labelvoyagenumber.Location = New System.Drawing.Point(19, 121)
        Me.labelvoyagenumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.labelvoyagenumber.Name = "labelvoyagenumber"
        Me.labelvoyagenumber.Size = New System.Drawing.Size(114, 19)
        Me.labelvoyagenumber.TabIndex = 81
        Me.labelvoyagenumber.Text = "Voyage Number"
        '
        'textdrivername
        '
        Me.textdrivername.Location = New System.Drawing.Point(263, 317)
        Me.textdrivername.Name = "textdrivername"
        Me.textdrivername.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdrivername.Properties.Appearance.Options.UseFont = True
        Me.textdrivername.Size = New System.Drawing.Size(446, 26)
        Me.textdrivername.TabIndex = 9
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textdrivername, ConditionValidationRule9)
        '
        'textconveyanceagent
        '
        Me.textconveyanceagent.Location = New System.Drawing.Point(263, 448)
        Me.textconveyanceagent.Name = "textconveyanceagent"
        Me.textconveyanceagent.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textconveyanceagent.Properties.Appearance.Options.UseFont = True
        Me.textconveyanceagent.Size = New System.Drawing.Size(446, 26)
        Me.textconveyanceagent.TabIndex = 14
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textconveyanceagent, ConditionValidationRule10)
        '
        'memogoodsdescription
        '
        Me.memogoodsdescription.Location = New System.Drawing.Point(263, 483)
        Me.memogoodsdescription.Name = "memogoodsdescription"
        Me.memogoodsdescription.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.memogoodsdescription.Properties.Appearance.Options.UseFont = True
        Me.memogoodsdescription.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.memogoodsdescription.Properties.AppearanceDropDown.Options.UseFont = True
        Me.memogoodsdescription.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.memogoodsdescription.Properties.PopupStartSize = New System.Drawing.Size(400, 250)
        Me.memogoodsdescription.Size = New System.Drawing.Size(446, 28)
        Me.memogoodsdescription.TabIndex = 15
        '
        'lookuppackages
        '
        Me.lookuppackages.Location = New System.Drawing.Point(358, 416)
        Me.lookuppackages.Name = "lookuppackages"
        Me.lookuppackages.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookuppackages.Properties.Appearance.Options.UseFont = True
        Me.lookuppackages.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookuppackages.Properties.NullText = ""
        Me.lookuppackages.Size = New System.Drawing.Size(350, 26)
        Me.lookuppackages.TabIndex = 13
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.lookuppackages, ConditionValidationRule11)
        '
        'textpackages
        '
        Me.textpackages.Location = New System.Drawing.Point(263, 416)
        Me.textpackages.Name = "textpackages"
        Me.textpackages.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textpackages.Properties.Appearance.Options.UseFont = True
        Me.textpackages.Properties.ReadOnly = True
        Me.textpackages.Size = New System.Drawing.Size(89, 26)
        Me.textpackages.TabIndex = 12
        '
        'textplatenumber
        '
        Me.textplatenumber.Location = New System.Drawing.Point(263, 352)
        Me.textplatenumber.Name = "textplatenumber"
        Me.textplatenumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textplatenumber.Properties.Appearance.Options.UseFont = True
        Me.textplatenumber.Size = New System.Drawing.Size(225, 26)
        Me.textplatenumber.TabIndex = 10
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textplatenumber, ConditionValidationRule3)
        '
        'textcarrieraddress
        '
        Me.textcarrieraddress.Location = New System.Drawing.Point(263, 253)
        Me.textcarrieraddress.Name = "textcarrieraddress"
        Me.textcarrieraddress.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcarrieraddress.Properties.Appearance.Options.UseFont = True
        Me.textcarrieraddress.Size = New System.Drawing.Size(446, 26)
        Me.textcarrieraddress.TabIndex = 7
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textcarrieraddress, ConditionValidationRule4)
        '
        'textmotorcarrier
        '
        Me.textmotorcarrier.Location = New System.Drawing.Point(262, 187)
        Me.textmotorcarrier.Name = "textmotorcarrier"
        Me.textmotorcarrier.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textmotorcarrier.Properties.Appearance.Options.UseFont = True
        Me.textmotorcarrier.Size = New System.Drawing.Size(446, 26)
        Me.textmotorcarrier.TabIndex = 5
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textmotorcarrier, ConditionValidationRule1)
        '
        'datedeparture
        '
        Me.datedeparture.EditValue = Nothing
        Me.datedeparture.Location = New System.Drawing.Point(262, 152)
        Me.datedeparture.Name = "datedeparture"
        Me.datedeparture.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datedeparture.Properties.Appearance.Options.UseFont = True
        Me.datedeparture.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datedeparture.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.datedeparture.Size = New System.Drawing.Size(225, 26)
        Me.datedeparture.TabIndex = 4
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.datedeparture, ConditionValidationRule12)
        '
        'textreference
        '
        Me.textreference.Location = New System.Drawing.Point(262, 54)
        Me.textreference.Name = "textreference"
        Me.textreference.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textreference.Properties.Appearance.Options.UseFont = True
        Me.textreference.Properties.ReadOnly = True
        Me.textreference.Size = New System.Drawing.Size(225, 26)
        Me.textreference.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(20, 448)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(131, 19)
        Me.LabelControl4.TabIndex = 70
        Me.LabelControl4.Text = "Conveyance Agent"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(20, 483)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(129, 19)
        Me.LabelControl3.TabIndex = 69
        Me.LabelControl3.Text = "Goods Description"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(20, 416)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(237, 19)
        Me.LabelControl1.TabIndex = 67
        Me.LabelControl1.Text = "Total Number / Type of Packages"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(20, 352)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(145, 19)
        Me.LabelControl18.TabIndex = 66
        Me.LabelControl18.Text = "Transport Plate Nbr:"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(20, 317)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(108, 19)
        Me.LabelControl17.TabIndex = 65
        Me.LabelControl17.Text = "Name of Driver"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(20, 253)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(110, 19)
        Me.LabelControl16.TabIndex = 64
        Me.LabelControl16.Text = "Carrier Address"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(19, 187)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(159, 19)
        Me.LabelControl15.TabIndex = 63
        Me.LabelControl15.Text = "Name of Motor Carrier"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(19, 152)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(126, 19)
        Me.LabelControl14.TabIndex = 62
        Me.LabelControl14.Text = "Date of Departure"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(19, 54)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(131, 19)
        Me.LabelControl13.TabIndex = 61
        Me.LabelControl13.Text = "Reference Number"
        '
        'checkdriver
        '
        Me.checkdriver.EditValue = True
        Me.checkdriver.Location = New System.Drawing.Point(740, 449)
        Me.checkdriver.Name = "checkdriver"
        Me.checkdriver.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkdriver.Properties.Appearance.Options.UseFont = True
        Me.checkdriver.Properties.Caption = "Use Declarants Signature  for Driver"
        Me.checkdriver.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkdriver.Size = New System.Drawing.Size(300, 26)
        Me.checkdriver.TabIndex = 18
        '
        'checkagent
        '
        Me.checkagent.EditValue = True
        Me.checkagent.Location = New System.Drawing.Point(740, 481)
        Me.checkagent.Name = "checkagent"
        Me.checkagent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkagent.Properties.Appearance.Options.UseFont = True
        Me.checkagent.Properties.Caption = "Use Declarants Signature  for Agent"
        Me.checkagent.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkagent.Size = New System.Drawing.Size(300, 26)
        Me.checkagent.TabIndex = 19
        '
        'checkcarrier
        '
        Me.checkcarrier.EditValue = True
        Me.checkcarrier.Location = New System.Drawing.Point(740, 513)
        Me.checkcarrier.Name = "checkcarrier"
        Me.checkcarrier.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkcarrier.Properties.Appearance.Options.UseFont = True
        Me.checkcarrier.Properties.Caption = "Use Declarants Signature  for Carrier"
        Me.checkcarrier.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkcarrier.Size = New System.Drawing.Size(300, 26)
        Me.checkcarrier.TabIndex = 20
        '
        'textcarrieragent
        '
        Me.textcarrieragent.Location = New System.Drawing.Point(262, 221)
        Me.textcarrieragent.Name = "textcarrieragent"
        Me.textcarrieragent.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcarrieragent.Properties.Appearance.Options.UseFont = True
        Me.textcarrieragent.Size = New System.Drawing.Size(446, 26)
        Me.textcarrieragent.TabIndex = 6
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textcarrieragent, ConditionValidationRule13)
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(19, 224)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(160, 19)
        Me.LabelControl2.TabIndex = 100
        Me.LabelControl2.Text = "Name of Carrier Agent"
        '
        'FormConsignmentNote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1241, 716)
        Me.Controls.Add(Me.datapanel)
        Me.Controls.Add(Me.tickerpanel)
        Me.Controls.Add(Me.btnprintnote)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.btnsave)
        Me.Name = "FormConsignmentNote"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consignment Note"
        CType(Me.tickerpanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tickerpanel.ResumeLayout(False)
        Me.tickerpanel.PerformLayout()
        CType(Me.textinitials.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textconsignee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datapanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.datapanel.ResumeLayout(False)
        Me.datapanel.PerformLayout()
        CType(Me.lookupinstructions.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupdestinations.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupnationality.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupcountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textrotation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcustomsStation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textvoyagenumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textdrivername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textconveyanceagent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memogoodsdescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookuppackages.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textpackages.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textplatenumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcarrieraddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textmotorcarrier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datedeparture.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datedeparture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textreference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkdriver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkagent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkcarrier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcarrieragent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnprintnote As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tickerpanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btninitials As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents textinitials As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textconsignee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents datapanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents textcustomsStation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textvoyagenumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents labelvoyagenumber As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textdrivername As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textconveyanceagent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents memogoodsdescription As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents lookuppackages As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents textpackages As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textplatenumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcarrieraddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textmotorcarrier As DevExpress.XtraEditors.TextEdit
    Friend WithEvents datedeparture As DevExpress.XtraEditors.DateEdit
    Friend WithEvents textreference As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textrotation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents lookupcountry As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupnationality As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupdestinations As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupinstructions As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents checkcarrier As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents checkagent As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents checkdriver As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textcarrieragent As DevExpress.XtraEditors.TextEdit
End Class
