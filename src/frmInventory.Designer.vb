Partial Class FrmInventory
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule13 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule16 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule11 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule14 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule12 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule18 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule10 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule15 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule17 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule19 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule20 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule21 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule22 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule23 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule24 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule25 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule26 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmInventory))
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.textitemsearch = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.btnitemsearch = New DevExpress.XtraEditors.SimpleButton
        Me.textsearchmode = New DevExpress.XtraEditors.TextEdit
        Me.btndepartments = New DevExpress.XtraEditors.SimpleButton
        Me.btnsupplier = New DevExpress.XtraEditors.SimpleButton
        Me.BtnSimilar = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton
        Me.chksubstring = New DevExpress.XtraEditors.CheckEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositorySupplier = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryHyperAddress = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.checkinactive = New DevExpress.XtraEditors.CheckEdit
        Me.checkdiscontinued = New DevExpress.XtraEditors.CheckEdit
        Me.btnNew = New DevExpress.XtraEditors.SimpleButton
        Me.btnwebsearch = New DevExpress.XtraEditors.SimpleButton
        Me.LabelTbookWarning = New DevExpress.XtraEditors.LabelControl
        Me.btnWarehouse = New DevExpress.XtraEditors.SimpleButton
        Me.btnHistory = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.TextForeignCost = New DevExpress.XtraEditors.TextEdit
        Me.TextListPrice = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.TextBZcost = New DevExpress.XtraEditors.TextEdit
        Me.labelMessage = New DevExpress.XtraEditors.LabelControl
        Me.btnviewtariff = New DevExpress.XtraEditors.SimpleButton
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.cbo_cat_currencies = New DevExpress.XtraEditors.LookUpEdit
        Me.btnconversiontool = New DevExpress.XtraEditors.SimpleButton
        Me.textsupplementaryqty = New DevExpress.XtraEditors.TextEdit
        Me.labelsupplQty = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.textinvoice = New DevExpress.XtraEditors.TextEdit
        Me.checkbond = New DevExpress.XtraEditors.CheckEdit
        Me.btnattach_Next = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.BtnAttach = New DevExpress.XtraEditors.SimpleButton
        Me.labelfobvalue = New DevExpress.XtraEditors.LabelControl
        Me.textfobvalue = New DevExpress.XtraEditors.TextEdit
        Me.textinvoicequantity = New DevExpress.XtraEditors.TextEdit
        Me.labelentrydata = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.cbo_cat_regime = New DevExpress.XtraEditors.LookUpEdit
        Me.textgeneralprocedure = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.checklicense = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.textcpccode = New DevExpress.XtraEditors.TextEdit
        Me.texteccode = New DevExpress.XtraEditors.TextEdit
        Me.textretail = New DevExpress.XtraEditors.TextEdit
        Me.textwholesale = New DevExpress.XtraEditors.TextEdit
        Me.textgrossweight = New DevExpress.XtraEditors.TextEdit
        Me.textnetweight = New DevExpress.XtraEditors.TextEdit
        Me.textstockqty = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.texttariff_no = New DevExpress.XtraEditors.TextEdit
        Me.cbo_Cat_packagetype = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.checkbaha = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.textdescription = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.btnLocate = New DevExpress.XtraEditors.SimpleButton
        Me.textcataloguecode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.textreorder = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.cbo_cat_country = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.cbo_cat_warehouses = New DevExpress.XtraEditors.LookUpEdit
        Me.cbo_cat_departments = New DevExpress.XtraEditors.LookUpEdit
        Me.textitemname = New DevExpress.XtraEditors.TextEdit
        Me.textstocknumber = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.cbo_cat_category = New DevExpress.XtraEditors.LookUpEdit
        Me.lookupsupplier = New DevExpress.XtraEditors.LookUpEdit
        Me.DxValidationProvider2 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DxValidationProvider3 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnClearSearch = New DevExpress.XtraEditors.SimpleButton
        Me.PrintingSystem1 = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.textitemsearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsearchmode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chksubstring.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositorySupplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryHyperAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.checkinactive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkdiscontinued.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextForeignCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextListPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBZcost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraScrollableControl1.SuspendLayout()
        CType(Me.cbo_cat_currencies.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplementaryqty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinvoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkbond.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textfobvalue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinvoicequantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_regime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgeneralprocedure.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checklicense.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcpccode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texteccode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textretail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textwholesale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgrossweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textnetweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textstockqty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttariff_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_Cat_packagetype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkbaha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcataloguecode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textreorder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_country.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_warehouses.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_departments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textitemname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textstocknumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_category.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupsupplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PrintingSystem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "GridColumn28"
        Me.GridColumn28.FieldName = "discontinued"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.textitemsearch)
        Me.PanelControl1.Controls.Add(Me.LabelControl24)
        Me.PanelControl1.Controls.Add(Me.btnitemsearch)
        Me.PanelControl1.Controls.Add(Me.textsearchmode)
        Me.PanelControl1.Controls.Add(Me.btndepartments)
        Me.PanelControl1.Controls.Add(Me.btnsupplier)
        Me.PanelControl1.Controls.Add(Me.BtnSimilar)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.btnexit)
        Me.PanelControl1.Location = New System.Drawing.Point(9, 674)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1356, 59)
        Me.PanelControl1.TabIndex = 1
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(595, 12)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(90, 37)
        Me.SimpleButton1.TabIndex = 58
        Me.SimpleButton1.TabStop = False
        Me.SimpleButton1.Text = "Export"
        '
        'textitemsearch
        '
        Me.textitemsearch.EnterMoveNextControl = True
        Me.textitemsearch.Location = New System.Drawing.Point(324, 22)
        Me.textitemsearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textitemsearch.Name = "textitemsearch"
        Me.textitemsearch.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textitemsearch.Properties.Appearance.Options.UseFont = True
        Me.textitemsearch.Size = New System.Drawing.Size(163, 25)
        Me.textitemsearch.TabIndex = 56
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(324, 6)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl24.TabIndex = 55
        Me.LabelControl24.Text = "Search for:"
        '
        'btnitemsearch
        '
        Me.btnitemsearch.Location = New System.Drawing.Point(499, 12)
        Me.btnitemsearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnitemsearch.Name = "btnitemsearch"
        Me.btnitemsearch.Size = New System.Drawing.Size(90, 37)
        Me.btnitemsearch.TabIndex = 57
        Me.btnitemsearch.TabStop = False
        Me.btnitemsearch.Text = "Search"
        Me.btnitemsearch.ToolTip = "Locate and display the item based on the search pattern."
        '
        'textsearchmode
        '
        Me.textsearchmode.EditValue = "SEARCH"
        Me.textsearchmode.Location = New System.Drawing.Point(54, 382)
        Me.textsearchmode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsearchmode.Name = "textsearchmode"
        Me.textsearchmode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsearchmode.Properties.Appearance.Options.UseFont = True
        Me.textsearchmode.Properties.ReadOnly = True
        Me.textsearchmode.Size = New System.Drawing.Size(19, 26)
        Me.textsearchmode.TabIndex = 39
        Me.textsearchmode.Visible = False
        '
        'btndepartments
        '
        Me.btndepartments.Enabled = False
        Me.btndepartments.Location = New System.Drawing.Point(210, 12)
        Me.btndepartments.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btndepartments.Name = "btndepartments"
        Me.btndepartments.Size = New System.Drawing.Size(90, 37)
        Me.btndepartments.TabIndex = 16
        Me.btndepartments.TabStop = False
        Me.btndepartments.Text = "Department"
        Me.btndepartments.ToolTip = "Locate items from a particular department"
        '
        'btnsupplier
        '
        Me.btnsupplier.Enabled = False
        Me.btnsupplier.Location = New System.Drawing.Point(113, 12)
        Me.btnsupplier.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsupplier.Name = "btnsupplier"
        Me.btnsupplier.Size = New System.Drawing.Size(90, 37)
        Me.btnsupplier.TabIndex = 15
        Me.btnsupplier.TabStop = False
        Me.btnsupplier.Text = "Supplier"
        Me.btnsupplier.ToolTip = "Locate items from a particular supplier"
        '
        'BtnSimilar
        '
        Me.BtnSimilar.Enabled = False
        Me.BtnSimilar.Location = New System.Drawing.Point(7, 12)
        Me.BtnSimilar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnSimilar.Name = "BtnSimilar"
        Me.BtnSimilar.Size = New System.Drawing.Size(99, 37)
        Me.BtnSimilar.TabIndex = 14
        Me.BtnSimilar.TabStop = False
        Me.BtnSimilar.Text = "Similar Tar #"
        Me.BtnSimilar.ToolTip = "Look for Similar Tariff Number"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Enabled = False
        Me.SimpleButton3.Location = New System.Drawing.Point(788, 12)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(90, 37)
        Me.SimpleButton3.TabIndex = 8
        Me.SimpleButton3.TabStop = False
        Me.SimpleButton3.Text = "Ditto"
        Me.SimpleButton3.Visible = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Enabled = False
        Me.SimpleButton2.Location = New System.Drawing.Point(884, 12)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(90, 37)
        Me.SimpleButton2.TabIndex = 7
        Me.SimpleButton2.TabStop = False
        Me.SimpleButton2.Text = "Repeat"
        Me.SimpleButton2.ToolTip = "Repeat the search"
        Me.SimpleButton2.Visible = False
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnexit.Location = New System.Drawing.Point(1247, 12)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(99, 37)
        Me.btnexit.TabIndex = 3
        Me.btnexit.TabStop = False
        Me.btnexit.Text = "E&xit"
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Appearance.Options.UseTextOptions = True
        Me.btnSave.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(322, 236)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(70, 39)
        Me.btnSave.TabIndex = 0
        Me.btnSave.TabStop = False
        Me.btnSave.Text = "Save  (F5)"
        Me.btnSave.ToolTip = "Save Current Item"
        '
        'chksubstring
        '
        Me.chksubstring.EditValue = True
        Me.chksubstring.Location = New System.Drawing.Point(149, 18)
        Me.chksubstring.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chksubstring.Name = "chksubstring"
        Me.chksubstring.Properties.Caption = "Perform Substring Searches"
        Me.chksubstring.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chksubstring.Size = New System.Drawing.Size(187, 21)
        Me.chksubstring.TabIndex = 20
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(6, 357)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1359, 310)
        Me.PanelControl2.TabIndex = 2
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1359, 310)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        Me.XtraTabControl1.TabStop = False
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1350, 277)
        Me.XtraTabPage1.Text = "Search Results for Inventory Item"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemLookUpEdit1, Me.RepositoryItemMemoEdit1, Me.RepositoryHyperAddress, Me.RepositorySupplier})
        Me.GridControl1.Size = New System.Drawing.Size(1350, 277)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.TabStop = False
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn20, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn28})
        StyleFormatCondition1.ApplyToRow = True
        StyleFormatCondition1.Column = Me.GridColumn28
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "Y"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn2, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Stock #"
        Me.GridColumn1.FieldName = "stock_no"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 200
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Item Name"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn2.FieldName = "item_name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 681
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Addl Details"
        Me.GridColumn3.FieldName = "other_name"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Width = 95
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Supplier"
        Me.GridColumn4.FieldName = "supplier_code"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Width = 135
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Supplier"
        Me.GridColumn20.ColumnEdit = Me.RepositorySupplier
        Me.GridColumn20.FieldName = "supplier_code"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 4
        Me.GridColumn20.Width = 312
        '
        'RepositorySupplier
        '
        Me.RepositorySupplier.AutoHeight = False
        Me.RepositorySupplier.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositorySupplier.Name = "RepositorySupplier"
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Reorder #"
        Me.GridColumn5.FieldName = "reorder_number"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        Me.GridColumn5.Width = 123
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Package Type"
        Me.GridColumn6.FieldName = "package_type"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Tariff No."
        Me.GridColumn7.FieldName = "tariff_no"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        Me.GridColumn7.Width = 172
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Activity"
        Me.GridColumn21.ColumnEdit = Me.RepositoryHyperAddress
        Me.GridColumn21.FieldName = "copy_address"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 6
        Me.GridColumn21.Width = 102
        '
        'RepositoryHyperAddress
        '
        Me.RepositoryHyperAddress.AutoHeight = False
        Me.RepositoryHyperAddress.Name = "RepositoryHyperAddress"
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Bond Item"
        Me.GridColumn22.FieldName = "bond"
        Me.GridColumn22.Name = "GridColumn22"
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "EC"
        Me.GridColumn23.FieldName = "procedure_code"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 5
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Introduced"
        Me.GridColumn24.FieldName = "date_introduced"
        Me.GridColumn24.Name = "GridColumn24"
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "BZ$Cost"
        Me.GridColumn25.FieldName = "local_cost"
        Me.GridColumn25.Name = "GridColumn25"
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Supplier Cost"
        Me.GridColumn26.FieldName = "foreign_cost"
        Me.GridColumn26.Name = "GridColumn26"
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Case Qty"
        Me.GridColumn27.FieldName = "stock_quantity"
        Me.GridColumn27.Name = "GridColumn27"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1350, 276)
        Me.XtraTabPage2.Text = "Customs Procedure Codes (CPC's)"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridControl2.Size = New System.Drawing.Size(1346, 272)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.TabStop = False
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Regime "
        Me.GridColumn8.FieldName = "regime"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 57
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Regime Description"
        Me.GridColumn9.FieldName = "regime_description"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn9.Width = 343
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "CPC"
        Me.GridColumn10.FieldName = "code"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn10.Width = 59
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "CPC Description"
        Me.GridColumn11.FieldName = "description"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 3
        Me.GridColumn11.Width = 400
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "CFZ?"
        Me.GridColumn12.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn12.FieldName = "cfz"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Width = 64
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XtraTabPage3.Controls.Add(Me.GridControl3)
        Me.XtraTabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1350, 276)
        Me.XtraTabPage3.Text = "Exemption Codes"
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(1346, 272)
        Me.GridControl3.TabIndex = 0
        Me.GridControl3.TabStop = False
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.Row.Options.UseFont = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn13, Me.GridColumn14})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Procedure Code"
        Me.GridColumn13.FieldName = "code"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 0
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Procedure Description"
        Me.GridColumn14.FieldName = "description"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 1
        Me.GridColumn14.Width = 818
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XtraTabPage4.Controls.Add(Me.GridControl4)
        Me.XtraTabPage4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1350, 276)
        Me.XtraTabPage4.Text = "Supplier List"
        '
        'GridControl4
        '
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl4.Location = New System.Drawing.Point(0, 0)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(1346, 272)
        Me.GridControl4.TabIndex = 0
        Me.GridControl4.TabStop = False
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.Row.Options.UseFont = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19})
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Supplier Code"
        Me.GridColumn15.FieldName = "code"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Name of Supplier"
        Me.GridColumn16.FieldName = "name"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Street"
        Me.GridColumn17.FieldName = "street"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 2
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "City"
        Me.GridColumn18.FieldName = "city"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 3
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Country / addl."
        Me.GridColumn19.FieldName = "district"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 4
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(10, 238)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(73, 18)
        Me.LabelControl7.TabIndex = 6
        Me.LabelControl7.Text = "Net Weight"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelControl3.Controls.Add(Me.checkinactive)
        Me.PanelControl3.Controls.Add(Me.checkdiscontinued)
        Me.PanelControl3.Controls.Add(Me.btnNew)
        Me.PanelControl3.Controls.Add(Me.btnwebsearch)
        Me.PanelControl3.Controls.Add(Me.LabelTbookWarning)
        Me.PanelControl3.Controls.Add(Me.btnWarehouse)
        Me.PanelControl3.Controls.Add(Me.btnHistory)
        Me.PanelControl3.Controls.Add(Me.LabelControl27)
        Me.PanelControl3.Controls.Add(Me.TextForeignCost)
        Me.PanelControl3.Controls.Add(Me.TextListPrice)
        Me.PanelControl3.Controls.Add(Me.LabelControl28)
        Me.PanelControl3.Controls.Add(Me.LabelControl26)
        Me.PanelControl3.Controls.Add(Me.btnSave)
        Me.PanelControl3.Controls.Add(Me.TextBZcost)
        Me.PanelControl3.Controls.Add(Me.labelMessage)
        Me.PanelControl3.Controls.Add(Me.LabelControl7)
        Me.PanelControl3.Controls.Add(Me.btnviewtariff)
        Me.PanelControl3.Controls.Add(Me.XtraScrollableControl1)
        Me.PanelControl3.Controls.Add(Me.LabelControl19)
        Me.PanelControl3.Controls.Add(Me.cbo_cat_regime)
        Me.PanelControl3.Controls.Add(Me.textgeneralprocedure)
        Me.PanelControl3.Controls.Add(Me.LabelControl15)
        Me.PanelControl3.Controls.Add(Me.checklicense)
        Me.PanelControl3.Controls.Add(Me.LabelControl14)
        Me.PanelControl3.Controls.Add(Me.textcpccode)
        Me.PanelControl3.Controls.Add(Me.texteccode)
        Me.PanelControl3.Controls.Add(Me.textretail)
        Me.PanelControl3.Controls.Add(Me.textwholesale)
        Me.PanelControl3.Controls.Add(Me.textgrossweight)
        Me.PanelControl3.Controls.Add(Me.textnetweight)
        Me.PanelControl3.Controls.Add(Me.textstockqty)
        Me.PanelControl3.Controls.Add(Me.LabelControl13)
        Me.PanelControl3.Controls.Add(Me.texttariff_no)
        Me.PanelControl3.Controls.Add(Me.cbo_Cat_packagetype)
        Me.PanelControl3.Controls.Add(Me.LabelControl12)
        Me.PanelControl3.Controls.Add(Me.checkbaha)
        Me.PanelControl3.Controls.Add(Me.LabelControl10)
        Me.PanelControl3.Controls.Add(Me.LabelControl9)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.LabelControl6)
        Me.PanelControl3.Controls.Add(Me.LabelControl5)
        Me.PanelControl3.Location = New System.Drawing.Point(493, 14)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(871, 336)
        Me.PanelControl3.TabIndex = 3
        '
        'checkinactive
        '
        Me.checkinactive.Location = New System.Drawing.Point(250, 203)
        Me.checkinactive.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkinactive.Name = "checkinactive"
        Me.checkinactive.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.checkinactive.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkinactive.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.checkinactive.Properties.Appearance.Options.UseBackColor = True
        Me.checkinactive.Properties.Appearance.Options.UseFont = True
        Me.checkinactive.Properties.Appearance.Options.UseForeColor = True
        Me.checkinactive.Properties.Caption = "Item set to Inactive"
        Me.checkinactive.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.checkinactive.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkinactive.Size = New System.Drawing.Size(205, 23)
        Me.checkinactive.TabIndex = 187
        '
        'checkdiscontinued
        '
        Me.checkdiscontinued.Location = New System.Drawing.Point(250, 182)
        Me.checkdiscontinued.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkdiscontinued.Name = "checkdiscontinued"
        Me.checkdiscontinued.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.checkdiscontinued.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkdiscontinued.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.checkdiscontinued.Properties.Appearance.Options.UseBackColor = True
        Me.checkdiscontinued.Properties.Appearance.Options.UseFont = True
        Me.checkdiscontinued.Properties.Appearance.Options.UseForeColor = True
        Me.checkdiscontinued.Properties.Caption = "Import License Required"
        Me.checkdiscontinued.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.checkdiscontinued.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkdiscontinued.Size = New System.Drawing.Size(205, 23)
        Me.checkdiscontinued.TabIndex = 186
        '
        'btnNew
        '
        Me.btnNew.Appearance.Font = New System.Drawing.Font("Tahoma", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Appearance.Options.UseFont = True
        Me.btnNew.Appearance.Options.UseTextOptions = True
        Me.btnNew.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnNew.Location = New System.Drawing.Point(248, 237)
        Me.btnNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(70, 39)
        Me.btnNew.TabIndex = 185
        Me.btnNew.TabStop = False
        Me.btnNew.Text = "New Product"
        Me.btnNew.ToolTip = "Create a new inventory item"
        '
        'btnwebsearch
        '
        Me.btnwebsearch.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnwebsearch.Appearance.Options.UseFont = True
        Me.btnwebsearch.Appearance.Options.UseTextOptions = True
        Me.btnwebsearch.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnwebsearch.Location = New System.Drawing.Point(322, 284)
        Me.btnwebsearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnwebsearch.Name = "btnwebsearch"
        Me.btnwebsearch.Size = New System.Drawing.Size(70, 39)
        Me.btnwebsearch.TabIndex = 184
        Me.btnwebsearch.TabStop = False
        Me.btnwebsearch.Text = "Web Search"
        Me.btnwebsearch.ToolTip = "Search Web to classify item."
        '
        'LabelTbookWarning
        '
        Me.LabelTbookWarning.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelTbookWarning.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTbookWarning.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelTbookWarning.Appearance.Options.UseFont = True
        Me.LabelTbookWarning.Appearance.Options.UseForeColor = True
        Me.LabelTbookWarning.Appearance.Options.UseTextOptions = True
        Me.LabelTbookWarning.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelTbookWarning.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelTbookWarning.Location = New System.Drawing.Point(80, 306)
        Me.LabelTbookWarning.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelTbookWarning.MaximumSize = New System.Drawing.Size(152, 18)
        Me.LabelTbookWarning.Name = "LabelTbookWarning"
        Me.LabelTbookWarning.Size = New System.Drawing.Size(152, 17)
        Me.LabelTbookWarning.TabIndex = 183
        Me.LabelTbookWarning.Text = "Discontinued Tariff !!"
        Me.LabelTbookWarning.Visible = False
        '
        'btnWarehouse
        '
        Me.btnWarehouse.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWarehouse.Appearance.Options.UseFont = True
        Me.btnWarehouse.Appearance.Options.UseTextOptions = True
        Me.btnWarehouse.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnWarehouse.Location = New System.Drawing.Point(397, 284)
        Me.btnWarehouse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnWarehouse.Name = "btnWarehouse"
        Me.btnWarehouse.Size = New System.Drawing.Size(70, 39)
        Me.btnWarehouse.TabIndex = 131
        Me.btnWarehouse.TabStop = False
        Me.btnWarehouse.Text = "Bonding Ledger"
        Me.btnWarehouse.ToolTip = "Classify the selected item."
        '
        'btnHistory
        '
        Me.btnHistory.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHistory.Appearance.Options.UseFont = True
        Me.btnHistory.Appearance.Options.UseTextOptions = True
        Me.btnHistory.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnHistory.Location = New System.Drawing.Point(397, 236)
        Me.btnHistory.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnHistory.Name = "btnHistory"
        Me.btnHistory.Size = New System.Drawing.Size(70, 39)
        Me.btnHistory.TabIndex = 130
        Me.btnHistory.TabStop = False
        Me.btnHistory.Text = "Order History"
        Me.btnHistory.ToolTip = "Classify the selected item."
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(250, 110)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(81, 18)
        Me.LabelControl27.TabIndex = 129
        Me.LabelControl27.Text = "Foreign Cost"
        '
        'TextForeignCost
        '
        Me.TextForeignCost.EnterMoveNextControl = True
        Me.TextForeignCost.Location = New System.Drawing.Point(349, 107)
        Me.TextForeignCost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextForeignCost.Name = "TextForeignCost"
        Me.TextForeignCost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextForeignCost.Properties.Appearance.Options.UseFont = True
        Me.TextForeignCost.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.Ivory
        Me.TextForeignCost.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.TextForeignCost.Properties.DisplayFormat.FormatString = "c2"
        Me.TextForeignCost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextForeignCost.Properties.Mask.EditMask = "n2"
        Me.TextForeignCost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextForeignCost.Properties.ReadOnly = True
        Me.TextForeignCost.Size = New System.Drawing.Size(106, 25)
        Me.TextForeignCost.TabIndex = 128
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TextForeignCost, ConditionValidationRule3)
        '
        'TextListPrice
        '
        Me.TextListPrice.EnterMoveNextControl = True
        Me.TextListPrice.Location = New System.Drawing.Point(101, 41)
        Me.TextListPrice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextListPrice.Name = "TextListPrice"
        Me.TextListPrice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextListPrice.Properties.Appearance.Options.UseFont = True
        Me.TextListPrice.Properties.DisplayFormat.FormatString = "c2"
        Me.TextListPrice.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextListPrice.Properties.Mask.EditMask = "c2"
        Me.TextListPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextListPrice.Size = New System.Drawing.Size(129, 25)
        Me.TextListPrice.TabIndex = 125
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TextListPrice, ConditionValidationRule1)
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Location = New System.Drawing.Point(10, 47)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(34, 18)
        Me.LabelControl28.TabIndex = 124
        Me.LabelControl28.Text = "Retail"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(250, 79)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(59, 18)
        Me.LabelControl26.TabIndex = 127
        Me.LabelControl26.Text = "BZ$ Cost"
        '
        'TextBZcost
        '
        Me.TextBZcost.EnterMoveNextControl = True
        Me.TextBZcost.Location = New System.Drawing.Point(349, 76)
        Me.TextBZcost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBZcost.Name = "TextBZcost"
        Me.TextBZcost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBZcost.Properties.Appearance.Options.UseFont = True
        Me.TextBZcost.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.Ivory
        Me.TextBZcost.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.TextBZcost.Properties.DisplayFormat.FormatString = "c2"
        Me.TextBZcost.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextBZcost.Properties.Mask.EditMask = "n2"
        Me.TextBZcost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextBZcost.Properties.ReadOnly = True
        Me.TextBZcost.Size = New System.Drawing.Size(106, 25)
        Me.TextBZcost.TabIndex = 126
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.TextBZcost, ConditionValidationRule2)
        '
        'labelMessage
        '
        Me.labelMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelMessage.Appearance.ForeColor = System.Drawing.Color.SeaGreen
        Me.labelMessage.Appearance.Options.UseFont = True
        Me.labelMessage.Appearance.Options.UseForeColor = True
        Me.labelMessage.Appearance.Options.UseTextOptions = True
        Me.labelMessage.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.labelMessage.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.labelMessage.Location = New System.Drawing.Point(10, 304)
        Me.labelMessage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.labelMessage.Name = "labelMessage"
        Me.labelMessage.Size = New System.Drawing.Size(60, 20)
        Me.labelMessage.TabIndex = 53
        Me.labelMessage.Text = "Tariff #"
        Me.labelMessage.Visible = False
        '
        'btnviewtariff
        '
        Me.btnviewtariff.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnviewtariff.Appearance.Options.UseFont = True
        Me.btnviewtariff.Appearance.Options.UseTextOptions = True
        Me.btnviewtariff.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnviewtariff.Location = New System.Drawing.Point(248, 284)
        Me.btnviewtariff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnviewtariff.Name = "btnviewtariff"
        Me.btnviewtariff.Size = New System.Drawing.Size(70, 39)
        Me.btnviewtariff.TabIndex = 52
        Me.btnviewtariff.TabStop = False
        Me.btnviewtariff.Text = "Tariff Lookup"
        Me.btnviewtariff.ToolTip = "Classify the selected item."
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Appearance.BackColor = System.Drawing.Color.Navy
        Me.XtraScrollableControl1.Appearance.Options.UseBackColor = True
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl25)
        Me.XtraScrollableControl1.Controls.Add(Me.cbo_cat_currencies)
        Me.XtraScrollableControl1.Controls.Add(Me.btnconversiontool)
        Me.XtraScrollableControl1.Controls.Add(Me.textsupplementaryqty)
        Me.XtraScrollableControl1.Controls.Add(Me.labelsupplQty)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl22)
        Me.XtraScrollableControl1.Controls.Add(Me.textinvoice)
        Me.XtraScrollableControl1.Controls.Add(Me.checkbond)
        Me.XtraScrollableControl1.Controls.Add(Me.btnattach_Next)
        Me.XtraScrollableControl1.Controls.Add(Me.LabelControl20)
        Me.XtraScrollableControl1.Controls.Add(Me.PictureEdit1)
        Me.XtraScrollableControl1.Controls.Add(Me.BtnAttach)
        Me.XtraScrollableControl1.Controls.Add(Me.labelfobvalue)
        Me.XtraScrollableControl1.Controls.Add(Me.textfobvalue)
        Me.XtraScrollableControl1.Controls.Add(Me.textinvoicequantity)
        Me.XtraScrollableControl1.Controls.Add(Me.labelentrydata)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(490, 7)
        Me.XtraScrollableControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(199, 316)
        Me.XtraScrollableControl1.TabIndex = 47
        Me.XtraScrollableControl1.Visible = False
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(7, 162)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(32, 18)
        Me.LabelControl25.TabIndex = 117
        Me.LabelControl25.Text = "Curr."
        '
        'cbo_cat_currencies
        '
        Me.cbo_cat_currencies.Location = New System.Drawing.Point(56, 159)
        Me.cbo_cat_currencies.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_currencies.Name = "cbo_cat_currencies"
        Me.cbo_cat_currencies.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_currencies.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_currencies.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_currencies.Properties.NullText = ""
        Me.cbo_cat_currencies.Size = New System.Drawing.Size(122, 23)
        Me.cbo_cat_currencies.TabIndex = 116
        Me.cbo_cat_currencies.ToolTip = "Default currency to be used for declaration"
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_cat_currencies, ConditionValidationRule13)
        '
        'btnconversiontool
        '
        Me.btnconversiontool.Location = New System.Drawing.Point(146, 128)
        Me.btnconversiontool.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnconversiontool.Name = "btnconversiontool"
        Me.btnconversiontool.Size = New System.Drawing.Size(33, 23)
        Me.btnconversiontool.TabIndex = 115
        Me.btnconversiontool.Text = "..."
        Me.btnconversiontool.ToolTip = "Use Conversion Utilitity to calculate Supplementary Units"
        Me.btnconversiontool.Visible = False
        '
        'textsupplementaryqty
        '
        Me.textsupplementaryqty.EditValue = "0"
        Me.textsupplementaryqty.EnterMoveNextControl = True
        Me.textsupplementaryqty.Location = New System.Drawing.Point(56, 127)
        Me.textsupplementaryqty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsupplementaryqty.Name = "textsupplementaryqty"
        Me.textsupplementaryqty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsupplementaryqty.Properties.Appearance.Options.UseFont = True
        Me.textsupplementaryqty.Properties.Mask.EditMask = "n2"
        Me.textsupplementaryqty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textsupplementaryqty.Properties.MaxLength = 5
        Me.textsupplementaryqty.Size = New System.Drawing.Size(84, 25)
        Me.textsupplementaryqty.TabIndex = 63
        Me.textsupplementaryqty.ToolTip = "Enter the item quantity from the invoice"
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "Please enter the Item Quantity"
        Me.DxValidationProvider3.SetValidationRule(Me.textsupplementaryqty, ConditionValidationRule16)
        Me.textsupplementaryqty.Visible = False
        '
        'labelsupplQty
        '
        Me.labelsupplQty.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelsupplQty.Appearance.ForeColor = System.Drawing.Color.White
        Me.labelsupplQty.Appearance.Options.UseFont = True
        Me.labelsupplQty.Appearance.Options.UseForeColor = True
        Me.labelsupplQty.Location = New System.Drawing.Point(7, 130)
        Me.labelsupplQty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.labelsupplQty.Name = "labelsupplQty"
        Me.labelsupplQty.Size = New System.Drawing.Size(43, 18)
        Me.labelsupplQty.TabIndex = 62
        Me.labelsupplQty.Text = "S/ Qty"
        Me.labelsupplQty.Visible = False
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(5, 97)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(27, 18)
        Me.LabelControl22.TabIndex = 61
        Me.LabelControl22.Text = "Inv:"
        '
        'textinvoice
        '
        Me.textinvoice.EditValue = ""
        Me.textinvoice.Location = New System.Drawing.Point(56, 95)
        Me.textinvoice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textinvoice.Name = "textinvoice"
        Me.textinvoice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textinvoice.Properties.Appearance.Options.UseFont = True
        Me.textinvoice.Properties.Mask.EditMask = "c"
        Me.textinvoice.Properties.MaxLength = 15
        Me.textinvoice.Size = New System.Drawing.Size(122, 25)
        Me.textinvoice.TabIndex = 2
        Me.textinvoice.ToolTip = "Enter the Invoice # / PO # here - double click for default invoice number"
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "Please enter the invoice number"
        Me.DxValidationProvider3.SetValidationRule(Me.textinvoice, ConditionValidationRule11)
        '
        'checkbond
        '
        Me.checkbond.Location = New System.Drawing.Point(7, 214)
        Me.checkbond.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkbond.Name = "checkbond"
        Me.checkbond.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkbond.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.checkbond.Properties.Appearance.Options.UseFont = True
        Me.checkbond.Properties.Appearance.Options.UseForeColor = True
        Me.checkbond.Properties.Caption = "Place item in Bond"
        Me.checkbond.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkbond.Size = New System.Drawing.Size(171, 23)
        Me.checkbond.TabIndex = 3
        '
        'btnattach_Next
        '
        Me.btnattach_Next.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnattach_Next.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnattach_Next.Appearance.Options.UseFont = True
        Me.btnattach_Next.Location = New System.Drawing.Point(15, 242)
        Me.btnattach_Next.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnattach_Next.Name = "btnattach_Next"
        Me.btnattach_Next.Size = New System.Drawing.Size(171, 31)
        Me.btnattach_Next.TabIndex = 4
        Me.btnattach_Next.TabStop = False
        Me.btnattach_Next.Text = "Add and go to next"
        Me.btnattach_Next.ToolTip = "Attach item to Entry / Purchase Order"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(5, 6)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(136, 17)
        Me.LabelControl20.TabIndex = 57
        Me.LabelControl20.Text = "Invoice Item Entry:"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Location = New System.Drawing.Point(6, 91)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Size = New System.Drawing.Size(181, 178)
        Me.PictureEdit1.TabIndex = 118
        '
        'BtnAttach
        '
        Me.BtnAttach.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnAttach.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAttach.Appearance.Options.UseFont = True
        Me.BtnAttach.Enabled = False
        Me.BtnAttach.Location = New System.Drawing.Point(16, 277)
        Me.BtnAttach.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnAttach.Name = "BtnAttach"
        Me.BtnAttach.Size = New System.Drawing.Size(171, 31)
        Me.BtnAttach.TabIndex = 5
        Me.BtnAttach.TabStop = False
        Me.BtnAttach.Text = "Add to Entry / Exit"
        Me.BtnAttach.ToolTip = "Attach item to Entry / Purchase Order"
        '
        'labelfobvalue
        '
        Me.labelfobvalue.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelfobvalue.Appearance.ForeColor = System.Drawing.Color.White
        Me.labelfobvalue.Appearance.Options.UseFont = True
        Me.labelfobvalue.Appearance.Options.UseForeColor = True
        Me.labelfobvalue.Location = New System.Drawing.Point(5, 66)
        Me.labelfobvalue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.labelfobvalue.Name = "labelfobvalue"
        Me.labelfobvalue.Size = New System.Drawing.Size(33, 18)
        Me.labelfobvalue.TabIndex = 55
        Me.labelfobvalue.Text = "FOB:"
        '
        'textfobvalue
        '
        Me.textfobvalue.EditValue = "0.0"
        Me.textfobvalue.EnterMoveNextControl = True
        Me.textfobvalue.Location = New System.Drawing.Point(56, 63)
        Me.textfobvalue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textfobvalue.Name = "textfobvalue"
        Me.textfobvalue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textfobvalue.Properties.Appearance.Options.UseFont = True
        Me.textfobvalue.Properties.Mask.EditMask = "c"
        Me.textfobvalue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textfobvalue.Properties.MaxLength = 15
        Me.textfobvalue.Size = New System.Drawing.Size(122, 25)
        Me.textfobvalue.TabIndex = 1
        Me.textfobvalue.ToolTip = "Enter the FOB Value from the Invoice"
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "Please enter the FOB Value"
        Me.DxValidationProvider3.SetValidationRule(Me.textfobvalue, ConditionValidationRule14)
        '
        'textinvoicequantity
        '
        Me.textinvoicequantity.EditValue = "1"
        Me.textinvoicequantity.EnterMoveNextControl = True
        Me.textinvoicequantity.Location = New System.Drawing.Point(56, 30)
        Me.textinvoicequantity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textinvoicequantity.Name = "textinvoicequantity"
        Me.textinvoicequantity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textinvoicequantity.Properties.Appearance.Options.UseFont = True
        Me.textinvoicequantity.Properties.Mask.EditMask = "n0"
        Me.textinvoicequantity.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textinvoicequantity.Properties.MaxLength = 5
        Me.textinvoicequantity.Size = New System.Drawing.Size(122, 25)
        Me.textinvoicequantity.TabIndex = 0
        Me.textinvoicequantity.ToolTip = "Enter the item quantity from the invoice"
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "Please enter the Item Quantity"
        Me.DxValidationProvider3.SetValidationRule(Me.textinvoicequantity, ConditionValidationRule12)
        '
        'labelentrydata
        '
        Me.labelentrydata.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelentrydata.Appearance.ForeColor = System.Drawing.Color.White
        Me.labelentrydata.Appearance.Options.UseFont = True
        Me.labelentrydata.Appearance.Options.UseForeColor = True
        Me.labelentrydata.Location = New System.Drawing.Point(5, 30)
        Me.labelentrydata.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.labelentrydata.Name = "labelentrydata"
        Me.labelentrydata.Size = New System.Drawing.Size(29, 18)
        Me.labelentrydata.TabIndex = 54
        Me.labelentrydata.Text = "Qty:"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(250, 16)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(26, 18)
        Me.LabelControl19.TabIndex = 35
        Me.LabelControl19.Text = "CPC"
        '
        'cbo_cat_regime
        '
        Me.cbo_cat_regime.EnterMoveNextControl = True
        Me.cbo_cat_regime.Location = New System.Drawing.Point(101, 9)
        Me.cbo_cat_regime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_regime.Name = "cbo_cat_regime"
        Me.cbo_cat_regime.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_regime.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_regime.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.Ivory
        Me.cbo_cat_regime.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cbo_cat_regime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_regime.Properties.NullText = ""
        Me.cbo_cat_regime.Properties.ReadOnly = True
        Me.cbo_cat_regime.Size = New System.Drawing.Size(129, 25)
        Me.cbo_cat_regime.TabIndex = 8
        Me.cbo_cat_regime.ToolTip = "Where are the goods coming from."
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.NotLike
        ConditionValidationRule18.ErrorText = "This value is not valid"
        ConditionValidationRule18.Value1 = "Regime"
        Me.DxValidationProvider1.SetValidationRule(Me.cbo_cat_regime, ConditionValidationRule18)
        '
        'textgeneralprocedure
        '
        Me.textgeneralprocedure.EnterMoveNextControl = True
        Me.textgeneralprocedure.Location = New System.Drawing.Point(346, 42)
        Me.textgeneralprocedure.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgeneralprocedure.Name = "textgeneralprocedure"
        Me.textgeneralprocedure.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgeneralprocedure.Properties.Appearance.Options.UseFont = True
        Me.textgeneralprocedure.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.Ivory
        Me.textgeneralprocedure.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.textgeneralprocedure.Properties.ReadOnly = True
        Me.textgeneralprocedure.Size = New System.Drawing.Size(106, 25)
        Me.textgeneralprocedure.TabIndex = 10
        Me.textgeneralprocedure.ToolTip = "Use Exemptions tab page to select"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(250, 46)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(68, 18)
        Me.LabelControl15.TabIndex = 30
        Me.LabelControl15.Text = "Exemption"
        '
        'checklicense
        '
        Me.checklicense.Location = New System.Drawing.Point(250, 161)
        Me.checklicense.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checklicense.Name = "checklicense"
        Me.checklicense.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.checklicense.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checklicense.Properties.Appearance.Options.UseBackColor = True
        Me.checklicense.Properties.Appearance.Options.UseFont = True
        Me.checklicense.Properties.Caption = "Import License Required"
        Me.checklicense.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.checklicense.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checklicense.Size = New System.Drawing.Size(205, 23)
        Me.checklicense.TabIndex = 22
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(10, 15)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(48, 18)
        Me.LabelControl14.TabIndex = 22
        Me.LabelControl14.Text = "Regime"
        '
        'textcpccode
        '
        Me.textcpccode.EnterMoveNextControl = True
        Me.textcpccode.Location = New System.Drawing.Point(346, 10)
        Me.textcpccode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcpccode.Name = "textcpccode"
        Me.textcpccode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcpccode.Properties.Appearance.Options.UseFont = True
        Me.textcpccode.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.Ivory
        Me.textcpccode.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.textcpccode.Properties.ReadOnly = True
        Me.textcpccode.Size = New System.Drawing.Size(107, 25)
        Me.textcpccode.TabIndex = 9
        '
        'texteccode
        '
        Me.texteccode.EnterMoveNextControl = True
        Me.texteccode.Location = New System.Drawing.Point(80, 23)
        Me.texteccode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texteccode.Name = "texteccode"
        Me.texteccode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteccode.Properties.Appearance.Options.UseFont = True
        Me.texteccode.Size = New System.Drawing.Size(14, 25)
        Me.texteccode.TabIndex = 13
        Me.texteccode.Visible = False
        '
        'textretail
        '
        Me.textretail.EnterMoveNextControl = True
        Me.textretail.Location = New System.Drawing.Point(101, 75)
        Me.textretail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textretail.Name = "textretail"
        Me.textretail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textretail.Properties.Appearance.Options.UseFont = True
        Me.textretail.Properties.Mask.EditMask = "n3"
        Me.textretail.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textretail.Size = New System.Drawing.Size(129, 25)
        Me.textretail.TabIndex = 12
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textretail, ConditionValidationRule4)
        '
        'textwholesale
        '
        Me.textwholesale.EnterMoveNextControl = True
        Me.textwholesale.Location = New System.Drawing.Point(101, 107)
        Me.textwholesale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textwholesale.Name = "textwholesale"
        Me.textwholesale.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textwholesale.Properties.Appearance.Options.UseFont = True
        Me.textwholesale.Properties.Mask.EditMask = "n3"
        Me.textwholesale.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textwholesale.Size = New System.Drawing.Size(129, 25)
        Me.textwholesale.TabIndex = 11
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textwholesale, ConditionValidationRule5)
        '
        'textgrossweight
        '
        Me.textgrossweight.EnterMoveNextControl = True
        Me.textgrossweight.Location = New System.Drawing.Point(101, 199)
        Me.textgrossweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgrossweight.Name = "textgrossweight"
        Me.textgrossweight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgrossweight.Properties.Appearance.Options.UseFont = True
        Me.textgrossweight.Properties.Mask.EditMask = "n3"
        Me.textgrossweight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textgrossweight.Size = New System.Drawing.Size(129, 25)
        Me.textgrossweight.TabIndex = 16
        '
        'textnetweight
        '
        Me.textnetweight.EnterMoveNextControl = True
        Me.textnetweight.Location = New System.Drawing.Point(101, 230)
        Me.textnetweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textnetweight.Name = "textnetweight"
        Me.textnetweight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textnetweight.Properties.Appearance.Options.UseFont = True
        Me.textnetweight.Properties.Mask.EditMask = "n3"
        Me.textnetweight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textnetweight.Size = New System.Drawing.Size(129, 25)
        Me.textnetweight.TabIndex = 17
        '
        'textstockqty
        '
        Me.textstockqty.EnterMoveNextControl = True
        Me.textstockqty.Location = New System.Drawing.Point(101, 169)
        Me.textstockqty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textstockqty.Name = "textstockqty"
        Me.textstockqty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textstockqty.Properties.Appearance.Options.UseFont = True
        Me.textstockqty.Properties.Mask.EditMask = "n2"
        Me.textstockqty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textstockqty.Size = New System.Drawing.Size(129, 25)
        Me.textstockqty.TabIndex = 15
        Me.textstockqty.ToolTip = "Repack factor when calculating Unit Cost"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(10, 79)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(84, 18)
        Me.LabelControl13.TabIndex = 20
        Me.LabelControl13.Text = "Control Retail"
        '
        'texttariff_no
        '
        Me.texttariff_no.EnterMoveNextControl = True
        Me.texttariff_no.Location = New System.Drawing.Point(101, 263)
        Me.texttariff_no.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttariff_no.Name = "texttariff_no"
        Me.texttariff_no.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.texttariff_no.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttariff_no.Properties.Appearance.Options.UseBackColor = True
        Me.texttariff_no.Properties.Appearance.Options.UseFont = True
        Me.texttariff_no.Properties.ReadOnly = True
        Me.texttariff_no.Size = New System.Drawing.Size(129, 25)
        Me.texttariff_no.TabIndex = 19
        Me.texttariff_no.ToolTip = "Double click to load the default tariff #"
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.texttariff_no, ConditionValidationRule6)
        '
        'cbo_Cat_packagetype
        '
        Me.cbo_Cat_packagetype.EnterMoveNextControl = True
        Me.cbo_Cat_packagetype.Location = New System.Drawing.Point(101, 138)
        Me.cbo_Cat_packagetype.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_Cat_packagetype.Name = "cbo_Cat_packagetype"
        Me.cbo_Cat_packagetype.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_Cat_packagetype.Properties.Appearance.Options.UseFont = True
        Me.cbo_Cat_packagetype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_Cat_packagetype.Properties.NullText = ""
        Me.cbo_Cat_packagetype.Size = New System.Drawing.Size(129, 25)
        Me.cbo_Cat_packagetype.TabIndex = 4
        Me.cbo_Cat_packagetype.ToolTip = "Where are the goods coming from."
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.cbo_Cat_packagetype, ConditionValidationRule7)
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.NotEquals
        ConditionValidationRule8.ErrorText = "This value is not valid"
        ConditionValidationRule8.Value1 = "0000"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_Cat_packagetype, ConditionValidationRule8)
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(10, 110)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(81, 18)
        Me.LabelControl12.TabIndex = 12
        Me.LabelControl12.Text = "Control Wsle"
        '
        'checkbaha
        '
        Me.checkbaha.Location = New System.Drawing.Point(250, 140)
        Me.checkbaha.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkbaha.Name = "checkbaha"
        Me.checkbaha.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkbaha.Properties.Appearance.Options.UseFont = True
        Me.checkbaha.Properties.Caption = "BAHA Permit Required"
        Me.checkbaha.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Standard
        Me.checkbaha.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkbaha.Size = New System.Drawing.Size(205, 23)
        Me.checkbaha.TabIndex = 21
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(22, 27)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(55, 18)
        Me.LabelControl10.TabIndex = 9
        Me.LabelControl10.Text = "EC Code"
        Me.LabelControl10.Visible = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(10, 175)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(61, 18)
        Me.LabelControl9.TabIndex = 8
        Me.LabelControl9.Text = "Case Qty"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(10, 206)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(66, 18)
        Me.LabelControl8.TabIndex = 7
        Me.LabelControl8.Text = "Gross Wt."
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(10, 142)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(63, 18)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Pk.  Code"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(10, 266)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(51, 18)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Tariff #"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(10, 178)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(75, 18)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Supl. Name"
        '
        'textdescription
        '
        Me.textdescription.EnterMoveNextControl = True
        Me.textdescription.Location = New System.Drawing.Point(103, 111)
        Me.textdescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdescription.Name = "textdescription"
        Me.textdescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdescription.Properties.Appearance.Options.UseFont = True
        Me.textdescription.Size = New System.Drawing.Size(338, 25)
        Me.textdescription.TabIndex = 2
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(10, 114)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(74, 18)
        Me.LabelControl23.TabIndex = 54
        Me.LabelControl23.Text = "Item Desc."
        '
        'btnLocate
        '
        Me.btnLocate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLocate.Appearance.Options.UseFont = True
        Me.btnLocate.Location = New System.Drawing.Point(349, 46)
        Me.btnLocate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnLocate.Name = "btnLocate"
        Me.btnLocate.Size = New System.Drawing.Size(92, 27)
        Me.btnLocate.TabIndex = 46
        Me.btnLocate.TabStop = False
        Me.btnLocate.Text = "Locate (F2)"
        '
        'textcataloguecode
        '
        Me.textcataloguecode.EnterMoveNextControl = True
        Me.textcataloguecode.Location = New System.Drawing.Point(448, 146)
        Me.textcataloguecode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcataloguecode.Name = "textcataloguecode"
        Me.textcataloguecode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcataloguecode.Properties.Appearance.Options.UseFont = True
        Me.textcataloguecode.Properties.MaxLength = 5
        Me.textcataloguecode.Size = New System.Drawing.Size(12, 25)
        Me.textcataloguecode.TabIndex = 18
        Me.textcataloguecode.Visible = False
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(10, 270)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(59, 18)
        Me.LabelControl21.TabIndex = 39
        Me.LabelControl21.Text = "Category"
        '
        'textreorder
        '
        Me.textreorder.EnterMoveNextControl = True
        Me.textreorder.Location = New System.Drawing.Point(103, 142)
        Me.textreorder.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textreorder.Name = "textreorder"
        Me.textreorder.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textreorder.Properties.Appearance.Options.UseFont = True
        Me.textreorder.Size = New System.Drawing.Size(338, 25)
        Me.textreorder.TabIndex = 3
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(10, 150)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(67, 18)
        Me.LabelControl18.TabIndex = 29
        Me.LabelControl18.Text = "Reorder #"
        '
        'cbo_cat_country
        '
        Me.cbo_cat_country.EnterMoveNextControl = True
        Me.cbo_cat_country.Location = New System.Drawing.Point(103, 297)
        Me.cbo_cat_country.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_country.Name = "cbo_cat_country"
        Me.cbo_cat_country.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_country.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_country.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_country.Properties.NullText = ""
        Me.cbo_cat_country.Size = New System.Drawing.Size(233, 25)
        Me.cbo_cat_country.TabIndex = 8
        Me.cbo_cat_country.ToolTip = "Where are the goods coming from."
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.cbo_cat_country, ConditionValidationRule9)
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.NotEquals
        ConditionValidationRule10.ErrorText = "This value is not valid"
        ConditionValidationRule10.Value1 = "0000"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_cat_country, ConditionValidationRule10)
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(10, 300)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(51, 18)
        Me.LabelControl17.TabIndex = 27
        Me.LabelControl17.Text = "Country"
        '
        'cbo_cat_warehouses
        '
        Me.cbo_cat_warehouses.EnterMoveNextControl = True
        Me.cbo_cat_warehouses.Location = New System.Drawing.Point(103, 235)
        Me.cbo_cat_warehouses.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_warehouses.Name = "cbo_cat_warehouses"
        Me.cbo_cat_warehouses.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_warehouses.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_warehouses.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_warehouses.Properties.NullText = ""
        Me.cbo_cat_warehouses.Size = New System.Drawing.Size(233, 25)
        Me.cbo_cat_warehouses.TabIndex = 7
        Me.cbo_cat_warehouses.ToolTip = "Where are the goods coming from."
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.cbo_cat_warehouses, ConditionValidationRule15)
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.NotEquals
        ConditionValidationRule17.ErrorText = "This value is not valid"
        ConditionValidationRule17.Value1 = "0000"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_cat_warehouses, ConditionValidationRule17)
        '
        'cbo_cat_departments
        '
        Me.cbo_cat_departments.EnterMoveNextControl = True
        Me.cbo_cat_departments.Location = New System.Drawing.Point(103, 204)
        Me.cbo_cat_departments.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_departments.Name = "cbo_cat_departments"
        Me.cbo_cat_departments.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_departments.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_departments.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_departments.Properties.NullText = ""
        Me.cbo_cat_departments.Size = New System.Drawing.Size(233, 25)
        Me.cbo_cat_departments.TabIndex = 5
        Me.cbo_cat_departments.ToolTip = "Where are the goods coming from."
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule19.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.cbo_cat_departments, ConditionValidationRule19)
        ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.NotEquals
        ConditionValidationRule20.ErrorText = "This value is not valid"
        ConditionValidationRule20.Value1 = "0000"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_cat_departments, ConditionValidationRule20)
        '
        'textitemname
        '
        Me.textitemname.EnterMoveNextControl = True
        Me.textitemname.Location = New System.Drawing.Point(103, 78)
        Me.textitemname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textitemname.Name = "textitemname"
        Me.textitemname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textitemname.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.textitemname.Properties.appearance.options.usefont = True
        Me.textitemname.Properties.appearance.options.useforecolor = True
        Me.textitemname.Size = New System.Drawing.Size(338, 25)
        Me.textitemname.TabIndex = 1
        ConditionValidationRule21.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule21.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textitemname, ConditionValidationRule21)
        '
        'textstocknumber
        '
        Me.textstocknumber.EnterMoveNextControl = True
        Me.textstocknumber.Location = New System.Drawing.Point(103, 46)
        Me.textstocknumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textstocknumber.Name = "textstocknumber"
        Me.textstocknumber.Properties.appearance.backcolor = System.Drawing.Color.White
        Me.textstocknumber.Properties.appearance.font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textstocknumber.Properties.appearance.options.usebackcolor = True
        Me.textstocknumber.Properties.appearance.options.usefont = True
        Me.textstocknumber.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Ivory
        Me.textstocknumber.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.textstocknumber.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.Ivory
        Me.textstocknumber.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.textstocknumber.Size = New System.Drawing.Size(234, 25)
        Me.textstocknumber.TabIndex = 0
        ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule22.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textstocknumber, ConditionValidationRule22)
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(10, 238)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(74, 18)
        Me.LabelControl11.TabIndex = 10
        Me.LabelControl11.Text = "Warehouse"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(10, 208)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(78, 18)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Department"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(10, 81)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 18)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Item Name"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(10, 49)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(51, 18)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Stock #"
        '
        'cbo_cat_category
        '
        Me.cbo_cat_category.EnterMoveNextControl = True
        Me.cbo_cat_category.Location = New System.Drawing.Point(103, 263)
        Me.cbo_cat_category.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_category.Name = "cbo_cat_category"
        Me.cbo_cat_category.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_category.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_category.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_category.Properties.NullText = ""
        Me.cbo_cat_category.Size = New System.Drawing.Size(233, 25)
        Me.cbo_cat_category.TabIndex = 6
        Me.cbo_cat_category.ToolTip = "Where are the goods coming from."
        ConditionValidationRule23.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule23.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.cbo_cat_category, ConditionValidationRule23)
        ConditionValidationRule24.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.NotEquals
        ConditionValidationRule24.ErrorText = "This value is not valid"
        ConditionValidationRule24.Value1 = "0000"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_cat_category, ConditionValidationRule24)
        '
        'lookupsupplier
        '
        Me.lookupsupplier.EnterMoveNextControl = True
        Me.lookupsupplier.Location = New System.Drawing.Point(103, 175)
        Me.lookupsupplier.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupsupplier.Name = "lookupsupplier"
        Me.lookupsupplier.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupsupplier.Properties.Appearance.Options.UseFont = True
        Me.lookupsupplier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupsupplier.Properties.NullText = ""
        Me.lookupsupplier.Size = New System.Drawing.Size(339, 25)
        Me.lookupsupplier.TabIndex = 4
        Me.lookupsupplier.ToolTip = "Where are the goods coming from."
        ConditionValidationRule25.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule25.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.lookupsupplier, ConditionValidationRule25)
        ConditionValidationRule26.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.NotEquals
        ConditionValidationRule26.ErrorText = "This value is not valid"
        ConditionValidationRule26.Value1 = "0000"
        Me.DxValidationProvider2.SetValidationRule(Me.lookupsupplier, ConditionValidationRule26)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lookupsupplier)
        Me.GroupBox1.Controls.Add(Me.cbo_cat_category)
        Me.GroupBox1.Controls.Add(Me.btnClearSearch)
        Me.GroupBox1.Controls.Add(Me.textdescription)
        Me.GroupBox1.Controls.Add(Me.chksubstring)
        Me.GroupBox1.Controls.Add(Me.LabelControl23)
        Me.GroupBox1.Controls.Add(Me.textcataloguecode)
        Me.GroupBox1.Controls.Add(Me.btnLocate)
        Me.GroupBox1.Controls.Add(Me.LabelControl21)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.textstocknumber)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.textitemname)
        Me.GroupBox1.Controls.Add(Me.LabelControl18)
        Me.GroupBox1.Controls.Add(Me.textreorder)
        Me.GroupBox1.Controls.Add(Me.LabelControl11)
        Me.GroupBox1.Controls.Add(Me.cbo_cat_warehouses)
        Me.GroupBox1.Controls.Add(Me.cbo_cat_country)
        Me.GroupBox1.Controls.Add(Me.cbo_cat_departments)
        Me.GroupBox1.Controls.Add(Me.LabelControl17)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(482, 343)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search Options"
        '
        'btnClearSearch
        '
        Me.btnClearSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearSearch.Appearance.Options.UseFont = True
        Me.btnClearSearch.Location = New System.Drawing.Point(349, 15)
        Me.btnClearSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnClearSearch.Name = "btnClearSearch"
        Me.btnClearSearch.Size = New System.Drawing.Size(92, 27)
        Me.btnClearSearch.TabIndex = 56
        Me.btnClearSearch.TabStop = False
        Me.btnClearSearch.Text = "Clear"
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
        'FrmInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 747)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmInventory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "Inventory"
        Me.Text = "Inventory Control"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.textitemsearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textsearchmode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chksubstring.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositorySupplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryHyperAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.checkinactive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkdiscontinued.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextForeignCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextListPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBZcost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.XtraScrollableControl1.PerformLayout()
        CType(Me.cbo_cat_currencies.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textsupplementaryqty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textinvoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkbond.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textfobvalue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textinvoicequantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_regime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textgeneralprocedure.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checklicense.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcpccode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texteccode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textretail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textwholesale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textgrossweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textnetweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textstockqty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texttariff_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_Cat_packagetype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkbaha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textdescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcataloguecode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textreorder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_country.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_warehouses.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_departments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textitemname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textstocknumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_category.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupsupplier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PrintingSystem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
