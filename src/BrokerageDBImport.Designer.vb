Imports DevExpress.XtraEditors.DXErrorProvider
Partial Class BrokerageDBImport
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.btninventory = New DevExpress.XtraEditors.SimpleButton
        Me.btmimporters = New DevExpress.XtraEditors.SimpleButton
        Me.btnusers = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.btnclose = New DevExpress.XtraEditors.SimpleButton
        Me.TextMode = New DevExpress.XtraEditors.TextEdit
        Me.TextConnectionString = New DevExpress.XtraEditors.TextEdit
        Me.btndisconnect = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.textstatus = New DevExpress.XtraEditors.TextEdit
        Me.btnconnect = New DevExpress.XtraEditors.SimpleButton
        Me.textpassword = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.textusername = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.textdatabase = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.textserveraddress = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btnbondeditems = New DevExpress.XtraEditors.SimpleButton
        Me.btnactives = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnImportTable = New DevExpress.XtraEditors.SimpleButton
        Me.groupControlRead = New DevExpress.XtraEditors.GroupControl
        Me.btnentrydates = New DevExpress.XtraEditors.SimpleButton
        Me.btnBodies = New DevExpress.XtraEditors.SimpleButton
        Me.btnLines = New DevExpress.XtraEditors.SimpleButton
        Me.btnsuppliers = New DevExpress.XtraEditors.SimpleButton
        Me.btnclear = New DevExpress.XtraEditors.SimpleButton
        Me.labelrecords = New DevExpress.XtraEditors.LabelControl
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextConnectionString.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textstatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textusername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdatabase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textserveraddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupControlRead, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupControlRead.SuspendLayout()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btninventory
        '
        Me.btninventory.Location = New System.Drawing.Point(8, 142)
        Me.btninventory.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btninventory.Name = "btninventory"
        Me.btninventory.Size = New System.Drawing.Size(149, 30)
        Me.btninventory.TabIndex = 0
        Me.btninventory.Text = "Inventory"
        '
        'btmimporters
        '
        Me.btmimporters.Location = New System.Drawing.Point(8, 28)
        Me.btmimporters.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btmimporters.Name = "btmimporters"
        Me.btmimporters.Size = New System.Drawing.Size(149, 30)
        Me.btmimporters.TabIndex = 1
        Me.btmimporters.Text = "Importers"
        '
        'btnusers
        '
        Me.btnusers.Location = New System.Drawing.Point(8, 104)
        Me.btnusers.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnusers.Name = "btnusers"
        Me.btnusers.Size = New System.Drawing.Size(149, 30)
        Me.btnusers.TabIndex = 2
        Me.btnusers.Text = "Users"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.btnclose)
        Me.PanelControl1.Controls.Add(Me.TextMode)
        Me.PanelControl1.Controls.Add(Me.TextConnectionString)
        Me.PanelControl1.Controls.Add(Me.btndisconnect)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.textstatus)
        Me.PanelControl1.Controls.Add(Me.btnconnect)
        Me.PanelControl1.Controls.Add(Me.textpassword)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.textusername)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.textdatabase)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.textserveraddress)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1280, 106)
        Me.PanelControl1.TabIndex = 3
        '
        'btnclose
        '
        Me.btnclose.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnclose.Location = New System.Drawing.Point(1155, 23)
        Me.btnclose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(96, 32)
        Me.btnclose.TabIndex = 14
        Me.btnclose.Text = "Exit / Close"
        Me.btnclose.ToolTip = "Exit this Form"
        '
        'TextMode
        '
        Me.TextMode.EditValue = "Admin"
        Me.TextMode.Enabled = False
        Me.TextMode.Location = New System.Drawing.Point(20, 63)
        Me.TextMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextMode.Name = "TextMode"
        Me.TextMode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextMode.Properties.Appearance.Options.UseFont = True
        Me.TextMode.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextMode.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextMode.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextMode.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextMode.Size = New System.Drawing.Size(230, 26)
        Me.TextMode.TabIndex = 13
        Me.TextMode.ToolTip = "Enter the name of the user who has permission to access the database"
        '
        'TextConnectionString
        '
        Me.TextConnectionString.Enabled = False
        Me.TextConnectionString.Location = New System.Drawing.Point(257, 63)
        Me.TextConnectionString.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextConnectionString.Name = "TextConnectionString"
        Me.TextConnectionString.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextConnectionString.Properties.Appearance.Options.UseFont = True
        Me.TextConnectionString.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextConnectionString.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.TextConnectionString.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextConnectionString.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextConnectionString.Size = New System.Drawing.Size(994, 26)
        Me.TextConnectionString.TabIndex = 12
        Me.TextConnectionString.ToolTip = "Enter the password"
        '
        'btndisconnect
        '
        Me.btndisconnect.Enabled = False
        Me.btndisconnect.Location = New System.Drawing.Point(1029, 23)
        Me.btndisconnect.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btndisconnect.Name = "btndisconnect"
        Me.btndisconnect.Size = New System.Drawing.Size(96, 32)
        Me.btndisconnect.TabIndex = 11
        Me.btndisconnect.Text = "Disconnect"
        Me.btndisconnect.ToolTip = "Disconnect from the target database"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(877, 6)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(43, 19)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "Status"
        '
        'textstatus
        '
        Me.textstatus.Location = New System.Drawing.Point(877, 26)
        Me.textstatus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textstatus.Name = "textstatus"
        Me.textstatus.Properties.Appearance.BackColor = System.Drawing.Color.Red
        Me.textstatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textstatus.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.textstatus.Properties.Appearance.Options.UseBackColor = True
        Me.textstatus.Properties.Appearance.Options.UseFont = True
        Me.textstatus.Properties.Appearance.Options.UseForeColor = True
        Me.textstatus.Size = New System.Drawing.Size(42, 26)
        Me.textstatus.TabIndex = 9
        '
        'btnconnect
        '
        Me.btnconnect.Location = New System.Drawing.Point(926, 23)
        Me.btnconnect.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnconnect.Name = "btnconnect"
        Me.btnconnect.Size = New System.Drawing.Size(96, 32)
        Me.btnconnect.TabIndex = 8
        Me.btnconnect.Text = "Connect"
        Me.btnconnect.ToolTip = "Connect to the target database"
        '
        'textpassword
        '
        Me.textpassword.Location = New System.Drawing.Point(639, 28)
        Me.textpassword.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textpassword.Name = "textpassword"
        Me.textpassword.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textpassword.Properties.Appearance.Options.UseFont = True
        Me.textpassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.textpassword.Size = New System.Drawing.Size(169, 26)
        Me.textpassword.TabIndex = 7
        Me.textpassword.ToolTip = "Enter the password"
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textpassword, ConditionValidationRule1)
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(639, 6)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(67, 19)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Password"
        '
        'textusername
        '
        Me.textusername.EditValue = "Admin"
        Me.textusername.Location = New System.Drawing.Point(460, 28)
        Me.textusername.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textusername.Name = "textusername"
        Me.textusername.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textusername.Properties.Appearance.Options.UseFont = True
        Me.textusername.Size = New System.Drawing.Size(173, 26)
        Me.textusername.TabIndex = 5
        Me.textusername.ToolTip = "Enter the name of the user who has permission to access the database"
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textusername, ConditionValidationRule2)
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(460, 6)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(71, 19)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Username"
        '
        'textdatabase
        '
        Me.textdatabase.EditValue = "brokerage"
        Me.textdatabase.Location = New System.Drawing.Point(257, 28)
        Me.textdatabase.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdatabase.Name = "textdatabase"
        Me.textdatabase.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdatabase.Properties.Appearance.Options.UseFont = True
        Me.textdatabase.Size = New System.Drawing.Size(196, 26)
        Me.textdatabase.TabIndex = 3
        Me.textdatabase.ToolTip = "Enter the name or the IP Address of server where the database resides"
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textdatabase, ConditionValidationRule3)
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(257, 6)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(129, 19)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Name of Database"
        '
        'textserveraddress
        '
        Me.textserveraddress.EditValue = "203.0.113.8"
        Me.textserveraddress.Location = New System.Drawing.Point(20, 28)
        Me.textserveraddress.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textserveraddress.Name = "textserveraddress"
        Me.textserveraddress.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textserveraddress.Properties.Appearance.Options.UseFont = True
        Me.textserveraddress.Size = New System.Drawing.Size(230, 26)
        Me.textserveraddress.TabIndex = 1
        Me.textserveraddress.ToolTip = "Enter the name or the IP Address of server where the database resides"
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textserveraddress, ConditionValidationRule4)
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(20, 6)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(85, 19)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Data Source"
        '
        'btnbondeditems
        '
        Me.btnbondeditems.Location = New System.Drawing.Point(8, 180)
        Me.btnbondeditems.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnbondeditems.Name = "btnbondeditems"
        Me.btnbondeditems.Size = New System.Drawing.Size(149, 30)
        Me.btnbondeditems.TabIndex = 4
        Me.btnbondeditems.Text = "In Bond Entry Records"
        '
        'btnactives
        '
        Me.btnactives.Location = New System.Drawing.Point(8, 218)
        Me.btnactives.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnactives.Name = "btnactives"
        Me.btnactives.Size = New System.Drawing.Size(149, 30)
        Me.btnactives.TabIndex = 5
        Me.btnactives.Text = "Active Entry Headers"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(222, 113)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1029, 514)
        Me.GridControl1.TabIndex = 6
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'btnImportTable
        '
        Me.btnImportTable.Enabled = False
        Me.btnImportTable.Location = New System.Drawing.Point(111, 588)
        Me.btnImportTable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnImportTable.Name = "btnImportTable"
        Me.btnImportTable.Size = New System.Drawing.Size(72, 39)
        Me.btnImportTable.TabIndex = 7
        Me.btnImportTable.Text = "Import"
        '
        'groupControlRead
        '
        Me.groupControlRead.Controls.Add(Me.btnentrydates)
        Me.groupControlRead.Controls.Add(Me.btnBodies)
        Me.groupControlRead.Controls.Add(Me.btnLines)
        Me.groupControlRead.Controls.Add(Me.btnsuppliers)
        Me.groupControlRead.Controls.Add(Me.btmimporters)
        Me.groupControlRead.Controls.Add(Me.btnusers)
        Me.groupControlRead.Controls.Add(Me.btninventory)
        Me.groupControlRead.Controls.Add(Me.btnactives)
        Me.groupControlRead.Controls.Add(Me.btnbondeditems)
        Me.groupControlRead.Enabled = False
        Me.groupControlRead.Location = New System.Drawing.Point(14, 113)
        Me.groupControlRead.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.groupControlRead.Name = "groupControlRead"
        Me.groupControlRead.Size = New System.Drawing.Size(169, 391)
        Me.groupControlRead.TabIndex = 8
        Me.groupControlRead.Text = "Read Tables"
        '
        'btnentrydates
        '
        Me.btnentrydates.Location = New System.Drawing.Point(8, 332)
        Me.btnentrydates.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnentrydates.Name = "btnentrydates"
        Me.btnentrydates.Size = New System.Drawing.Size(149, 30)
        Me.btnentrydates.TabIndex = 9
        Me.btnentrydates.Text = "Entry Dates"
        '
        'btnBodies
        '
        Me.btnBodies.Location = New System.Drawing.Point(8, 294)
        Me.btnBodies.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnBodies.Name = "btnBodies"
        Me.btnBodies.Size = New System.Drawing.Size(149, 30)
        Me.btnBodies.TabIndex = 8
        Me.btnBodies.Text = "Part Entries"
        '
        'btnLines
        '
        Me.btnLines.Location = New System.Drawing.Point(8, 256)
        Me.btnLines.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnLines.Name = "btnLines"
        Me.btnLines.Size = New System.Drawing.Size(149, 30)
        Me.btnLines.TabIndex = 7
        Me.btnLines.Text = "Invoice Lines"
        '
        'btnsuppliers
        '
        Me.btnsuppliers.Location = New System.Drawing.Point(8, 66)
        Me.btnsuppliers.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsuppliers.Name = "btnsuppliers"
        Me.btnsuppliers.Size = New System.Drawing.Size(149, 30)
        Me.btnsuppliers.TabIndex = 6
        Me.btnsuppliers.Text = "Suppliers"
        '
        'btnclear
        '
        Me.btnclear.Enabled = False
        Me.btnclear.Location = New System.Drawing.Point(14, 588)
        Me.btnclear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(79, 39)
        Me.btnclear.TabIndex = 9
        Me.btnclear.Text = "Clear"
        '
        'labelrecords
        '
        Me.labelrecords.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelrecords.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.labelrecords.Appearance.Options.UseFont = True
        Me.labelrecords.Appearance.Options.UseForeColor = True
        Me.labelrecords.Location = New System.Drawing.Point(20, 512)
        Me.labelrecords.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.labelrecords.Name = "labelrecords"
        Me.labelrecords.Size = New System.Drawing.Size(12, 23)
        Me.labelrecords.TabIndex = 11
        Me.labelrecords.Text = "0"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseTextOptions = True
        Me.SimpleButton1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton1.Location = New System.Drawing.Point(14, 542)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(72, 39)
        Me.SimpleButton1.TabIndex = 12
        Me.SimpleButton1.Text = "Link Bonding Number"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseTextOptions = True
        Me.SimpleButton2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton2.Location = New System.Drawing.Point(111, 542)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(72, 39)
        Me.SimpleButton2.TabIndex = 13
        Me.SimpleButton2.Text = "Import Fgt,Insur"
        '
        'BrokerageDBImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1265, 633)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.labelrecords)
        Me.Controls.Add(Me.btnclear)
        Me.Controls.Add(Me.groupControlRead)
        Me.Controls.Add(Me.btnImportTable)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "BrokerageDBImport"
        Me.Text = "BrokerageDBImport"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TextMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextConnectionString.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textstatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textpassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textusername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textdatabase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textserveraddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupControlRead, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupControlRead.ResumeLayout(False)
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
