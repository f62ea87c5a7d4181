<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formPorting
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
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
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.texttable = New DevExpress.XtraEditors.TextEdit
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton
        Me.btnsavequery = New DevExpress.XtraEditors.SimpleButton
        Me.Memoquery = New DevExpress.XtraEditors.MemoEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.textqueryname = New DevExpress.XtraEditors.TextEdit
        Me.btnloadsourcefields = New DevExpress.XtraEditors.SimpleButton
        Me.btnunselectallsource = New DevExpress.XtraEditors.SimpleButton
        Me.btnselectallsource = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.btnloaddestination = New DevExpress.XtraEditors.SimpleButton
        Me.btnunselectalldestination = New DevExpress.XtraEditors.SimpleButton
        Me.btnselectalldestination = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.memofields = New DevExpress.XtraEditors.MemoEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.textstatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textusername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdatabase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textserveraddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Memoquery.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.textqueryname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memofields.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.PanelControl1.Location = New System.Drawing.Point(15, 16)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1283, 62)
        Me.PanelControl1.TabIndex = 0
        '
        'btndisconnect
        '
        Me.btndisconnect.Enabled = False
        Me.btndisconnect.Location = New System.Drawing.Point(1170, 23)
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
        Me.LabelControl5.Location = New System.Drawing.Point(1006, 6)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(43, 19)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "Status"
        '
        'textstatus
        '
        Me.textstatus.Location = New System.Drawing.Point(1006, 28)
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
        Me.btnconnect.Location = New System.Drawing.Point(1067, 23)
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
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(654, 580)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(108, 19)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "Selected Table:"
        '
        'texttable
        '
        Me.texttable.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.texttable.EditValue = ""
        Me.texttable.Location = New System.Drawing.Point(654, 607)
        Me.texttable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttable.Name = "texttable"
        Me.texttable.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttable.Properties.Appearance.Options.UseFont = True
        Me.texttable.Properties.ReadOnly = True
        Me.texttable.Size = New System.Drawing.Size(213, 26)
        Me.texttable.TabIndex = 4
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnexit.Location = New System.Drawing.Point(1185, 602)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(113, 32)
        Me.btnexit.TabIndex = 9
        Me.btnexit.Text = "Exit"
        Me.btnexit.ToolTip = "Close the Data Porting Form"
        '
        'btnsavequery
        '
        Me.btnsavequery.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnsavequery.Enabled = False
        Me.btnsavequery.Location = New System.Drawing.Point(1048, 602)
        Me.btnsavequery.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsavequery.Name = "btnsavequery"
        Me.btnsavequery.Size = New System.Drawing.Size(131, 32)
        Me.btnsavequery.TabIndex = 10
        Me.btnsavequery.Text = "Save Query"
        Me.btnsavequery.ToolTip = "Query to transfer data to target database / table"
        '
        'Memoquery
        '
        Me.Memoquery.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Memoquery.Location = New System.Drawing.Point(654, 113)
        Me.Memoquery.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Memoquery.Name = "Memoquery"
        Me.Memoquery.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Memoquery.Properties.Appearance.Options.UseFont = True
        Me.Memoquery.Size = New System.Drawing.Size(644, 260)
        Me.Memoquery.TabIndex = 11
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(654, 86)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(167, 19)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "Query to port over data"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(15, 86)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(609, 548)
        Me.XtraTabControl1.TabIndex = 16
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.textqueryname)
        Me.XtraTabPage1.Controls.Add(Me.btnloadsourcefields)
        Me.XtraTabPage1.Controls.Add(Me.btnunselectallsource)
        Me.XtraTabPage1.Controls.Add(Me.btnselectallsource)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(600, 515)
        Me.XtraTabPage1.Text = "Details of the Source Database / Tables"
        '
        'textqueryname
        '
        Me.textqueryname.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.textqueryname.EditValue = ""
        Me.textqueryname.Location = New System.Drawing.Point(12, 487)
        Me.textqueryname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textqueryname.Name = "textqueryname"
        Me.textqueryname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textqueryname.Properties.Appearance.Options.UseFont = True
        Me.textqueryname.Properties.ReadOnly = True
        Me.textqueryname.Size = New System.Drawing.Size(213, 26)
        Me.textqueryname.TabIndex = 21
        '
        'btnloadsourcefields
        '
        Me.btnloadsourcefields.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnloadsourcefields.Enabled = False
        Me.btnloadsourcefields.Location = New System.Drawing.Point(492, 482)
        Me.btnloadsourcefields.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnloadsourcefields.Name = "btnloadsourcefields"
        Me.btnloadsourcefields.Size = New System.Drawing.Size(91, 32)
        Me.btnloadsourcefields.TabIndex = 20
        Me.btnloadsourcefields.Text = "Load fields"
        '
        'btnunselectallsource
        '
        Me.btnunselectallsource.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnunselectallsource.Enabled = False
        Me.btnunselectallsource.Location = New System.Drawing.Point(366, 482)
        Me.btnunselectallsource.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnunselectallsource.Name = "btnunselectallsource"
        Me.btnunselectallsource.Size = New System.Drawing.Size(91, 32)
        Me.btnunselectallsource.TabIndex = 19
        Me.btnunselectallsource.Text = "Unselect All"
        '
        'btnselectallsource
        '
        Me.btnselectallsource.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnselectallsource.Enabled = False
        Me.btnselectallsource.Location = New System.Drawing.Point(268, 482)
        Me.btnselectallsource.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnselectallsource.Name = "btnselectallsource"
        Me.btnselectallsource.Size = New System.Drawing.Size(91, 32)
        Me.btnselectallsource.TabIndex = 18
        Me.btnselectallsource.Text = "Select All"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.GridControl2)
        Me.GroupControl2.Location = New System.Drawing.Point(268, 6)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(317, 469)
        Me.GroupControl2.TabIndex = 17
        Me.GroupControl2.Text = "List of fields in selected table"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Location = New System.Drawing.Point(2, 22)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(313, 445)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Field Name"
        Me.GridColumn1.FieldName = "field_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 187
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Include"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn2.FieldName = "selected"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 60
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 6)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(250, 469)
        Me.GroupControl1.TabIndex = 16
        Me.GroupControl1.Text = "List of tables in database"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(2, 22)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(246, 445)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.btnloaddestination)
        Me.XtraTabPage2.Controls.Add(Me.btnunselectalldestination)
        Me.XtraTabPage2.Controls.Add(Me.btnselectalldestination)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(600, 514)
        Me.XtraTabPage2.Text = "Details of the Destination Database / Tables"
        '
        'btnloaddestination
        '
        Me.btnloaddestination.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnloaddestination.Enabled = False
        Me.btnloaddestination.Location = New System.Drawing.Point(492, 464)
        Me.btnloaddestination.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnloaddestination.Name = "btnloaddestination"
        Me.btnloaddestination.Size = New System.Drawing.Size(91, 32)
        Me.btnloaddestination.TabIndex = 23
        Me.btnloaddestination.Text = "Load fields"
        '
        'btnunselectalldestination
        '
        Me.btnunselectalldestination.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnunselectalldestination.Enabled = False
        Me.btnunselectalldestination.Location = New System.Drawing.Point(366, 464)
        Me.btnunselectalldestination.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnunselectalldestination.Name = "btnunselectalldestination"
        Me.btnunselectalldestination.Size = New System.Drawing.Size(91, 32)
        Me.btnunselectalldestination.TabIndex = 22
        Me.btnunselectalldestination.Text = "Unselect All"
        '
        'btnselectalldestination
        '
        Me.btnselectalldestination.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnselectalldestination.Enabled = False
        Me.btnselectalldestination.Location = New System.Drawing.Point(268, 464)
        Me.btnselectalldestination.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnselectalldestination.Name = "btnselectalldestination"
        Me.btnselectalldestination.Size = New System.Drawing.Size(91, 32)
        Me.btnselectalldestination.TabIndex = 21
        Me.btnselectalldestination.Text = "Select All"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.GridControl3)
        Me.GroupControl3.Location = New System.Drawing.Point(268, 5)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(317, 452)
        Me.GroupControl3.TabIndex = 19
        Me.GroupControl3.Text = "List of fields in selected table"
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl3.Location = New System.Drawing.Point(2, 22)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.GridControl3.Size = New System.Drawing.Size(313, 428)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.Row.Options.UseFont = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Field Name"
        Me.GridColumn3.FieldName = "field_name"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 187
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Include"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn4.FieldName = "selected"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 60
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.GridControl4)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 5)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(250, 452)
        Me.GroupControl4.TabIndex = 18
        Me.GroupControl4.Text = "List of tables in database"
        '
        'GridControl4
        '
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl4.Location = New System.Drawing.Point(2, 22)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(246, 428)
        Me.GridControl4.TabIndex = 0
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.Row.Options.UseFont = True
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        '
        'memofields
        '
        Me.memofields.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memofields.EditValue = ""
        Me.memofields.Location = New System.Drawing.Point(654, 411)
        Me.memofields.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.memofields.Name = "memofields"
        Me.memofields.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.memofields.Properties.Appearance.Options.UseFont = True
        Me.memofields.Size = New System.Drawing.Size(644, 161)
        Me.memofields.TabIndex = 17
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(654, 384)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(179, 19)
        Me.LabelControl8.TabIndex = 18
        Me.LabelControl8.Text = "Fields from selected table"
        '
        'formPorting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1312, 649)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.memofields)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.Memoquery)
        Me.Controls.Add(Me.btnsavequery)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.texttable)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.PanelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "formPorting"
        Me.Text = "Data Transfer Utility"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.textstatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textpassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textusername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textdatabase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textserveraddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texttable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Memoquery.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.textqueryname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memofields.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents textserveraddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textdatabase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textusername As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textpassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnconnect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents textstatus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btndisconnect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents texttable As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsavequery As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Memoquery As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents memofields As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnselectallsource As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnloadsourcefields As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnunselectallsource As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnloaddestination As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnunselectalldestination As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnselectalldestination As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents textqueryname As DevExpress.XtraEditors.TextEdit
End Class
