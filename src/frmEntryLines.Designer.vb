Imports DevExpress.XtraEditors

Partial Public Class frmEntryLines
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Top: entry, filter and sort fields; tabs: the file grid (GridControl1) and the held
    ''' (downloaded) lines of temp_hofius_download (GridControl2); bottom: the buttons.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim button = Function(n As String, t As String, x As Integer) New SimpleButton With {.Name = n, .Text = t, .Location = New System.Drawing.Point(x, 8), .Size = New System.Drawing.Size(95, 26)}
        Dim caption = Function(n As String, t As String, x As Integer, y As Integer) New LabelControl With {.Name = n, .Text = t, .Location = New System.Drawing.Point(x, y)}
        Dim field = Function(c As BaseEdit, n As String, x As Integer, y As Integer, w As Integer)
                        c.Name = n : c.Location = New System.Drawing.Point(x, y) : c.Size = New System.Drawing.Size(w, 23)
                        Return c
                    End Function
        Me.components = New System.ComponentModel.Container
        Me.PanelControl3 = New PanelControl With {.Name = "PanelControl3", .Dock = System.Windows.Forms.DockStyle.Top, .Height = 72}
        Me.LabelControl1 = caption("LabelControl1", "Entry #", 10, 12) : Me.textentrynumber = field(New TextEdit, "textentrynumber", 80, 8, 100)
        Me.LabelControl2 = caption("LabelControl2", "Filter", 200, 12) : Me.textfilter = field(New TextEdit, "textfilter", 250, 8, 120)
        Me.LabelControl3 = caption("LabelControl3", "Source", 390, 12) : Me.lookupsources = field(New LookUpEdit, "lookupsources", 450, 8, 180)
        Me.CheckSeparate = field(New CheckEdit, "CheckSeparate", 650, 8, 150) : Me.CheckSeparate.Text = "Separate Lines"
        Me.LabelControl5 = caption("LabelControl5", "Sort by", 10, 44) : Me.ComboSortOrder = field(New ComboBoxEdit, "ComboSortOrder", 80, 40, 150)
        Me.ComboSortOrder.Properties.Items.AddRange(New Object() {"record_number", "packed"})
        Me.ComboSortOrder.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.btndisplay = button("btndisplay", "Display", 240) : Me.btndisplay.Location = New System.Drawing.Point(240, 39)
        Me.textmode = field(New TextEdit, "textmode", 350, 40, 80) : Me.textmode.Properties.ReadOnly = True
        Me.lblpath = New System.Windows.Forms.Label With {.Name = "lblpath", .Location = New System.Drawing.Point(450, 44), .AutoSize = True}
        Me.PanelControl3.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl1, Me.textentrynumber, Me.LabelControl2, Me.textfilter, Me.LabelControl3, _
            Me.lookupsources, Me.CheckSeparate, Me.LabelControl5, Me.ComboSortOrder, Me.btndisplay, Me.textmode, Me.lblpath})
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit With {.DisplayMember = "description", .ValueMember = "code", .NullText = ""}
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl With {.Name = "GridControl1", .Dock = System.Windows.Forms.DockStyle.Fill}
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView With {.Name = "GridView1"}
        Me.GridControl1.MainView = Me.GridView1 : Me.GridView1.GridControl = Me.GridControl1
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl With {.Name = "GridControl2", .Dock = System.Windows.Forms.DockStyle.Fill}
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView With {.Name = "GridView2"}
        Me.GridControl2.MainView = Me.GridView2 : Me.GridView2.GridControl = Me.GridControl2
        Me.GridControl2.RepositoryItems.Add(Me.RepositoryItemLookUpEdit1)
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn With {.Name = "GridColumn32", .FieldName = "record_number", .Caption = "Rec #", .Visible = True, .VisibleIndex = 0}
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn With {.Name = "GridColumn33", .FieldName = "packed", .Caption = "PkgCode", .ColumnEdit = Me.RepositoryItemLookUpEdit1, .Visible = True, .VisibleIndex = 1}
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn With {.Name = "GridColumn34", .FieldName = "valid_pkg", .Caption = "Valid", .Visible = True, .VisibleIndex = 2}
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn32, Me.GridColumn33, Me.GridColumn34})
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage With {.Name = "XtraTabPage1", .Text = "File Lines"}
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage With {.Name = "XtraTabPage2", .Text = "Held Items"}
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl With {.Name = "XtraTabControl1", .Dock = System.Windows.Forms.DockStyle.Fill}
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.PanelControl4 = New PanelControl With {.Name = "PanelControl4", .Dock = System.Windows.Forms.DockStyle.Bottom, .Height = 76}
        Me.btnfiledisplay = button("btnfiledisplay", "Display File", 10) : Me.btnselection = button("btnselection", "Select All", 110)
        Me.btnclear = button("btnclear", "Clear", 210) : Me.btncopy = button("btncopy", "Copy Lines", 310)
        Me.btncontinue = button("btncontinue", "Continue", 410) : Me.btncleargrid = button("btncleargrid", "Clear Grid", 510)
        Me.btnSave = button("btnSave", "Save", 610) : Me.btnremove = button("btnremove", "Remove All", 710)
        Me.btnexit = button("btnexit", "Exit", 810) : Me.btnexit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSave.Enabled = False
        Me.LabelControl6 = caption("LabelControl6", "Records", 10, 46) : Me.textrecordcount = field(New TextEdit, "textrecordcount", 80, 42, 80)
        Me.LabelControl7 = caption("LabelControl7", "Package Alert", 200, 46) : Me.textPkgAlert = field(New TextEdit, "textPkgAlert", 300, 42, 300)
        Me.textrecordcount.Properties.ReadOnly = True : Me.textPkgAlert.Properties.ReadOnly = True
        Me.PanelControl4.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnfiledisplay, Me.btnselection, Me.btnclear, Me.btncopy, Me.btncontinue, _
            Me.btncleargrid, Me.btnSave, Me.btnremove, Me.btnexit, Me.LabelControl6, Me.textrecordcount, Me.LabelControl7, Me.textPkgAlert})
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.XtraTabControl1, Me.PanelControl4, Me.PanelControl3})
        Me.CancelButton = Me.btnexit
        Me.ClientSize = New System.Drawing.Size(930, 600)
        Me.Name = "frmEntryLines"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Import Item Lines"
    End Sub

End Class
