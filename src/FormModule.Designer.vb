<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormModule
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormModule))
        Me.mainpanel = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.modulesview = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.datapanel = New DevExpress.XtraEditors.PanelControl()
        Me.cbopage = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.StyleController1 = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cbomoduletype = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.textdescription = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.textmoduleid = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnnew = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintListing = New DevExpress.XtraEditors.SimpleButton()
        Me.btnbuildmenulist = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.mainpanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mainpanel.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.modulesview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datapanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.datapanel.SuspendLayout()
        CType(Me.cbopage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbomoduletype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textmoduleid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mainpanel
        '
        Me.mainpanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.mainpanel.Controls.Add(Me.GridControl4)
        Me.mainpanel.Location = New System.Drawing.Point(3, 6)
        Me.mainpanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.mainpanel.Name = "mainpanel"
        Me.mainpanel.Size = New System.Drawing.Size(1109, 471)
        Me.mainpanel.TabIndex = 3
        '
        'GridControl4
        '
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl4.Location = New System.Drawing.Point(2, 2)
        Me.GridControl4.MainView = Me.modulesview
        Me.GridControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(1105, 467)
        Me.GridControl4.TabIndex = 1
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.modulesview})
        '
        'modulesview
        '
        Me.modulesview.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modulesview.Appearance.HeaderPanel.Options.UseFont = True
        Me.modulesview.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modulesview.Appearance.Row.Options.UseFont = True
        Me.modulesview.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.modulesview.GridControl = Me.GridControl4
        Me.modulesview.GroupCount = 1
        Me.modulesview.Name = "modulesview"
        Me.modulesview.OptionsBehavior.Editable = False
        Me.modulesview.OptionsView.EnableAppearanceEvenRow = True
        Me.modulesview.OptionsView.ShowGroupPanel = False
        Me.modulesview.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn4, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Page"
        Me.GridColumn4.FieldName = "page"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Module Name"
        Me.GridColumn1.FieldName = "module_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 135
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Description of Module"
        Me.GridColumn2.FieldName = "module_description"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 395
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Module Type"
        Me.GridColumn3.FieldName = "module_type"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 132
        '
        'datapanel
        '
        Me.datapanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.datapanel.Controls.Add(Me.cbopage)
        Me.datapanel.Controls.Add(Me.LabelControl4)
        Me.datapanel.Controls.Add(Me.cbomoduletype)
        Me.datapanel.Controls.Add(Me.LabelControl3)
        Me.datapanel.Controls.Add(Me.textdescription)
        Me.datapanel.Controls.Add(Me.LabelControl2)
        Me.datapanel.Controls.Add(Me.textmoduleid)
        Me.datapanel.Controls.Add(Me.LabelControl1)
        Me.datapanel.Enabled = False
        Me.datapanel.Location = New System.Drawing.Point(3, 485)
        Me.datapanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.datapanel.Name = "datapanel"
        Me.datapanel.Size = New System.Drawing.Size(1109, 84)
        Me.datapanel.TabIndex = 4
        '
        'cbopage
        '
        Me.cbopage.EditValue = "Select Page"
        Me.cbopage.Location = New System.Drawing.Point(836, 42)
        Me.cbopage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbopage.Name = "cbopage"
        Me.cbopage.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbopage.Properties.Appearance.Options.UseFont = True
        Me.cbopage.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbopage.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.OrangeRed
        Me.cbopage.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbopage.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cbopage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbopage.Properties.Items.AddRange(New Object() {"Customs Entries", "Warehouse Manager", "Purchase Orders"})
        Me.cbopage.Properties.NullText = "COMMAND"
        Me.cbopage.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbopage.Size = New System.Drawing.Size(264, 26)
        Me.cbopage.StyleController = Me.StyleController1
        Me.cbopage.TabIndex = 13
        '
        'StyleController1
        '
        Me.StyleController1.AppearanceFocused.BackColor = System.Drawing.Color.OldLace
        Me.StyleController1.AppearanceFocused.Options.UseBackColor = True
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(840, 17)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(32, 18)
        Me.LabelControl4.TabIndex = 12
        Me.LabelControl4.Text = "Page"
        '
        'cbomoduletype
        '
        Me.cbomoduletype.Location = New System.Drawing.Point(588, 42)
        Me.cbomoduletype.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbomoduletype.Name = "cbomoduletype"
        Me.cbomoduletype.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbomoduletype.Properties.Appearance.Options.UseFont = True
        Me.cbomoduletype.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbomoduletype.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.cbomoduletype.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbomoduletype.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cbomoduletype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbomoduletype.Properties.Items.AddRange(New Object() {"PAGE", "GROUP", "BUTTON", "COMMAND"})
        Me.cbomoduletype.Properties.NullText = "COMMAND"
        Me.cbomoduletype.Size = New System.Drawing.Size(241, 26)
        Me.cbomoduletype.StyleController = Me.StyleController1
        Me.cbomoduletype.TabIndex = 11
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(588, 17)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(85, 18)
        Me.LabelControl3.TabIndex = 10
        Me.LabelControl3.Text = "Module Type"
        '
        'textdescription
        '
        Me.textdescription.Location = New System.Drawing.Point(268, 42)
        Me.textdescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdescription.Name = "textdescription"
        Me.textdescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdescription.Properties.Appearance.Options.UseFont = True
        Me.textdescription.Properties.MaxLength = 45
        Me.textdescription.Size = New System.Drawing.Size(313, 26)
        Me.textdescription.StyleController = Me.StyleController1
        Me.textdescription.TabIndex = 9
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(268, 17)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 18)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Description"
        '
        'textmoduleid
        '
        Me.textmoduleid.Location = New System.Drawing.Point(10, 42)
        Me.textmoduleid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textmoduleid.Name = "textmoduleid"
        Me.textmoduleid.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textmoduleid.Properties.Appearance.Options.UseFont = True
        Me.textmoduleid.Properties.MaxLength = 45
        Me.textmoduleid.Size = New System.Drawing.Size(251, 26)
        Me.textmoduleid.StyleController = Me.StyleController1
        Me.textmoduleid.TabIndex = 7
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(10, 17)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(67, 18)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Module ID"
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
        '
        'btnnew
        '
        Me.btnnew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnnew.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnnew.Appearance.Options.UseFont = True
        Me.btnnew.Appearance.Options.UseForeColor = True
        Me.btnnew.ImageIndex = 14
        Me.btnnew.ImageList = Me.ImageList1
        Me.btnnew.Location = New System.Drawing.Point(14, 588)
        Me.btnnew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(146, 43)
        Me.btnnew.TabIndex = 19
        Me.btnnew.Text = "New Module"
        Me.btnnew.ToolTip = "Create a new Module  (F2)"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Enabled = False
        Me.btnSave.ImageIndex = 1
        Me.btnSave.ImageList = Me.ImageList1
        Me.btnSave.Location = New System.Drawing.Point(170, 588)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(146, 43)
        Me.btnSave.TabIndex = 18
        Me.btnSave.Text = "Save Module"
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnexit.ImageIndex = 11
        Me.btnexit.ImageList = Me.ImageList1
        Me.btnexit.Location = New System.Drawing.Point(965, 588)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(146, 43)
        Me.btnexit.TabIndex = 20
        Me.btnexit.Text = "Exit"
        '
        'btnPrintListing
        '
        Me.btnPrintListing.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintListing.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintListing.Appearance.Options.UseFont = True
        Me.btnPrintListing.ImageIndex = 16
        Me.btnPrintListing.ImageList = Me.ImageList1
        Me.btnPrintListing.Location = New System.Drawing.Point(334, 588)
        Me.btnPrintListing.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnPrintListing.Name = "btnPrintListing"
        Me.btnPrintListing.Size = New System.Drawing.Size(146, 43)
        Me.btnPrintListing.TabIndex = 21
        Me.btnPrintListing.Text = "Print Listing"
        '
        'btnbuildmenulist
        '
        Me.btnbuildmenulist.ImageIndex = 16
        Me.btnbuildmenulist.ImageList = Me.ImageList1
        Me.btnbuildmenulist.Location = New System.Drawing.Point(486, 588)
        Me.btnbuildmenulist.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnbuildmenulist.Name = "btnbuildmenulist"
        Me.btnbuildmenulist.Size = New System.Drawing.Size(146, 43)
        Me.btnbuildmenulist.TabIndex = 22
        Me.btnbuildmenulist.Text = "Build"
        Me.btnbuildmenulist.Visible = False
        '
        'FormModule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1118, 646)
        Me.Controls.Add(Me.btnbuildmenulist)
        Me.Controls.Add(Me.btnPrintListing)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.btnnew)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.datapanel)
        Me.Controls.Add(Me.mainpanel)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormModule"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Systems Module (Security)"
        CType(Me.mainpanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mainpanel.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.modulesview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datapanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.datapanel.ResumeLayout(False)
        Me.datapanel.PerformLayout()
        CType(Me.cbopage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbomoduletype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textdescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textmoduleid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mainpanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents datapanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents textmoduleid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents modulesview As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textdescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnnew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintListing As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbomoduletype As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cbopage As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnbuildmenulist As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StyleController1 As DevExpress.XtraEditors.StyleController
End Class
