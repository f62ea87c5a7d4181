<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formgroups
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formgroups))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.btnupdate = New DevExpress.XtraEditors.SimpleButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnattach = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintListing = New DevExpress.XtraEditors.SimpleButton()
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnnew = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.datapanel = New DevExpress.XtraEditors.PanelControl()
        Me.textdescription = New DevExpress.XtraEditors.TextEdit()
        Me.Textgroupid = New DevExpress.XtraEditors.TextEdit()
        Me.checkinactive = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.CheckActive = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.textdescriptivename = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.textmoduletype = New DevExpress.XtraEditors.TextEdit()
        Me.textselectedmodule = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.datapanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.datapanel.SuspendLayout()
        CType(Me.textdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Textgroupid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkinactive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.CheckActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdescriptivename.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textmoduletype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textselectedmodule.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(478, 405)
        Me.PanelControl1.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(474, 401)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.FloralWhite
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Group"
        Me.GridColumn1.FieldName = "group_code"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 87
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Group Description"
        Me.GridColumn2.FieldName = "description"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 214
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Inactive"
        Me.GridColumn3.FieldName = "inactive"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 59
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.GridControl2)
        Me.PanelControl2.Location = New System.Drawing.Point(503, 38)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(545, 155)
        Me.PanelControl2.TabIndex = 1
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 2)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(541, 151)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.Empty.BackColor = System.Drawing.Color.FloralWhite
        Me.GridView2.Appearance.Empty.Options.UseBackColor = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn12, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.GroupCount = 1
        Me.GridView2.Name = "GridView2"
        Me.GridView2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn12, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Page"
        Me.GridColumn12.FieldName = "page"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 0
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Module Name"
        Me.GridColumn8.FieldName = "module_name"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 93
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Module Type"
        Me.GridColumn9.FieldName = "module_type"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn9.Width = 93
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Module Description"
        Me.GridColumn10.FieldName = "module_description"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn10.Width = 133
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Selected"
        Me.GridColumn11.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn11.FieldName = "selected"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 3
        Me.GridColumn11.Width = 46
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
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.GridControl3)
        Me.PanelControl3.Location = New System.Drawing.Point(503, 230)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(545, 187)
        Me.PanelControl3.TabIndex = 2
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(2, 2)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(541, 183)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.Empty.BackColor = System.Drawing.Color.FloralWhite
        Me.GridView3.Appearance.Empty.Options.UseBackColor = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.GroupCount = 1
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn13, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Page"
        Me.GridColumn13.FieldName = "page"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 0
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Module Name"
        Me.GridColumn4.FieldName = "module_name"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 64
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Module type"
        Me.GridColumn5.FieldName = "module_type"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 63
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Description of Module"
        Me.GridColumn6.FieldName = "module_description"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        Me.GridColumn6.Width = 160
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Status"
        Me.GridColumn7.FieldName = "rights_status"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        Me.GridColumn7.Width = 44
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.btnupdate)
        Me.PanelControl4.Controls.Add(Me.btnattach)
        Me.PanelControl4.Controls.Add(Me.btnPrintListing)
        Me.PanelControl4.Controls.Add(Me.btnexit)
        Me.PanelControl4.Controls.Add(Me.btnnew)
        Me.PanelControl4.Controls.Add(Me.btnSave)
        Me.PanelControl4.Location = New System.Drawing.Point(12, 528)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1036, 58)
        Me.PanelControl4.TabIndex = 3
        '
        'btnupdate
        '
        Me.btnupdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnupdate.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnupdate.Appearance.Options.UseFont = True
        Me.btnupdate.Appearance.Options.UseForeColor = True
        Me.btnupdate.Enabled = False
        Me.btnupdate.ImageIndex = 15
        Me.btnupdate.ImageList = Me.ImageList1
        Me.btnupdate.Location = New System.Drawing.Point(635, 12)
        Me.btnupdate.Name = "btnupdate"
        Me.btnupdate.Size = New System.Drawing.Size(144, 35)
        Me.btnupdate.TabIndex = 29
        Me.btnupdate.Text = "Update Rights"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "New document.ico")
        Me.ImageList1.Images.SetKeyName(1, "Save.ico")
        Me.ImageList1.Images.SetKeyName(2, "Briefcase.ico")
        Me.ImageList1.Images.SetKeyName(3, "Find.ico")
        Me.ImageList1.Images.SetKeyName(4, "Clock.ico")
        Me.ImageList1.Images.SetKeyName(5, "Clipboard.ico")
        Me.ImageList1.Images.SetKeyName(6, "Cancel.ico")
        Me.ImageList1.Images.SetKeyName(7, "Calculator.ico")
        Me.ImageList1.Images.SetKeyName(8, "Erase.ico")
        Me.ImageList1.Images.SetKeyName(9, "List.ico")
        Me.ImageList1.Images.SetKeyName(10, "Exit.ico")
        Me.ImageList1.Images.SetKeyName(11, "Turn off.ico")
        Me.ImageList1.Images.SetKeyName(12, "User group.ico")
        Me.ImageList1.Images.SetKeyName(13, "Forward.ico")
        Me.ImageList1.Images.SetKeyName(14, "Add.ico")
        Me.ImageList1.Images.SetKeyName(15, "Black pin.ico")
        Me.ImageList1.Images.SetKeyName(16, "Print.ico")
        Me.ImageList1.Images.SetKeyName(17, "Key.ico")
        '
        'btnattach
        '
        Me.btnattach.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnattach.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnattach.Appearance.Options.UseFont = True
        Me.btnattach.Appearance.Options.UseForeColor = True
        Me.btnattach.ImageIndex = 17
        Me.btnattach.ImageList = Me.ImageList1
        Me.btnattach.Location = New System.Drawing.Point(475, 12)
        Me.btnattach.Name = "btnattach"
        Me.btnattach.Size = New System.Drawing.Size(154, 35)
        Me.btnattach.TabIndex = 26
        Me.btnattach.Text = "Grant Rights"
        Me.btnattach.ToolTip = "Grant rights to the selected modules"
        '
        'btnPrintListing
        '
        Me.btnPrintListing.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintListing.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnPrintListing.Appearance.Options.UseFont = True
        Me.btnPrintListing.Appearance.Options.UseForeColor = True
        Me.btnPrintListing.ImageIndex = 16
        Me.btnPrintListing.ImageList = Me.ImageList1
        Me.btnPrintListing.Location = New System.Drawing.Point(308, 12)
        Me.btnPrintListing.Name = "btnPrintListing"
        Me.btnPrintListing.Size = New System.Drawing.Size(154, 35)
        Me.btnPrintListing.TabIndex = 25
        Me.btnPrintListing.Text = "Print Listing"
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnexit.ImageIndex = 11
        Me.btnexit.ImageList = Me.ImageList1
        Me.btnexit.Location = New System.Drawing.Point(885, 12)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(146, 35)
        Me.btnexit.TabIndex = 24
        Me.btnexit.Text = "Exit"
        '
        'btnnew
        '
        Me.btnnew.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnnew.Appearance.Options.UseFont = True
        Me.btnnew.Appearance.Options.UseForeColor = True
        Me.btnnew.ImageIndex = 14
        Me.btnnew.ImageList = Me.ImageList1
        Me.btnnew.Location = New System.Drawing.Point(7, 12)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(148, 35)
        Me.btnnew.TabIndex = 23
        Me.btnnew.Text = "New Group"
        Me.btnnew.ToolTip = "Create a new Group (F2)"
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.Enabled = False
        Me.btnSave.ImageIndex = 1
        Me.btnSave.ImageList = Me.ImageList1
        Me.btnSave.Location = New System.Drawing.Point(161, 12)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(141, 35)
        Me.btnSave.TabIndex = 22
        Me.btnSave.Text = "Save Group"
        '
        'datapanel
        '
        Me.datapanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.datapanel.Controls.Add(Me.textdescription)
        Me.datapanel.Controls.Add(Me.Textgroupid)
        Me.datapanel.Controls.Add(Me.checkinactive)
        Me.datapanel.Controls.Add(Me.LabelControl2)
        Me.datapanel.Controls.Add(Me.LabelControl1)
        Me.datapanel.Enabled = False
        Me.datapanel.Location = New System.Drawing.Point(12, 441)
        Me.datapanel.Name = "datapanel"
        Me.datapanel.Size = New System.Drawing.Size(478, 75)
        Me.datapanel.TabIndex = 4
        '
        'textdescription
        '
        Me.textdescription.Location = New System.Drawing.Point(87, 39)
        Me.textdescription.Name = "textdescription"
        Me.textdescription.Size = New System.Drawing.Size(374, 20)
        Me.textdescription.TabIndex = 10
        '
        'Textgroupid
        '
        Me.Textgroupid.Location = New System.Drawing.Point(87, 13)
        Me.Textgroupid.Name = "Textgroupid"
        Me.Textgroupid.Size = New System.Drawing.Size(150, 20)
        Me.Textgroupid.TabIndex = 9
        '
        'checkinactive
        '
        Me.checkinactive.Location = New System.Drawing.Point(294, 10)
        Me.checkinactive.Name = "checkinactive"
        Me.checkinactive.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkinactive.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.checkinactive.Properties.Appearance.Options.UseFont = True
        Me.checkinactive.Properties.Appearance.Options.UseForeColor = True
        Me.checkinactive.Properties.Caption = "Inactive Group"
        Me.checkinactive.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkinactive.Size = New System.Drawing.Size(167, 19)
        Me.checkinactive.TabIndex = 8
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(7, 42)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(60, 14)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "Description"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(7, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(68, 14)
        Me.LabelControl1.TabIndex = 6
        Me.LabelControl1.Text = "Group Name"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(505, 210)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(243, 14)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Modules / Rights assigned to selected Group"
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Controls.Add(Me.CheckActive)
        Me.PanelControl5.Controls.Add(Me.LabelControl7)
        Me.PanelControl5.Controls.Add(Me.textdescriptivename)
        Me.PanelControl5.Controls.Add(Me.LabelControl6)
        Me.PanelControl5.Controls.Add(Me.textmoduletype)
        Me.PanelControl5.Controls.Add(Me.textselectedmodule)
        Me.PanelControl5.Controls.Add(Me.LabelControl5)
        Me.PanelControl5.Location = New System.Drawing.Point(503, 441)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(545, 75)
        Me.PanelControl5.TabIndex = 6
        '
        'CheckActive
        '
        Me.CheckActive.Location = New System.Drawing.Point(466, 39)
        Me.CheckActive.Name = "CheckActive"
        Me.CheckActive.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckActive.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CheckActive.Properties.Appearance.Options.UseFont = True
        Me.CheckActive.Properties.Appearance.Options.UseForeColor = True
        Me.CheckActive.Properties.Caption = "Active"
        Me.CheckActive.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.CheckActive.Size = New System.Drawing.Size(74, 19)
        Me.CheckActive.TabIndex = 35
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(249, 10)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(94, 14)
        Me.LabelControl7.TabIndex = 34
        Me.LabelControl7.Text = "Descriptive Name"
        '
        'textdescriptivename
        '
        Me.textdescriptivename.Location = New System.Drawing.Point(249, 39)
        Me.textdescriptivename.Name = "textdescriptivename"
        Me.textdescriptivename.Properties.ReadOnly = True
        Me.textdescriptivename.Size = New System.Drawing.Size(207, 20)
        Me.textdescriptivename.TabIndex = 33
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(142, 10)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(71, 14)
        Me.LabelControl6.TabIndex = 32
        Me.LabelControl6.Text = "Module Type"
        '
        'textmoduletype
        '
        Me.textmoduletype.Location = New System.Drawing.Point(142, 39)
        Me.textmoduletype.Name = "textmoduletype"
        Me.textmoduletype.Properties.ReadOnly = True
        Me.textmoduletype.Size = New System.Drawing.Size(101, 20)
        Me.textmoduletype.TabIndex = 31
        '
        'textselectedmodule
        '
        Me.textselectedmodule.Location = New System.Drawing.Point(5, 39)
        Me.textselectedmodule.Name = "textselectedmodule"
        Me.textselectedmodule.Properties.ReadOnly = True
        Me.textselectedmodule.Size = New System.Drawing.Size(131, 20)
        Me.textselectedmodule.TabIndex = 30
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(5, 10)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(91, 14)
        Me.LabelControl5.TabIndex = 29
        Me.LabelControl5.Text = "Selected Module"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(503, 12)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(269, 14)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "Modules that have not been attached (Available)"
        '
        'formgroups
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1060, 598)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.datapanel)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "formgroups"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Group Definition"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.datapanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.datapanel.ResumeLayout(False)
        Me.datapanel.PerformLayout()
        CType(Me.textdescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Textgroupid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkinactive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.CheckActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textdescriptivename.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textmoduletype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textselectedmodule.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnPrintListing As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnnew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents datapanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents checkinactive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textdescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Textgroupid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnattach As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents textdescriptivename As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textmoduletype As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textselectedmodule As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckActive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnupdate As DevExpress.XtraEditors.SimpleButton
End Class
