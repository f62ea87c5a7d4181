<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStatistics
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormStatistics))
        Me.btnclose = New DevExpress.XtraEditors.SimpleButton
        Me.checkdata = New DevExpress.XtraEditors.CheckEdit
        Me.checktariff = New DevExpress.XtraEditors.CheckEdit
        Me.lookuptariff = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.checkregime = New DevExpress.XtraEditors.CheckEdit
        Me.checkimporters = New DevExpress.XtraEditors.CheckEdit
        Me.checksuppliers = New DevExpress.XtraEditors.CheckEdit
        Me.dateending = New DevExpress.XtraEditors.DateEdit
        Me.datestarting = New DevExpress.XtraEditors.DateEdit
        Me.Lookupsortoutput = New DevExpress.XtraEditors.LookUpEdit
        Me.Lookupregimes = New DevExpress.XtraEditors.LookUpEdit
        Me.Lookupimporters = New DevExpress.XtraEditors.LookUpEdit
        Me.Lookupsuppliers = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnarrival = New DevExpress.XtraEditors.SimpleButton
        Me.btndeclaration = New DevExpress.XtraEditors.SimpleButton
        Me.btnpayment = New DevExpress.XtraEditors.SimpleButton
        Me.btnextract = New DevExpress.XtraEditors.SimpleButton
        Me.DropDownButton1 = New DevExpress.XtraEditors.DropDownButton
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonPerformance = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonImports = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonCostings = New DevExpress.XtraBars.BarButtonItem
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.btnexportimports = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btndelivery = New DevExpress.XtraEditors.SimpleButton
        Me.btnassessment = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.PrintingSystem1 = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.checkdata.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checktariff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookuptariff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkregime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkimporters.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checksuppliers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateending.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateending.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datestarting.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datestarting.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lookupsortoutput.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lookupregimes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lookupimporters.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lookupsuppliers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintingSystem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnclose
        '
        Me.btnclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnclose.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.Appearance.Options.UseFont = True
        Me.btnclose.Location = New System.Drawing.Point(1070, 673)
        Me.btnclose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(153, 48)
        Me.btnclose.TabIndex = 10
        Me.btnclose.Text = "Close / Exit"
        '
        'checkdata
        '
        Me.checkdata.EditValue = True
        Me.checkdata.Location = New System.Drawing.Point(775, 24)
        Me.checkdata.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkdata.Name = "checkdata"
        Me.checkdata.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkdata.Properties.Appearance.Options.UseFont = True
        Me.checkdata.Properties.Caption = "Send output to Datagrid"
        Me.checkdata.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.checkdata.Size = New System.Drawing.Size(247, 24)
        Me.checkdata.TabIndex = 52
        '
        'checktariff
        '
        Me.checktariff.Location = New System.Drawing.Point(775, 177)
        Me.checktariff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checktariff.Name = "checktariff"
        Me.checktariff.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checktariff.Properties.Appearance.Options.UseFont = True
        Me.checktariff.Properties.Caption = "Filter by Tariff #"
        Me.checktariff.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.checktariff.Size = New System.Drawing.Size(247, 24)
        Me.checktariff.TabIndex = 51
        '
        'lookuptariff
        '
        Me.lookuptariff.Location = New System.Drawing.Point(264, 145)
        Me.lookuptariff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookuptariff.Name = "lookuptariff"
        Me.lookuptariff.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookuptariff.Properties.Appearance.Options.UseFont = True
        Me.lookuptariff.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookuptariff.Properties.NullText = ""
        Me.lookuptariff.Properties.ReadOnly = True
        Me.lookuptariff.Size = New System.Drawing.Size(489, 26)
        Me.lookuptariff.TabIndex = 50
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(21, 145)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(198, 19)
        Me.LabelControl8.TabIndex = 49
        Me.LabelControl8.Text = "Customs Tariff # (Optional)"
        '
        'checkregime
        '
        Me.checkregime.Location = New System.Drawing.Point(775, 149)
        Me.checkregime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkregime.Name = "checkregime"
        Me.checkregime.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkregime.Properties.Appearance.Options.UseFont = True
        Me.checkregime.Properties.Caption = "Filter by Regime"
        Me.checkregime.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.checkregime.Size = New System.Drawing.Size(247, 24)
        Me.checkregime.TabIndex = 48
        '
        'checkimporters
        '
        Me.checkimporters.Location = New System.Drawing.Point(775, 117)
        Me.checkimporters.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkimporters.Name = "checkimporters"
        Me.checkimporters.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkimporters.Properties.Appearance.Options.UseFont = True
        Me.checkimporters.Properties.Caption = "Filter by Importer"
        Me.checkimporters.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.checkimporters.Size = New System.Drawing.Size(247, 24)
        Me.checkimporters.TabIndex = 47
        '
        'checksuppliers
        '
        Me.checksuppliers.Location = New System.Drawing.Point(775, 86)
        Me.checksuppliers.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checksuppliers.Name = "checksuppliers"
        Me.checksuppliers.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checksuppliers.Properties.Appearance.Options.UseFont = True
        Me.checksuppliers.Properties.Caption = "Filter by Supplier"
        Me.checksuppliers.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Far]
        Me.checksuppliers.Size = New System.Drawing.Size(247, 24)
        Me.checksuppliers.TabIndex = 46
        '
        'dateending
        '
        Me.dateending.EditValue = Nothing
        Me.dateending.Location = New System.Drawing.Point(568, 22)
        Me.dateending.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dateending.Name = "dateending"
        Me.dateending.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateending.Properties.Appearance.Options.UseFont = True
        Me.dateending.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateending.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dateending.Size = New System.Drawing.Size(185, 26)
        Me.dateending.TabIndex = 36
        '
        'datestarting
        '
        Me.datestarting.EditValue = Nothing
        Me.datestarting.Location = New System.Drawing.Point(264, 22)
        Me.datestarting.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.datestarting.Name = "datestarting"
        Me.datestarting.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datestarting.Properties.Appearance.Options.UseFont = True
        Me.datestarting.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datestarting.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.datestarting.Size = New System.Drawing.Size(185, 26)
        Me.datestarting.TabIndex = 34
        '
        'Lookupsortoutput
        '
        Me.Lookupsortoutput.Location = New System.Drawing.Point(264, 175)
        Me.Lookupsortoutput.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lookupsortoutput.Name = "Lookupsortoutput"
        Me.Lookupsortoutput.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lookupsortoutput.Properties.Appearance.Options.UseFont = True
        Me.Lookupsortoutput.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Lookupsortoutput.Properties.NullText = ""
        Me.Lookupsortoutput.Size = New System.Drawing.Size(489, 26)
        Me.Lookupsortoutput.TabIndex = 45
        '
        'Lookupregimes
        '
        Me.Lookupregimes.Location = New System.Drawing.Point(264, 115)
        Me.Lookupregimes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lookupregimes.Name = "Lookupregimes"
        Me.Lookupregimes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lookupregimes.Properties.Appearance.Options.UseFont = True
        Me.Lookupregimes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Lookupregimes.Properties.NullText = ""
        Me.Lookupregimes.Properties.ReadOnly = True
        Me.Lookupregimes.Size = New System.Drawing.Size(489, 26)
        Me.Lookupregimes.TabIndex = 42
        '
        'Lookupimporters
        '
        Me.Lookupimporters.Location = New System.Drawing.Point(264, 85)
        Me.Lookupimporters.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lookupimporters.Name = "Lookupimporters"
        Me.Lookupimporters.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lookupimporters.Properties.Appearance.Options.UseFont = True
        Me.Lookupimporters.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Lookupimporters.Properties.NullText = ""
        Me.Lookupimporters.Properties.ReadOnly = True
        Me.Lookupimporters.Size = New System.Drawing.Size(489, 26)
        Me.Lookupimporters.TabIndex = 41
        '
        'Lookupsuppliers
        '
        Me.Lookupsuppliers.Location = New System.Drawing.Point(264, 55)
        Me.Lookupsuppliers.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lookupsuppliers.Name = "Lookupsuppliers"
        Me.Lookupsuppliers.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lookupsuppliers.Properties.Appearance.Options.UseFont = True
        Me.Lookupsuppliers.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Lookupsuppliers.Properties.NullText = ""
        Me.Lookupsuppliers.Properties.ReadOnly = True
        Me.Lookupsuppliers.Size = New System.Drawing.Size(489, 26)
        Me.Lookupsuppliers.TabIndex = 39
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(21, 175)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(102, 19)
        Me.LabelControl7.TabIndex = 44
        Me.LabelControl7.Text = "Sort output by"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(21, 115)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(219, 19)
        Me.LabelControl6.TabIndex = 43
        Me.LabelControl6.Text = "Importation Regime (Optional)"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(20, 85)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(205, 19)
        Me.LabelControl5.TabIndex = 40
        Me.LabelControl5.Text = "Name of Importer (Optional)"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(21, 55)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(197, 19)
        Me.LabelControl4.TabIndex = 38
        Me.LabelControl4.Text = "Name of Supplier (optional)"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(476, 20)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(86, 19)
        Me.LabelControl3.TabIndex = 37
        Me.LabelControl3.Text = "Ending Date"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(21, 22)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(92, 19)
        Me.LabelControl2.TabIndex = 35
        Me.LabelControl2.Text = "Starting Date"
        '
        'GridView3
        '
        Me.GridView3.Name = "GridView3"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(8, 56)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(1167, 310)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        '
        'GridView1
        '
        Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.Ivory
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn25, Me.GridColumn5, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "", Nothing, "")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupedColumns = True
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Entry #"
        Me.GridColumn25.FieldName = "entry_no"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 0
        Me.GridColumn25.Width = 115
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Code"
        Me.GridColumn5.FieldName = "entry_code"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 94
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Tariff #"
        Me.GridColumn1.FieldName = "tariff_no"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 115
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Item description"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn2.FieldName = "item_name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 356
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Name of Supplier"
        Me.GridColumn3.FieldName = "supplier"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 4
        Me.GridColumn3.Width = 94
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Invoice #"
        Me.GridColumn4.FieldName = "invoice_number"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        Me.GridColumn4.Width = 94
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Stock #"
        Me.GridColumn6.FieldName = "stock_no"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        Me.GridColumn6.Width = 94
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Regime"
        Me.GridColumn7.FieldName = "regime"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        Me.GridColumn7.Width = 94
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "CIF Value"
        Me.GridColumn8.FieldName = "cif_value"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn8.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn8.Width = 94
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Import Duties"
        Me.GridColumn9.FieldName = "id_taxes"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn9.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 9
        Me.GridColumn9.Width = 94
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Env. Tax"
        Me.GridColumn10.FieldName = "et_taxes"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn10.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 10
        Me.GridColumn10.Width = 94
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Rev. Repl."
        Me.GridColumn11.FieldName = "rrd_taxes"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn11.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 11
        Me.GridColumn11.Width = 94
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Excise"
        Me.GridColumn12.FieldName = "excise_taxes"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn12.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 12
        Me.GridColumn12.Width = 94
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "GST"
        Me.GridColumn13.FieldName = "gst_taxes"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn13.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 13
        Me.GridColumn13.Width = 94
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Landing Ch."
        Me.GridColumn14.FieldName = "landing_charge"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn14.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 14
        Me.GridColumn14.Width = 108
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        '
        'btnarrival
        '
        Me.btnarrival.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnarrival.Appearance.Options.UseFont = True
        Me.btnarrival.Location = New System.Drawing.Point(1075, 25)
        Me.btnarrival.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnarrival.Name = "btnarrival"
        Me.btnarrival.Size = New System.Drawing.Size(140, 30)
        Me.btnarrival.TabIndex = 203
        Me.btnarrival.Text = "Arrival Date"
        Me.btnarrival.ToolTip = "Generate Statistical report by Arrival Date"
        '
        'btndeclaration
        '
        Me.btndeclaration.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndeclaration.Appearance.Options.UseFont = True
        Me.btndeclaration.Location = New System.Drawing.Point(1077, 97)
        Me.btndeclaration.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btndeclaration.Name = "btndeclaration"
        Me.btndeclaration.Size = New System.Drawing.Size(140, 30)
        Me.btndeclaration.TabIndex = 204
        Me.btndeclaration.Text = "Declaration Date"
        Me.btndeclaration.ToolTip = "Generate Statistical report by Declaration Date"
        '
        'btnpayment
        '
        Me.btnpayment.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnpayment.Appearance.Options.UseFont = True
        Me.btnpayment.Location = New System.Drawing.Point(1077, 172)
        Me.btnpayment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnpayment.Name = "btnpayment"
        Me.btnpayment.Size = New System.Drawing.Size(140, 30)
        Me.btnpayment.TabIndex = 205
        Me.btnpayment.Text = "Payment Date"
        Me.btnpayment.ToolTip = "Generate Statistical report by Payment Date"
        '
        'btnextract
        '
        Me.btnextract.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnextract.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnextract.Appearance.Options.UseFont = True
        Me.btnextract.Enabled = False
        Me.btnextract.Location = New System.Drawing.Point(984, 24)
        Me.btnextract.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnextract.Name = "btnextract"
        Me.btnextract.Size = New System.Drawing.Size(191, 33)
        Me.btnextract.TabIndex = 206
        Me.btnextract.Text = "Export Generic Format"
        Me.btnextract.ToolTip = "Export data to spreadsheet"
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DropDownButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DropDownButton1.Appearance.Options.UseFont = True
        Me.DropDownButton1.DropDownControl = Me.PopupMenu1
        Me.DropDownButton1.Location = New System.Drawing.Point(24, 672)
        Me.DropDownButton1.Name = "DropDownButton1"
        Me.DropDownButton1.Size = New System.Drawing.Size(216, 48)
        Me.DropDownButton1.TabIndex = 208
        Me.DropDownButton1.Text = "Pre-Formatted Reports"
        Me.DropDownButton1.ToolTip = "Generate / Print Pre-Formatted Reports"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonPerformance), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonImports), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonCostings)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonPerformance
        '
        Me.BarButtonPerformance.Caption = "Performance Report"
        Me.BarButtonPerformance.Id = 0
        Me.BarButtonPerformance.Name = "BarButtonPerformance"
        Me.BarButtonPerformance.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonPerformance.UseOwnFont = True
        '
        'BarButtonImports
        '
        Me.BarButtonImports.Caption = "Value of Imports"
        Me.BarButtonImports.Id = 1
        Me.BarButtonImports.Name = "BarButtonImports"
        Me.BarButtonImports.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonImports.UseOwnFont = True
        '
        'BarButtonCostings
        '
        Me.BarButtonCostings.Caption = "Cost Summary"
        Me.BarButtonCostings.Id = 2
        Me.BarButtonCostings.Name = "BarButtonCostings"
        Me.BarButtonCostings.OwnFont = New System.Drawing.Font("Segoe UI", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonCostings.UseOwnFont = True
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonPerformance, Me.BarButtonImports, Me.BarButtonCostings})
        Me.BarManager1.MaxItemId = 3
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(21, 261)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1200, 403)
        Me.XtraTabControl1.TabIndex = 209
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Controls.Add(Me.btnextract)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1191, 370)
        Me.XtraTabPage1.Text = "Imports - Generic Format"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.btnexportimports)
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1191, 369)
        Me.XtraTabPage2.Text = "Value of Imports Delivered"
        '
        'btnexportimports
        '
        Me.btnexportimports.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnexportimports.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexportimports.Appearance.Options.UseFont = True
        Me.btnexportimports.Enabled = False
        Me.btnexportimports.Location = New System.Drawing.Point(984, 15)
        Me.btnexportimports.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexportimports.Name = "btnexportimports"
        Me.btnexportimports.Size = New System.Drawing.Size(191, 33)
        Me.btnexportimports.TabIndex = 207
        Me.btnexportimports.Text = "Export Imports Listing"
        Me.btnexportimports.ToolTip = "Export data to spreadsheet"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Location = New System.Drawing.Point(8, 56)
        Me.GridControl2.MainView = Me.GridView4
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2})
        Me.GridControl2.Size = New System.Drawing.Size(1167, 298)
        Me.GridControl2.TabIndex = 3
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4, Me.GridView5})
        '
        'GridView4
        '
        Me.GridView4.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView4.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView4.Appearance.GroupRow.BackColor = System.Drawing.Color.Ivory
        Me.GridView4.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView4.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn16, Me.GridColumn19, Me.GridColumn20, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30})
        Me.GridView4.GridControl = Me.GridControl2
        Me.GridView4.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "", Nothing, "")})
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView4.OptionsView.RowAutoHeight = True
        Me.GridView4.OptionsView.ShowFooter = True
        Me.GridView4.OptionsView.ShowGroupedColumns = True
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Entry #"
        Me.GridColumn15.FieldName = "entry_no"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        Me.GridColumn15.Width = 115
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Code"
        Me.GridColumn16.FieldName = "entry_code"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        Me.GridColumn16.Width = 94
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Name of Supplier"
        Me.GridColumn19.FieldName = "supplier"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 2
        Me.GridColumn19.Width = 94
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Invoice #"
        Me.GridColumn20.FieldName = "invoice_number"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 3
        Me.GridColumn20.Width = 94
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Regime"
        Me.GridColumn22.FieldName = "regime"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 4
        Me.GridColumn22.Width = 94
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "CIF Value"
        Me.GridColumn23.FieldName = "cif_value"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn23.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 5
        Me.GridColumn23.Width = 94
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Import Duties"
        Me.GridColumn24.FieldName = "id_taxes"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn24.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 6
        Me.GridColumn24.Width = 94
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Env. Tax"
        Me.GridColumn26.FieldName = "et_taxes"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn26.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 7
        Me.GridColumn26.Width = 94
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Rev. Repl."
        Me.GridColumn27.FieldName = "rrd_taxes"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn27.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 8
        Me.GridColumn27.Width = 94
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Excise"
        Me.GridColumn28.FieldName = "excise_taxes"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn28.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 9
        Me.GridColumn28.Width = 94
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "GST"
        Me.GridColumn29.FieldName = "gst_taxes"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn29.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 10
        Me.GridColumn29.Width = 94
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Landing Ch."
        Me.GridColumn30.FieldName = "landing_charge"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn30.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 11
        Me.GridColumn30.Width = 108
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.GridControl2
        Me.GridView5.Name = "GridView5"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GridControl3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1191, 369)
        Me.XtraTabPage3.Text = "Duties Paid for Period"
        '
        'GridControl3
        '
        Me.GridControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl3.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl3.Location = New System.Drawing.Point(12, 68)
        Me.GridControl3.MainView = Me.GridView6
        Me.GridControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3})
        Me.GridControl3.Size = New System.Drawing.Size(1167, 298)
        Me.GridControl3.TabIndex = 4
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6, Me.GridView7})
        '
        'GridView6
        '
        Me.GridView6.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridView6.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView6.Appearance.GroupRow.BackColor = System.Drawing.Color.Ivory
        Me.GridView6.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView6.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView6.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45})
        Me.GridView6.GridControl = Me.GridControl3
        Me.GridView6.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "", Nothing, "")})
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsBehavior.Editable = False
        Me.GridView6.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView6.OptionsView.RowAutoHeight = True
        Me.GridView6.OptionsView.ShowFooter = True
        Me.GridView6.OptionsView.ShowGroupedColumns = True
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Entry #"
        Me.GridColumn31.FieldName = "entry_no"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 0
        Me.GridColumn31.Width = 115
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Code"
        Me.GridColumn32.FieldName = "entry_code"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 1
        Me.GridColumn32.Width = 94
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Tariff #"
        Me.GridColumn33.FieldName = "tariff_no"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 2
        Me.GridColumn33.Width = 115
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Item description"
        Me.GridColumn34.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.GridColumn34.FieldName = "item_name"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 3
        Me.GridColumn34.Width = 356
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Name of Supplier"
        Me.GridColumn35.FieldName = "supplier"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 4
        Me.GridColumn35.Width = 94
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Invoice #"
        Me.GridColumn36.FieldName = "invoice_number"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 5
        Me.GridColumn36.Width = 94
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Stock #"
        Me.GridColumn37.FieldName = "stock_no"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 6
        Me.GridColumn37.Width = 94
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Regime"
        Me.GridColumn38.FieldName = "regime"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 7
        Me.GridColumn38.Width = 94
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "CIF Value"
        Me.GridColumn39.FieldName = "cif_value"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn39.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 8
        Me.GridColumn39.Width = 94
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Import Duties"
        Me.GridColumn40.FieldName = "id_taxes"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn40.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 9
        Me.GridColumn40.Width = 94
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Env. Tax"
        Me.GridColumn41.FieldName = "et_taxes"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn41.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 10
        Me.GridColumn41.Width = 94
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "Rev. Repl."
        Me.GridColumn42.FieldName = "rrd_taxes"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn42.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 11
        Me.GridColumn42.Width = 94
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "Excise"
        Me.GridColumn43.FieldName = "excise_taxes"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn43.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 12
        Me.GridColumn43.Width = 94
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "GST"
        Me.GridColumn44.FieldName = "gst_taxes"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn44.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 13
        Me.GridColumn44.Width = 94
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "Landing Ch."
        Me.GridColumn45.FieldName = "landing_charge"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.SummaryItem.DisplayFormat = "{0:n2}"
        Me.GridColumn45.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 14
        Me.GridColumn45.Width = 108
        '
        'GridView7
        '
        Me.GridView7.GridControl = Me.GridControl3
        Me.GridView7.Name = "GridView7"
        '
        'btndelivery
        '
        Me.btndelivery.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndelivery.Appearance.Options.UseFont = True
        Me.btndelivery.Location = New System.Drawing.Point(1077, 135)
        Me.btndelivery.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btndelivery.Name = "btndelivery"
        Me.btndelivery.Size = New System.Drawing.Size(140, 30)
        Me.btndelivery.TabIndex = 210
        Me.btndelivery.Text = "Delivery Date"
        Me.btndelivery.ToolTip = "Generate Statistical report by Delivery Date"
        '
        'btnassessment
        '
        Me.btnassessment.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnassessment.Appearance.Options.UseFont = True
        Me.btnassessment.Location = New System.Drawing.Point(1077, 59)
        Me.btnassessment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnassessment.Name = "btnassessment"
        Me.btnassessment.Size = New System.Drawing.Size(140, 30)
        Me.btnassessment.TabIndex = 211
        Me.btnassessment.Text = "Assessment Date"
        Me.btnassessment.ToolTip = "Generate Statistical report by Arrival Date"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Crimson
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(21, 221)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(359, 21)
        Me.LabelControl1.TabIndex = 212
        Me.LabelControl1.Text = "Filters apply only to the Generic Formats Report"
        '
        'PrintingSystem1
        '
        Me.PrintingSystem1.Links.AddRange(New Object() {Me.PrintableComponentLink1})
        '
        'PrintableComponentLink1
        '
        Me.PrintableComponentLink1.Component = Me.GridControl1
        Me.PrintableComponentLink1.CustomPaperSize = New System.Drawing.Size(0, 0)
        Me.PrintableComponentLink1.ImageStream = CType(resources.GetObject("PrintableComponentLink1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.PrintableComponentLink1.PrintingSystem = Me.PrintingSystem1
        Me.PrintableComponentLink1.VerticalContentSplitting = DevExpress.XtraPrinting.VerticalContentSplitting.Smart
        '
        'FormStatistics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1239, 732)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnassessment)
        Me.Controls.Add(Me.btndelivery)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.DropDownButton1)
        Me.Controls.Add(Me.btnpayment)
        Me.Controls.Add(Me.btndeclaration)
        Me.Controls.Add(Me.btnarrival)
        Me.Controls.Add(Me.checkdata)
        Me.Controls.Add(Me.checktariff)
        Me.Controls.Add(Me.lookuptariff)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.checkregime)
        Me.Controls.Add(Me.checkimporters)
        Me.Controls.Add(Me.checksuppliers)
        Me.Controls.Add(Me.dateending)
        Me.Controls.Add(Me.datestarting)
        Me.Controls.Add(Me.Lookupsortoutput)
        Me.Controls.Add(Me.Lookupregimes)
        Me.Controls.Add(Me.Lookupimporters)
        Me.Controls.Add(Me.Lookupsuppliers)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormStatistics"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importation Statistical Reports"
        CType(Me.checkdata.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checktariff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookuptariff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkregime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkimporters.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checksuppliers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateending.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateending.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datestarting.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datestarting.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lookupsortoutput.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lookupregimes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lookupimporters.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lookupsuppliers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintingSystem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnclose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents checkdata As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents checktariff As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lookuptariff As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents checkregime As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents checkimporters As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents checksuppliers As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dateending As DevExpress.XtraEditors.DateEdit
    Friend WithEvents datestarting As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Lookupsortoutput As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Lookupregimes As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Lookupimporters As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Lookupsuppliers As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnarrival As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btndeclaration As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnpayment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnextract As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DropDownButton1 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView7 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btndelivery As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnassessment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnexportimports As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintingSystem1 As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonPerformance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonImports As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonCostings As DevExpress.XtraBars.BarButtonItem
End Class
