Partial Class FormPurchaseOrders
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule30 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule31 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule10 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule11 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule12 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule13 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule14 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule21 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule22 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule23 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule24 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule25 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule26 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule27 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule28 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule32 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim StyleFormatCondition11 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition12 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Dim StyleFormatCondition13 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GroupOrderHeader = New DevExpress.XtraEditors.GroupControl
        Me.cbo_cat_regimes = New DevExpress.XtraEditors.LookUpEdit
        Me.StyleController1 = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.btncalculatetaxes = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.btncloseorder = New DevExpress.XtraEditors.SimpleButton
        Me.btnimport = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrintOrder = New DevExpress.XtraEditors.SimpleButton
        Me.textothercharges = New DevExpress.XtraEditors.TextEdit
        Me.textcalculatedratio = New DevExpress.XtraEditors.TextEdit
        Me.textdrayagerate = New DevExpress.XtraEditors.TextEdit
        Me.btnsaveorder = New DevExpress.XtraEditors.SimpleButton
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton
        Me.btnneworder = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.memocomments = New DevExpress.XtraEditors.MemoEdit
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.textdocumentnumber = New DevExpress.XtraEditors.TextEdit
        Me.cbo_cat_document_type = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.textinvoicenumber = New DevExpress.XtraEditors.TextEdit
        Me.cboagreement = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl
        Me.dateexpected = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.lookupvessels = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.checkclosed = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.textreference = New DevExpress.XtraEditors.TextEdit
        Me.lookupcurrency = New DevExpress.XtraEditors.LookUpEdit
        Me.textinsurancerate = New DevExpress.XtraEditors.TextEdit
        Me.textxchrate = New DevExpress.XtraEditors.TextEdit
        Me.textfreight = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.lookupcountry = New DevExpress.XtraEditors.LookUpEdit
        Me.LookUpSupplier = New DevExpress.XtraEditors.LookUpEdit
        Me.dateissued = New DevExpress.XtraEditors.DateEdit
        Me.textordernumber = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerTop = New DevExpress.XtraBars.Docking.AutoHideContainer
        Me.PurchaseOrderPanels = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.btnclear = New DevExpress.XtraEditors.SimpleButton
        Me.details = New DevExpress.XtraBars.Docking.DockPanel
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer
        Me.btninclude = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAttach = New DevExpress.XtraEditors.SimpleButton
        Me.btnhidedetails = New DevExpress.XtraEditors.SimpleButton
        Me.btnremove = New DevExpress.XtraEditors.SimpleButton
        Me.btnsaveall = New DevExpress.XtraEditors.SimpleButton
        Me.btnmodifyitems = New DevExpress.XtraEditors.SimpleButton
        Me.btnreceiveall = New DevExpress.XtraEditors.SimpleButton
        Me.btnsaveitem = New DevExpress.XtraEditors.SimpleButton
        Me.btnaddItem = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.textitemdescription = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.textnetweight = New DevExpress.XtraEditors.TextEdit
        Me.textgrossweight = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.lookuppackages = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.cbo_cat_agreements = New DevExpress.XtraEditors.LookUpEdit
        Me.memotariffdescription = New DevExpress.XtraEditors.MemoEdit
        Me.textsupplDescription = New DevExpress.XtraEditors.TextEdit
        Me.textsuppl_weight_unit = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl88 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl89 = New DevExpress.XtraEditors.LabelControl
        Me.textrptunits = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.textrrdcalculationMode = New DevExpress.XtraEditors.TextEdit
        Me.textcalculationMode = New DevExpress.XtraEditors.TextEdit
        Me.textunit = New DevExpress.XtraEditors.TextEdit
        Me.lookuprrdtax = New DevExpress.XtraEditors.LookUpEdit
        Me.lookupexcisetax = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl175 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl
        Me.textidrate = New DevExpress.XtraEditors.TextEdit
        Me.textcifBase = New DevExpress.XtraEditors.TextEdit
        Me.textetrate = New DevExpress.XtraEditors.TextEdit
        Me.textgstrate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl
        Me.checkbonded = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.textprice = New DevExpress.XtraEditors.TextEdit
        Me.textreceived = New DevExpress.XtraEditors.TextEdit
        Me.textquantity = New DevExpress.XtraEditors.TextEdit
        Me.texttariffnumber = New DevExpress.XtraEditors.TextEdit
        Me.MemoItemName = New DevExpress.XtraEditors.MemoEdit
        Me.textstocknumber = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryPackages = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.GroupOrderHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupOrderHeader.SuspendLayout()
        CType(Me.cbo_cat_regimes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textothercharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcalculatedratio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdrayagerate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memocomments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdocumentnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_document_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinvoicenumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboagreement.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateexpected.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateexpected.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupvessels.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkclosed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textreference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupcurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinsurancerate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textxchrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textfreight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupcountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpSupplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateissued.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateissued.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textordernumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerTop.SuspendLayout()
        Me.PurchaseOrderPanels.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.details.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.textitemdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textnetweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgrossweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookuppackages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_agreements.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memotariffdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsuppl_weight_unit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrptunits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrrdcalculationMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcalculationMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textunit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookuprrdtax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupexcisetax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textidrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcifBase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textetrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgstrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkbonded.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textprice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textreceived.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textquantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttariffnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoItemName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textstocknumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryPackages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Ordered"
        Me.GridColumn11.FieldName = "quantity"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 3
        Me.GridColumn11.Width = 89
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Item Price"
        Me.GridColumn12.FieldName = "price"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 6
        Me.GridColumn12.Width = 94
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Received"
        Me.GridColumn17.FieldName = "received"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 5
        Me.GridColumn17.Width = 86
        '
        'GroupOrderHeader
        '
        Me.GroupOrderHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupOrderHeader.Controls.Add(Me.cbo_cat_regimes)
        Me.GroupOrderHeader.Controls.Add(Me.btncalculatetaxes)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl28)
        Me.GroupOrderHeader.Controls.Add(Me.btncloseorder)
        Me.GroupOrderHeader.Controls.Add(Me.btnimport)
        Me.GroupOrderHeader.Controls.Add(Me.btnPrintOrder)
        Me.GroupOrderHeader.Controls.Add(Me.textothercharges)
        Me.GroupOrderHeader.Controls.Add(Me.textcalculatedratio)
        Me.GroupOrderHeader.Controls.Add(Me.textdrayagerate)
        Me.GroupOrderHeader.Controls.Add(Me.btnsaveorder)
        Me.GroupOrderHeader.Controls.Add(Me.btnexit)
        Me.GroupOrderHeader.Controls.Add(Me.btnneworder)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl25)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl26)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl27)
        Me.GroupOrderHeader.Controls.Add(Me.memocomments)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl23)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl22)
        Me.GroupOrderHeader.Controls.Add(Me.textdocumentnumber)
        Me.GroupOrderHeader.Controls.Add(Me.cbo_cat_document_type)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl21)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl20)
        Me.GroupOrderHeader.Controls.Add(Me.textinvoicenumber)
        Me.GroupOrderHeader.Controls.Add(Me.cboagreement)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl36)
        Me.GroupOrderHeader.Controls.Add(Me.dateexpected)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl18)
        Me.GroupOrderHeader.Controls.Add(Me.lookupvessels)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl17)
        Me.GroupOrderHeader.Controls.Add(Me.checkclosed)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl16)
        Me.GroupOrderHeader.Controls.Add(Me.textreference)
        Me.GroupOrderHeader.Controls.Add(Me.lookupcurrency)
        Me.GroupOrderHeader.Controls.Add(Me.textinsurancerate)
        Me.GroupOrderHeader.Controls.Add(Me.textxchrate)
        Me.GroupOrderHeader.Controls.Add(Me.textfreight)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl9)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl8)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl6)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl7)
        Me.GroupOrderHeader.Controls.Add(Me.lookupcountry)
        Me.GroupOrderHeader.Controls.Add(Me.LookUpSupplier)
        Me.GroupOrderHeader.Controls.Add(Me.dateissued)
        Me.GroupOrderHeader.Controls.Add(Me.textordernumber)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl4)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl5)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl3)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl2)
        Me.GroupOrderHeader.Controls.Add(Me.LabelControl1)
        Me.GroupOrderHeader.Location = New System.Drawing.Point(6, 31)
        Me.GroupOrderHeader.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupOrderHeader.Name = "GroupOrderHeader"
        Me.GroupOrderHeader.Size = New System.Drawing.Size(1346, 699)
        Me.GroupOrderHeader.TabIndex = 1
        Me.GroupOrderHeader.Text = "Header information"
        '
        'cbo_cat_regimes
        '
        Me.cbo_cat_regimes.EnterMoveNextControl = True
        Me.cbo_cat_regimes.Location = New System.Drawing.Point(180, 295)
        Me.cbo_cat_regimes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_regimes.Name = "cbo_cat_regimes"
        Me.cbo_cat_regimes.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_regimes.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_regimes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_regimes.Size = New System.Drawing.Size(371, 24)
        Me.cbo_cat_regimes.StyleController = Me.StyleController1
        Me.cbo_cat_regimes.TabIndex = 8
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(cbo_cat_regimes, ConditionValidationRule1)
        '
        'StyleController1
        '
        Me.StyleController1.AppearanceFocused.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.StyleController1.AppearanceFocused.Options.UseBackColor = True
        '
        'btncalculatetaxes
        '
        Me.btncalculatetaxes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btncalculatetaxes.Enabled = False
        Me.btncalculatetaxes.Location = New System.Drawing.Point(625, 647)
        Me.btncalculatetaxes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncalculatetaxes.Name = "btncalculatetaxes"
        Me.btncalculatetaxes.Size = New System.Drawing.Size(112, 37)
        Me.btncalculatetaxes.TabIndex = 28
        Me.btncalculatetaxes.Text = "Worksheet"
        Me.btncalculatetaxes.ToolTip = "Generate worksheet based on purchase order"
        Me.btncalculatetaxes.Visible = False
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseForeColor = True
        Me.LabelControl28.Location = New System.Drawing.Point(23, 295)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(140, 17)
        Me.LabelControl28.TabIndex = 124
        Me.LabelControl28.Text = "Regime / Dec. Type"
        '
        'btncloseorder
        '
        Me.btncloseorder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btncloseorder.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncloseorder.Appearance.Options.UseFont = True
        Me.btncloseorder.Enabled = False
        Me.btncloseorder.Location = New System.Drawing.Point(502, 647)
        Me.btncloseorder.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncloseorder.Name = "btncloseorder"
        Me.btncloseorder.Size = New System.Drawing.Size(117, 37)
        Me.btncloseorder.TabIndex = 21
        Me.btncloseorder.TabStop = False
        Me.btncloseorder.Text = "Close Order"
        Me.btncloseorder.ToolTip = "Close the selected purchase order"
        '
        'btnimport
        '
        Me.btnimport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnimport.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnimport.Appearance.Options.UseFont = True
        Me.btnimport.Enabled = False
        Me.btnimport.Location = New System.Drawing.Point(262, 647)
        Me.btnimport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnimport.Name = "btnimport"
        Me.btnimport.Size = New System.Drawing.Size(117, 37)
        Me.btnimport.TabIndex = 26
        Me.btnimport.Text = "Import from File"
        Me.btnimport.ToolTip = "Import Line Items from Excel Spreadsheet"
        '
        'btnPrintOrder
        '
        Me.btnPrintOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintOrder.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintOrder.Appearance.Options.UseFont = True
        Me.btnPrintOrder.Enabled = False
        Me.btnPrintOrder.Location = New System.Drawing.Point(386, 647)
        Me.btnPrintOrder.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnPrintOrder.Name = "btnPrintOrder"
        Me.btnPrintOrder.Size = New System.Drawing.Size(108, 37)
        Me.btnPrintOrder.TabIndex = 17
        Me.btnPrintOrder.Text = "Print Order"
        Me.btnPrintOrder.ToolTip = "Print the selected purchase order"
        '
        'textothercharges
        '
        Me.textothercharges.EnterMoveNextControl = True
        Me.textothercharges.Location = New System.Drawing.Point(180, 475)
        Me.textothercharges.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textothercharges.Name = "textothercharges"
        Me.textothercharges.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textothercharges.Properties.Appearance.Options.UseFont = True
        Me.textothercharges.Properties.Mask.EditMask = "c"
        Me.textothercharges.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textothercharges.Size = New System.Drawing.Size(156, 24)
        Me.textothercharges.StyleController = Me.StyleController1
        Me.textothercharges.TabIndex = 13
        ConditionValidationRule30.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule30.ErrorText = "This value is not valid"
        ConditionValidationRule30.Value1 = 0
        Me.DxValidationProvider1.SetValidationRule(textothercharges, ConditionValidationRule30)
        '
        'textcalculatedratio
        '
        Me.textcalculatedratio.Location = New System.Drawing.Point(180, 508)
        Me.textcalculatedratio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcalculatedratio.Name = "textcalculatedratio"
        Me.textcalculatedratio.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcalculatedratio.Properties.Appearance.Options.UseFont = True
        Me.textcalculatedratio.Properties.ReadOnly = True
        Me.textcalculatedratio.Size = New System.Drawing.Size(156, 24)
        Me.textcalculatedratio.StyleController = Me.StyleController1
        Me.textcalculatedratio.TabIndex = 14
        Me.textcalculatedratio.TabStop = False
        '
        'textdrayagerate
        '
        Me.textdrayagerate.EnterMoveNextControl = True
        Me.textdrayagerate.Location = New System.Drawing.Point(180, 442)
        Me.textdrayagerate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdrayagerate.Name = "textdrayagerate"
        Me.textdrayagerate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdrayagerate.Properties.Appearance.Options.UseFont = True
        Me.textdrayagerate.Properties.Mask.EditMask = "c"
        Me.textdrayagerate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textdrayagerate.Size = New System.Drawing.Size(156, 24)
        Me.textdrayagerate.StyleController = Me.StyleController1
        Me.textdrayagerate.TabIndex = 12
        ConditionValidationRule31.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule31.ErrorText = "This value is not valid"
        ConditionValidationRule31.Value1 = 0
        Me.DxValidationProvider1.SetValidationRule(textdrayagerate, ConditionValidationRule31)
        '
        'btnsaveorder
        '
        Me.btnsaveorder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsaveorder.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsaveorder.Appearance.Options.UseFont = True
        Me.btnsaveorder.Location = New System.Drawing.Point(139, 647)
        Me.btnsaveorder.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsaveorder.Name = "btnsaveorder"
        Me.btnsaveorder.Size = New System.Drawing.Size(117, 37)
        Me.btnsaveorder.TabIndex = 0
        Me.btnsaveorder.Text = "Save Order "
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnexit.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.Appearance.Options.UseFont = True
        Me.btnexit.Location = New System.Drawing.Point(1198, 647)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(126, 37)
        Me.btnexit.TabIndex = 15
        Me.btnexit.Text = "Exit"
        Me.btnexit.ToolTip = "Exit the current form"
        '
        'btnneworder
        '
        Me.btnneworder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnneworder.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnneworder.Appearance.Options.UseFont = True
        Me.btnneworder.Location = New System.Drawing.Point(15, 647)
        Me.btnneworder.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnneworder.Name = "btnneworder"
        Me.btnneworder.Size = New System.Drawing.Size(117, 37)
        Me.btnneworder.TabIndex = 7
        Me.btnneworder.Text = "Create  Order"
        Me.btnneworder.ToolTip = "Create a new purchase Order"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(23, 479)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl25.TabIndex = 122
        Me.LabelControl25.Text = "Other Charges"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.Location = New System.Drawing.Point(23, 512)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(120, 17)
        Me.LabelControl26.TabIndex = 121
        Me.LabelControl26.Text = "Calculated Ratio"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseForeColor = True
        Me.LabelControl27.Location = New System.Drawing.Point(23, 444)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(128, 17)
        Me.LabelControl27.TabIndex = 117
        Me.LabelControl27.Text = "Drayage Charges"
        '
        'memocomments
        '
        Me.memocomments.Location = New System.Drawing.Point(776, 295)
        Me.memocomments.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.memocomments.Name = "memocomments"
        Me.memocomments.Size = New System.Drawing.Size(526, 118)
        Me.memocomments.TabIndex = 19
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(380, 47)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(309, 16)
        Me.LabelControl23.TabIndex = 115
        Me.LabelControl23.Text = "Click the Items/Details tab to view / manage PO Items"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(619, 234)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(136, 17)
        Me.LabelControl22.TabIndex = 114
        Me.LabelControl22.Text = "Document Number"
        '
        'textdocumentnumber
        '
        Me.textdocumentnumber.EnterMoveNextControl = True
        Me.textdocumentnumber.Location = New System.Drawing.Point(776, 234)
        Me.textdocumentnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdocumentnumber.Name = "textdocumentnumber"
        Me.textdocumentnumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdocumentnumber.Properties.Appearance.Options.UseFont = True
        Me.textdocumentnumber.Size = New System.Drawing.Size(371, 23)
        Me.textdocumentnumber.StyleController = Me.StyleController1
        Me.textdocumentnumber.TabIndex = 17
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(textdocumentnumber, ConditionValidationRule7)
        '
        'cbo_cat_document_type
        '
        Me.cbo_cat_document_type.EnterMoveNextControl = True
        Me.cbo_cat_document_type.Location = New System.Drawing.Point(776, 203)
        Me.cbo_cat_document_type.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_document_type.Name = "cbo_cat_document_type"
        Me.cbo_cat_document_type.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_document_type.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_document_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_document_type.Size = New System.Drawing.Size(371, 24)
        Me.cbo_cat_document_type.StyleController = Me.StyleController1
        Me.cbo_cat_document_type.TabIndex = 16
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(619, 203)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(146, 17)
        Me.LabelControl21.TabIndex = 112
        Me.LabelControl21.Text = "Trx. Document Type"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(619, 265)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(113, 17)
        Me.LabelControl20.TabIndex = 110
        Me.LabelControl20.Text = "1st. Invoice No."
        '
        'textinvoicenumber
        '
        Me.textinvoicenumber.EnterMoveNextControl = True
        Me.textinvoicenumber.Location = New System.Drawing.Point(776, 265)
        Me.textinvoicenumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textinvoicenumber.Name = "textinvoicenumber"
        Me.textinvoicenumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textinvoicenumber.Properties.Appearance.Options.UseFont = True
        Me.textinvoicenumber.Size = New System.Drawing.Size(371, 23)
        Me.textinvoicenumber.StyleController = Me.StyleController1
        Me.textinvoicenumber.TabIndex = 18
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule8.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(textinvoicenumber, ConditionValidationRule8)
        '
        'cboagreement
        '
        Me.cboagreement.EnterMoveNextControl = True
        Me.cboagreement.Location = New System.Drawing.Point(180, 234)
        Me.cboagreement.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboagreement.Name = "cboagreement"
        Me.cboagreement.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboagreement.Properties.Appearance.Options.UseFont = True
        Me.cboagreement.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboagreement.Size = New System.Drawing.Size(371, 24)
        Me.cboagreement.StyleController = Me.StyleController1
        Me.cboagreement.TabIndex = 6
        Me.cboagreement.ToolTip = "Trade Agreement Type"
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(cboagreement, ConditionValidationRule9)
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseForeColor = True
        Me.LabelControl36.Location = New System.Drawing.Point(23, 234)
        Me.LabelControl36.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(120, 17)
        Me.LabelControl36.TabIndex = 108
        Me.LabelControl36.Text = "Agreement Type"
        '
        'dateexpected
        '
        Me.dateexpected.EditValue = Nothing
        Me.dateexpected.EnterMoveNextControl = True
        Me.dateexpected.Location = New System.Drawing.Point(180, 130)
        Me.dateexpected.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dateexpected.Name = "dateexpected"
        Me.dateexpected.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateexpected.Properties.Appearance.Options.UseFont = True
        Me.dateexpected.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateexpected.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dateexpected.Size = New System.Drawing.Size(156, 24)
        Me.dateexpected.StyleController = Me.StyleController1
        Me.dateexpected.TabIndex = 3
        Me.dateexpected.TabStop = False
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(22, 135)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(106, 17)
        Me.LabelControl18.TabIndex = 27
        Me.LabelControl18.Text = "Date Expected"
        '
        'lookupvessels
        '
        Me.lookupvessels.EnterMoveNextControl = True
        Me.lookupvessels.Location = New System.Drawing.Point(776, 172)
        Me.lookupvessels.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupvessels.Name = "lookupvessels"
        Me.lookupvessels.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupvessels.Properties.Appearance.Options.UseFont = True
        Me.lookupvessels.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupvessels.Size = New System.Drawing.Size(371, 24)
        Me.lookupvessels.StyleController = Me.StyleController1
        Me.lookupvessels.TabIndex = 15
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(619, 172)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(112, 17)
        Me.LabelControl17.TabIndex = 25
        Me.LabelControl17.Text = "Name of Vessel"
        '
        'checkclosed
        '
        Me.checkclosed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.checkclosed.Enabled = False
        Me.checkclosed.Location = New System.Drawing.Point(1134, 41)
        Me.checkclosed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkclosed.Name = "checkclosed"
        Me.checkclosed.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkclosed.Properties.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.checkclosed.Properties.Appearance.Options.UseFont = True
        Me.checkclosed.Properties.Appearance.Options.UseForeColor = True
        Me.checkclosed.Properties.Caption = "This PO has been closed"
        Me.checkclosed.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkclosed.Size = New System.Drawing.Size(190, 22)
        Me.checkclosed.TabIndex = 2
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(23, 106)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(89, 17)
        Me.LabelControl16.TabIndex = 23
        Me.LabelControl16.Text = "Reference #"
        '
        'textreference
        '
        Me.textreference.EnterMoveNextControl = True
        Me.textreference.Location = New System.Drawing.Point(180, 103)
        Me.textreference.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textreference.Name = "textreference"
        Me.textreference.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textreference.Properties.Appearance.Options.UseFont = True
        Me.textreference.Size = New System.Drawing.Size(156, 23)
        Me.textreference.StyleController = Me.StyleController1
        Me.textreference.TabIndex = 2
        ConditionValidationRule32.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule32.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(textreference, ConditionValidationRule32)
        '
        'lookupcurrency
        '
        Me.lookupcurrency.EnterMoveNextControl = True
        Me.lookupcurrency.Location = New System.Drawing.Point(180, 265)
        Me.lookupcurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupcurrency.Name = "lookupcurrency"
        Me.lookupcurrency.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupcurrency.Properties.Appearance.Options.UseFont = True
        Me.lookupcurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupcurrency.Size = New System.Drawing.Size(371, 24)
        Me.lookupcurrency.StyleController = Me.StyleController1
        Me.lookupcurrency.TabIndex = 7
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(lookupcurrency, ConditionValidationRule11)
        '
        'textinsurancerate
        '
        Me.textinsurancerate.EnterMoveNextControl = True
        Me.textinsurancerate.Location = New System.Drawing.Point(180, 409)
        Me.textinsurancerate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textinsurancerate.Name = "textinsurancerate"
        Me.textinsurancerate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textinsurancerate.Properties.Appearance.Options.UseFont = True
        Me.textinsurancerate.Properties.Mask.EditMask = "c"
        Me.textinsurancerate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textinsurancerate.Size = New System.Drawing.Size(156, 24)
        Me.textinsurancerate.StyleController = Me.StyleController1
        Me.textinsurancerate.TabIndex = 11
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule10.ErrorText = "This value is not valid"
        ConditionValidationRule10.Value1 = 0
        Me.DxValidationProvider1.SetValidationRule(textinsurancerate, ConditionValidationRule10)
        '
        'textxchrate
        '
        Me.textxchrate.Location = New System.Drawing.Point(180, 345)
        Me.textxchrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textxchrate.Name = "textxchrate"
        Me.textxchrate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textxchrate.Properties.Appearance.Options.UseFont = True
        Me.textxchrate.Properties.ReadOnly = True
        Me.textxchrate.Size = New System.Drawing.Size(156, 24)
        Me.textxchrate.StyleController = Me.StyleController1
        Me.textxchrate.TabIndex = 9
        Me.textxchrate.TabStop = False
        '
        'textfreight
        '
        Me.textfreight.EnterMoveNextControl = True
        Me.textfreight.Location = New System.Drawing.Point(180, 375)
        Me.textfreight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textfreight.Name = "textfreight"
        Me.textfreight.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textfreight.Properties.Appearance.Options.UseFont = True
        Me.textfreight.Properties.Mask.EditMask = "c"
        Me.textfreight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textfreight.Size = New System.Drawing.Size(156, 24)
        Me.textfreight.StyleController = Me.StyleController1
        Me.textfreight.TabIndex = 10
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule12.ErrorText = "This value is not valid"
        ConditionValidationRule12.Value1 = 0
        Me.DxValidationProvider1.SetValidationRule(textfreight, ConditionValidationRule12)
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(23, 265)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(69, 17)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "Currency"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(23, 412)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(140, 17)
        Me.LabelControl8.TabIndex = 16
        Me.LabelControl8.Text = "Insurance Charges"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(23, 348)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(110, 17)
        Me.LabelControl6.TabIndex = 15
        Me.LabelControl6.Text = "Exchange Rate"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(619, 295)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(77, 17)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "Comments"
        '
        'lookupcountry
        '
        Me.lookupcountry.EnterMoveNextControl = True
        Me.lookupcountry.Location = New System.Drawing.Point(180, 203)
        Me.lookupcountry.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupcountry.Name = "lookupcountry"
        Me.lookupcountry.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupcountry.Properties.Appearance.Options.UseFont = True
        Me.lookupcountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupcountry.Size = New System.Drawing.Size(371, 24)
        Me.lookupcountry.StyleController = Me.StyleController1
        Me.lookupcountry.TabIndex = 5
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(lookupcountry, ConditionValidationRule13)
        '
        'LookUpSupplier
        '
        Me.LookUpSupplier.EnterMoveNextControl = True
        Me.LookUpSupplier.Location = New System.Drawing.Point(180, 172)
        Me.LookUpSupplier.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LookUpSupplier.Name = "LookUpSupplier"
        Me.LookUpSupplier.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpSupplier.Properties.Appearance.Options.UseFont = True
        Me.LookUpSupplier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpSupplier.Size = New System.Drawing.Size(371, 24)
        Me.LookUpSupplier.StyleController = Me.StyleController1
        Me.LookUpSupplier.TabIndex = 4
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(LookUpSupplier, ConditionValidationRule14)
        '
        'dateissued
        '
        Me.dateissued.EditValue = Nothing
        Me.dateissued.Location = New System.Drawing.Point(180, 68)
        Me.dateissued.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dateissued.Name = "dateissued"
        Me.dateissued.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateissued.Properties.Appearance.Options.UseFont = True
        Me.dateissued.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateissued.Properties.ReadOnly = True
        Me.dateissued.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.dateissued.Size = New System.Drawing.Size(156, 24)
        Me.dateissued.StyleController = Me.StyleController1
        Me.dateissued.TabIndex = 1
        Me.dateissued.TabStop = False
        '
        'textordernumber
        '
        Me.textordernumber.Location = New System.Drawing.Point(180, 37)
        Me.textordernumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textordernumber.Name = "textordernumber"
        Me.textordernumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textordernumber.Properties.Appearance.Options.UseFont = True
        Me.textordernumber.Properties.ReadOnly = True
        Me.textordernumber.Size = New System.Drawing.Size(156, 24)
        Me.textordernumber.StyleController = Me.StyleController1
        Me.textordernumber.TabIndex = 0
        Me.textordernumber.TabStop = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(23, 203)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(104, 17)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Imported from"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(23, 378)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(118, 17)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Freight Charges"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(23, 172)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(61, 17)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Supplier"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(23, 68)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(86, 17)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Date Issued"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(23, 37)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(118, 17)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Purchase Order"
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerTop})
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerTop
        '
        Me.hideContainerTop.Controls.Add(Me.PurchaseOrderPanels)
        Me.hideContainerTop.Controls.Add(Me.details)
        Me.hideContainerTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.hideContainerTop.Location = New System.Drawing.Point(0, 0)
        Me.hideContainerTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.hideContainerTop.Name = "hideContainerTop"
        Me.hideContainerTop.Size = New System.Drawing.Size(1366, 22)
        '
        'PurchaseOrderPanels
        '
        Me.PurchaseOrderPanels.Controls.Add(Me.DockPanel1_Container)
        Me.PurchaseOrderPanels.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.PurchaseOrderPanels.ID = New System.Guid("1c61e723-ee08-4e29-9672-038b01873da2")
        Me.PurchaseOrderPanels.Location = New System.Drawing.Point(0, 0)
        Me.PurchaseOrderPanels.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PurchaseOrderPanels.Name = "PurchaseOrderPanels"
        Me.PurchaseOrderPanels.Options.ShowAutoHideButton = False
        Me.PurchaseOrderPanels.Options.ShowCloseButton = False
        Me.PurchaseOrderPanels.Options.ShowMaximizeButton = False
        Me.PurchaseOrderPanels.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.PurchaseOrderPanels.SavedIndex = 0
        Me.PurchaseOrderPanels.Size = New System.Drawing.Size(1366, 1095)
        Me.PurchaseOrderPanels.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Top
        Me.PurchaseOrderPanels.Text = "Purchase Orders"
        Me.PurchaseOrderPanels.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.SimpleButton1)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl24)
        Me.DockPanel1_Container.Controls.Add(Me.GridControl2)
        Me.DockPanel1_Container.Controls.Add(Me.btnclear)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 31)
        Me.DockPanel1_Container.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1359, 1061)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(1069, 6)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(136, 33)
        Me.SimpleButton1.TabIndex = 4
        Me.SimpleButton1.Text = "Locate Orders"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(12, 14)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(313, 18)
        Me.LabelControl24.TabIndex = 3
        Me.LabelControl24.Text = "List of Purchase Orders that are currently active"
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Location = New System.Drawing.Point(8, 52)
        Me.GridControl2.MainView = Me.GridView3
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2, Me.RepositoryItemMemoEdit2})
        Me.GridControl2.Size = New System.Drawing.Size(1343, 677)
        Me.GridControl2.TabIndex = 2
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.Empty.BackColor = System.Drawing.Color.Snow
        Me.GridView3.Appearance.Empty.Options.UseBackColor = True
        Me.GridView3.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView3.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView3.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView3.Appearance.Row.Options.UseFont = True
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn8, Me.GridColumn16, Me.GridColumn18, Me.GridColumn7})
        Me.GridView3.GridControl = Me.GridControl2
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "P/O Number"
        Me.GridColumn1.FieldName = "order_number"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 93
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Issue Date"
        Me.GridColumn2.FieldName = "date_issued"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 103
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Reference #"
        Me.GridColumn3.FieldName = "reference"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 104
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Date Expected"
        Me.GridColumn4.FieldName = "expected_arrival"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 121
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Tpt. Vessel"
        Me.GridColumn5.FieldName = "expected_vessel"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 117
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Country"
        Me.GridColumn6.FieldName = "country_name"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 93
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Created By"
        Me.GridColumn8.FieldName = "username"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 6
        Me.GridColumn8.Width = 95
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Items"
        Me.GridColumn16.FieldName = "items"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 7
        Me.GridColumn16.Width = 59
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Comments / Details"
        Me.GridColumn18.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn18.FieldName = "comments"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 8
        Me.GridColumn18.Width = 277
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Closed"
        Me.GridColumn7.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn7.FieldName = "closed"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 9
        Me.GridColumn7.Width = 112
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'btnclear
        '
        Me.btnclear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnclear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclear.Appearance.Options.UseFont = True
        Me.btnclear.Location = New System.Drawing.Point(1212, 6)
        Me.btnclear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(136, 33)
        Me.btnclear.TabIndex = 0
        Me.btnclear.Text = "Close Panel"
        '
        'details
        '
        Me.details.Controls.Add(Me.ControlContainer1)
        Me.details.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.details.ID = New System.Guid("c0754b7a-4263-4612-b57e-b3705907f6a7")
        Me.details.Location = New System.Drawing.Point(0, 0)
        Me.details.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.details.Name = "details"
        Me.details.Options.ShowAutoHideButton = False
        Me.details.Options.ShowCloseButton = False
        Me.details.Options.ShowMaximizeButton = False
        Me.details.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.details.SavedIndex = 0
        Me.details.Size = New System.Drawing.Size(1366, 923)
        Me.details.Text = "Items / Details of the Purchase Order"
        Me.details.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'ControlContainer1
        '
        Me.ControlContainer1.Controls.Add(Me.btninclude)
        Me.ControlContainer1.Controls.Add(Me.BtnAttach)
        Me.ControlContainer1.Controls.Add(Me.btnhidedetails)
        Me.ControlContainer1.Controls.Add(Me.btnremove)
        Me.ControlContainer1.Controls.Add(Me.btnsaveall)
        Me.ControlContainer1.Controls.Add(Me.btnmodifyitems)
        Me.ControlContainer1.Controls.Add(Me.btnreceiveall)
        Me.ControlContainer1.Controls.Add(Me.btnsaveitem)
        Me.ControlContainer1.Controls.Add(Me.btnaddItem)
        Me.ControlContainer1.Controls.Add(Me.GroupControl3)
        Me.ControlContainer1.Controls.Add(Me.GroupControl1)
        Me.ControlContainer1.Location = New System.Drawing.Point(3, 31)
        Me.ControlContainer1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ControlContainer1.Name = "ControlContainer1"
        Me.ControlContainer1.Size = New System.Drawing.Size(1359, 889)
        Me.ControlContainer1.TabIndex = 0
        '
        'btninclude
        '
        Me.btninclude.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btninclude.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btninclude.Appearance.Options.UseFont = True
        Me.btninclude.Enabled = False
        Me.btninclude.Location = New System.Drawing.Point(752, 810)
        Me.btninclude.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btninclude.Name = "btninclude"
        Me.btninclude.Size = New System.Drawing.Size(117, 37)
        Me.btninclude.TabIndex = 34
        Me.btninclude.Text = "Include All"
        Me.btninclude.ToolTip = "Flag all items on this PO to be included on the entry"
        '
        'BtnAttach
        '
        Me.BtnAttach.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnAttach.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAttach.Appearance.Options.UseFont = True
        Me.BtnAttach.Enabled = False
        Me.BtnAttach.Location = New System.Drawing.Point(876, 810)
        Me.BtnAttach.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnAttach.Name = "BtnAttach"
        Me.BtnAttach.Size = New System.Drawing.Size(139, 37)
        Me.BtnAttach.TabIndex = 33
        Me.BtnAttach.TabStop = False
        Me.BtnAttach.Text = "Add items to Entry"
        Me.BtnAttach.ToolTip = "Attach the selected items to the current entry"
        '
        'btnhidedetails
        '
        Me.btnhidedetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnhidedetails.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnhidedetails.Appearance.Options.UseFont = True
        Me.btnhidedetails.Location = New System.Drawing.Point(1228, 810)
        Me.btnhidedetails.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnhidedetails.Name = "btnhidedetails"
        Me.btnhidedetails.Size = New System.Drawing.Size(117, 37)
        Me.btnhidedetails.TabIndex = 31
        Me.btnhidedetails.Text = "Clear Screen"
        Me.btnhidedetails.ToolTip = "Hide the current screen"
        '
        'btnremove
        '
        Me.btnremove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnremove.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnremove.Appearance.Options.UseFont = True
        Me.btnremove.Enabled = False
        Me.btnremove.Location = New System.Drawing.Point(258, 810)
        Me.btnremove.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnremove.Name = "btnremove"
        Me.btnremove.Size = New System.Drawing.Size(117, 37)
        Me.btnremove.TabIndex = 29
        Me.btnremove.Text = "Remove Item"
        Me.btnremove.ToolTip = "Remove item from the Purchase Item"
        '
        'btnsaveall
        '
        Me.btnsaveall.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsaveall.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsaveall.Appearance.Options.UseFont = True
        Me.btnsaveall.Enabled = False
        Me.btnsaveall.Location = New System.Drawing.Point(505, 810)
        Me.btnsaveall.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsaveall.Name = "btnsaveall"
        Me.btnsaveall.Size = New System.Drawing.Size(117, 37)
        Me.btnsaveall.TabIndex = 28
        Me.btnsaveall.Text = "Save Changes"
        Me.btnsaveall.ToolTip = "Update Order (Received = Ordered)"
        '
        'btnmodifyitems
        '
        Me.btnmodifyitems.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnmodifyitems.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmodifyitems.Appearance.Options.UseFont = True
        Me.btnmodifyitems.Enabled = False
        Me.btnmodifyitems.Location = New System.Drawing.Point(381, 810)
        Me.btnmodifyitems.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnmodifyitems.Name = "btnmodifyitems"
        Me.btnmodifyitems.Size = New System.Drawing.Size(117, 37)
        Me.btnmodifyitems.TabIndex = 27
        Me.btnmodifyitems.Text = "Modify Items"
        Me.btnmodifyitems.ToolTip = "Update Order (Received = Ordered)"
        '
        'btnreceiveall
        '
        Me.btnreceiveall.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnreceiveall.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnreceiveall.Appearance.Options.UseFont = True
        Me.btnreceiveall.Enabled = False
        Me.btnreceiveall.Location = New System.Drawing.Point(629, 810)
        Me.btnreceiveall.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnreceiveall.Name = "btnreceiveall"
        Me.btnreceiveall.Size = New System.Drawing.Size(117, 37)
        Me.btnreceiveall.TabIndex = 26
        Me.btnreceiveall.Text = "Receive All"
        Me.btnreceiveall.ToolTip = "Update Order (Received = Ordered)"
        '
        'btnsaveitem
        '
        Me.btnsaveitem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsaveitem.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsaveitem.Appearance.Options.UseFont = True
        Me.btnsaveitem.Enabled = False
        Me.btnsaveitem.Location = New System.Drawing.Point(136, 810)
        Me.btnsaveitem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsaveitem.Name = "btnsaveitem"
        Me.btnsaveitem.Size = New System.Drawing.Size(117, 37)
        Me.btnsaveitem.TabIndex = 24
        Me.btnsaveitem.Text = "Save Item"
        Me.btnsaveitem.ToolTip = "Save a line item on the purchase order"
        '
        'btnaddItem
        '
        Me.btnaddItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnaddItem.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnaddItem.Appearance.Options.UseFont = True
        Me.btnaddItem.Enabled = False
        Me.btnaddItem.Location = New System.Drawing.Point(10, 810)
        Me.btnaddItem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnaddItem.Name = "btnaddItem"
        Me.btnaddItem.Size = New System.Drawing.Size(117, 37)
        Me.btnaddItem.TabIndex = 23
        Me.btnaddItem.Text = "Add  Item"
        Me.btnaddItem.ToolTip = "Add a new item to the Purchase Order"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Controls.Add(Me.textitemdescription)
        Me.GroupControl3.Controls.Add(Me.LabelControl34)
        Me.GroupControl3.Controls.Add(Me.LabelControl33)
        Me.GroupControl3.Controls.Add(Me.textnetweight)
        Me.GroupControl3.Controls.Add(Me.textgrossweight)
        Me.GroupControl3.Controls.Add(Me.LabelControl32)
        Me.GroupControl3.Controls.Add(Me.lookuppackages)
        Me.GroupControl3.Controls.Add(Me.LabelControl31)
        Me.GroupControl3.Controls.Add(Me.LabelControl30)
        Me.GroupControl3.Controls.Add(Me.cbo_cat_agreements)
        Me.GroupControl3.Controls.Add(Me.memotariffdescription)
        Me.GroupControl3.Controls.Add(Me.textsupplDescription)
        Me.GroupControl3.Controls.Add(Me.textsuppl_weight_unit)
        Me.GroupControl3.Controls.Add(Me.LabelControl88)
        Me.GroupControl3.Controls.Add(Me.LabelControl89)
        Me.GroupControl3.Controls.Add(Me.textrptunits)
        Me.GroupControl3.Controls.Add(Me.LabelControl29)
        Me.GroupControl3.Controls.Add(Me.textrrdcalculationMode)
        Me.GroupControl3.Controls.Add(Me.textcalculationMode)
        Me.GroupControl3.Controls.Add(Me.textunit)
        Me.GroupControl3.Controls.Add(Me.lookuprrdtax)
        Me.GroupControl3.Controls.Add(Me.lookupexcisetax)
        Me.GroupControl3.Controls.Add(Me.LabelControl175)
        Me.GroupControl3.Controls.Add(Me.LabelControl60)
        Me.GroupControl3.Controls.Add(Me.LabelControl63)
        Me.GroupControl3.Controls.Add(Me.textidrate)
        Me.GroupControl3.Controls.Add(Me.textcifBase)
        Me.GroupControl3.Controls.Add(Me.textetrate)
        Me.GroupControl3.Controls.Add(Me.textgstrate)
        Me.GroupControl3.Controls.Add(Me.LabelControl62)
        Me.GroupControl3.Controls.Add(Me.LabelControl61)
        Me.GroupControl3.Controls.Add(Me.checkbonded)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.LabelControl14)
        Me.GroupControl3.Controls.Add(Me.LabelControl19)
        Me.GroupControl3.Controls.Add(Me.LabelControl13)
        Me.GroupControl3.Controls.Add(Me.LabelControl11)
        Me.GroupControl3.Controls.Add(Me.LabelControl12)
        Me.GroupControl3.Controls.Add(Me.textprice)
        Me.GroupControl3.Controls.Add(Me.textreceived)
        Me.GroupControl3.Controls.Add(Me.textquantity)
        Me.GroupControl3.Controls.Add(Me.texttariffnumber)
        Me.GroupControl3.Controls.Add(Me.MemoItemName)
        Me.GroupControl3.Controls.Add(Me.textstocknumber)
        Me.GroupControl3.Controls.Add(Me.LabelControl10)
        Me.GroupControl3.Location = New System.Drawing.Point(13, 417)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1335, 384)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Details of selected item"
        '
        'textitemdescription
        '
        Me.textitemdescription.Location = New System.Drawing.Point(124, 273)
        Me.textitemdescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textitemdescription.Name = "textitemdescription"
        Me.textitemdescription.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textitemdescription.Properties.Appearance.Options.UseFont = True
        Me.textitemdescription.Size = New System.Drawing.Size(381, 26)
        Me.textitemdescription.StyleController = Me.StyleController1
        Me.textitemdescription.TabIndex = 210
        ConditionValidationRule21.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule21.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(textitemdescription, ConditionValidationRule21)
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseForeColor = True
        Me.LabelControl34.Location = New System.Drawing.Point(24, 277)
        Me.LabelControl34.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl34.TabIndex = 209
        Me.LabelControl34.Text = "Item Desc."
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Appearance.Options.UseForeColor = True
        Me.LabelControl33.Location = New System.Drawing.Point(784, 148)
        Me.LabelControl33.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(49, 17)
        Me.LabelControl33.TabIndex = 208
        Me.LabelControl33.Text = "Net Wt."
        '
        'textnetweight
        '
        Me.textnetweight.Location = New System.Drawing.Point(849, 148)
        Me.textnetweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textnetweight.Name = "textnetweight"
        Me.textnetweight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textnetweight.Properties.Appearance.Options.UseFont = True
        Me.textnetweight.Size = New System.Drawing.Size(108, 25)
        Me.textnetweight.StyleController = Me.StyleController1
        Me.textnetweight.TabIndex = 9
        Me.textnetweight.TabStop = False
        '
        'textgrossweight
        '
        Me.textgrossweight.Location = New System.Drawing.Point(658, 148)
        Me.textgrossweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgrossweight.Name = "textgrossweight"
        Me.textgrossweight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgrossweight.Properties.Appearance.Options.UseFont = True
        Me.textgrossweight.Size = New System.Drawing.Size(108, 25)
        Me.textgrossweight.StyleController = Me.StyleController1
        Me.textgrossweight.TabIndex = 8
        Me.textgrossweight.TabStop = False
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseForeColor = True
        Me.LabelControl32.Location = New System.Drawing.Point(540, 148)
        Me.LabelControl32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl32.TabIndex = 205
        Me.LabelControl32.Text = "Gross Weight"
        '
        'lookuppackages
        '
        Me.lookuppackages.EnterMoveNextControl = True
        Me.lookuppackages.Location = New System.Drawing.Point(124, 308)
        Me.lookuppackages.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookuppackages.Name = "lookuppackages"
        Me.lookuppackages.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookuppackages.Properties.Appearance.Options.UseFont = True
        Me.lookuppackages.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookuppackages.Properties.NullText = ""
        Me.lookuppackages.Size = New System.Drawing.Size(381, 26)
        Me.lookuppackages.StyleController = Me.StyleController1
        Me.lookuppackages.TabIndex = 4
        Me.lookuppackages.ToolTip = "Trade Agreement Type"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseForeColor = True
        Me.LabelControl31.Location = New System.Drawing.Point(24, 308)
        Me.LabelControl31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(96, 17)
        Me.LabelControl31.TabIndex = 203
        Me.LabelControl31.Text = "Package Code"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseForeColor = True
        Me.LabelControl30.Location = New System.Drawing.Point(537, 185)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(118, 16)
        Me.LabelControl30.TabIndex = 202
        Me.LabelControl30.Text = "Trade Agreement"
        '
        'cbo_cat_agreements
        '
        Me.cbo_cat_agreements.EnterMoveNextControl = True
        Me.cbo_cat_agreements.Location = New System.Drawing.Point(658, 185)
        Me.cbo_cat_agreements.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_agreements.Name = "cbo_cat_agreements"
        Me.cbo_cat_agreements.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_agreements.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_agreements.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_agreements.Properties.NullText = ""
        Me.cbo_cat_agreements.Size = New System.Drawing.Size(301, 26)
        Me.cbo_cat_agreements.StyleController = Me.StyleController1
        Me.cbo_cat_agreements.TabIndex = 10
        Me.cbo_cat_agreements.ToolTip = "Trade Agreement Type"
        '
        'memotariffdescription
        '
        Me.memotariffdescription.Location = New System.Drawing.Point(124, 111)
        Me.memotariffdescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.memotariffdescription.Name = "memotariffdescription"
        Me.memotariffdescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.memotariffdescription.Properties.Appearance.Options.UseFont = True
        Me.memotariffdescription.Size = New System.Drawing.Size(381, 84)
        Me.memotariffdescription.StyleController = Me.StyleController1
        Me.memotariffdescription.TabIndex = 2
        ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule22.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(memotariffdescription, ConditionValidationRule22)
        '
        'textsupplDescription
        '
        Me.textsupplDescription.EnterMoveNextControl = True
        Me.textsupplDescription.Location = New System.Drawing.Point(658, 37)
        Me.textsupplDescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsupplDescription.Name = "textsupplDescription"
        Me.textsupplDescription.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsupplDescription.Properties.Appearance.Options.UseFont = True
        Me.textsupplDescription.Properties.ReadOnly = True
        Me.textsupplDescription.Size = New System.Drawing.Size(300, 26)
        Me.textsupplDescription.StyleController = Me.StyleController1
        Me.textsupplDescription.TabIndex = 5
        Me.textsupplDescription.ToolTip = "Supplementary description if required by the tariff"
        '
        'textsuppl_weight_unit
        '
        Me.textsuppl_weight_unit.EnterMoveNextControl = True
        Me.textsuppl_weight_unit.Location = New System.Drawing.Point(658, 74)
        Me.textsuppl_weight_unit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsuppl_weight_unit.Name = "textsuppl_weight_unit"
        Me.textsuppl_weight_unit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsuppl_weight_unit.Properties.Appearance.Options.UseFont = True
        Me.textsuppl_weight_unit.Properties.ReadOnly = True
        Me.textsuppl_weight_unit.Size = New System.Drawing.Size(300, 26)
        Me.textsuppl_weight_unit.StyleController = Me.StyleController1
        Me.textsuppl_weight_unit.TabIndex = 6
        Me.textsuppl_weight_unit.ToolTip = "Supplementary unit if required by the tariff"
        '
        'LabelControl88
        '
        Me.LabelControl88.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl88.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl88.Appearance.Options.UseFont = True
        Me.LabelControl88.Appearance.Options.UseForeColor = True
        Me.LabelControl88.Location = New System.Drawing.Point(540, 41)
        Me.LabelControl88.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl88.TabIndex = 198
        Me.LabelControl88.Text = "Suppl. Descrip."
        Me.LabelControl88.ToolTip = "Supplementary Description"
        '
        'LabelControl89
        '
        Me.LabelControl89.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl89.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl89.Appearance.Options.UseFont = True
        Me.LabelControl89.Appearance.Options.UseForeColor = True
        Me.LabelControl89.Location = New System.Drawing.Point(540, 74)
        Me.LabelControl89.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl89.TabIndex = 199
        Me.LabelControl89.Text = "Suppl. Unit"
        '
        'textrptunits
        '
        Me.textrptunits.Location = New System.Drawing.Point(658, 111)
        Me.textrptunits.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrptunits.Name = "textrptunits"
        Me.textrptunits.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrptunits.Properties.Appearance.Options.UseFont = True
        Me.textrptunits.Properties.ReadOnly = True
        Me.textrptunits.Size = New System.Drawing.Size(108, 26)
        Me.textrptunits.StyleController = Me.StyleController1
        Me.textrptunits.TabIndex = 7
        Me.textrptunits.TabStop = False
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseForeColor = True
        Me.LabelControl29.Location = New System.Drawing.Point(540, 111)
        Me.LabelControl29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(73, 17)
        Me.LabelControl29.TabIndex = 193
        Me.LabelControl29.Text = "Report Unit"
        '
        'textrrdcalculationMode
        '
        Me.textrrdcalculationMode.Location = New System.Drawing.Point(1270, 74)
        Me.textrrdcalculationMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrrdcalculationMode.Name = "textrrdcalculationMode"
        Me.textrrdcalculationMode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrrdcalculationMode.Properties.Appearance.Options.UseFont = True
        Me.textrrdcalculationMode.Properties.ReadOnly = True
        Me.textrrdcalculationMode.Size = New System.Drawing.Size(52, 26)
        Me.textrrdcalculationMode.StyleController = Me.StyleController1
        Me.textrrdcalculationMode.TabIndex = 192
        Me.textrrdcalculationMode.TabStop = False
        '
        'textcalculationMode
        '
        Me.textcalculationMode.Location = New System.Drawing.Point(1270, 37)
        Me.textcalculationMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcalculationMode.Name = "textcalculationMode"
        Me.textcalculationMode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcalculationMode.Properties.Appearance.Options.UseFont = True
        Me.textcalculationMode.Properties.ReadOnly = True
        Me.textcalculationMode.Size = New System.Drawing.Size(52, 26)
        Me.textcalculationMode.StyleController = Me.StyleController1
        Me.textcalculationMode.TabIndex = 189
        Me.textcalculationMode.TabStop = False
        '
        'textunit
        '
        Me.textunit.Location = New System.Drawing.Point(1270, 148)
        Me.textunit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textunit.Name = "textunit"
        Me.textunit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textunit.Properties.Appearance.Options.UseFont = True
        Me.textunit.Properties.ReadOnly = True
        Me.textunit.Size = New System.Drawing.Size(51, 23)
        Me.textunit.StyleController = Me.StyleController1
        Me.textunit.TabIndex = 191
        Me.textunit.TabStop = False
        '
        'lookuprrdtax
        '
        Me.lookuprrdtax.Location = New System.Drawing.Point(1039, 74)
        Me.lookuprrdtax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookuprrdtax.Name = "lookuprrdtax"
        Me.lookuprrdtax.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lookuprrdtax.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookuprrdtax.Properties.Appearance.Options.UseBackColor = True
        Me.lookuprrdtax.Properties.Appearance.Options.UseFont = True
        Me.lookuprrdtax.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookuprrdtax.Properties.NullText = ""
        Me.lookuprrdtax.Properties.ReadOnly = True
        Me.lookuprrdtax.Size = New System.Drawing.Size(224, 26)
        Me.lookuprrdtax.TabIndex = 177
        '
        'lookupexcisetax
        '
        Me.lookupexcisetax.Location = New System.Drawing.Point(1039, 185)
        Me.lookupexcisetax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupexcisetax.Name = "lookupexcisetax"
        Me.lookupexcisetax.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lookupexcisetax.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupexcisetax.Properties.Appearance.Options.UseBackColor = True
        Me.lookupexcisetax.Properties.Appearance.Options.UseFont = True
        Me.lookupexcisetax.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupexcisetax.Properties.NullText = ""
        Me.lookupexcisetax.Properties.ReadOnly = True
        Me.lookupexcisetax.Size = New System.Drawing.Size(224, 26)
        Me.lookupexcisetax.TabIndex = 180
        '
        'LabelControl175
        '
        Me.LabelControl175.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl175.Appearance.Options.UseFont = True
        Me.LabelControl175.Location = New System.Drawing.Point(999, 185)
        Me.LabelControl175.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl175.Name = "LabelControl175"
        Me.LabelControl175.Size = New System.Drawing.Size(25, 17)
        Me.LabelControl175.TabIndex = 186
        Me.LabelControl175.Text = "EXC"
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl60.Appearance.Options.UseFont = True
        Me.LabelControl60.Location = New System.Drawing.Point(999, 37)
        Me.LabelControl60.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(14, 17)
        Me.LabelControl60.TabIndex = 181
        Me.LabelControl60.Text = "ID"
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl63.Appearance.Options.UseFont = True
        Me.LabelControl63.Location = New System.Drawing.Point(999, 74)
        Me.LabelControl63.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(28, 17)
        Me.LabelControl63.TabIndex = 182
        Me.LabelControl63.Text = "RRD"
        '
        'textidrate
        '
        Me.textidrate.Location = New System.Drawing.Point(1206, 37)
        Me.textidrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textidrate.Name = "textidrate"
        Me.textidrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textidrate.Properties.Appearance.Options.UseFont = True
        Me.textidrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textidrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.textidrate.Properties.ReadOnly = True
        Me.textidrate.Size = New System.Drawing.Size(57, 26)
        Me.textidrate.StyleController = Me.StyleController1
        Me.textidrate.TabIndex = 183
        Me.textidrate.TabStop = False
        '
        'textcifBase
        '
        Me.textcifBase.Location = New System.Drawing.Point(1039, 37)
        Me.textcifBase.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcifBase.Name = "textcifBase"
        Me.textcifBase.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcifBase.Properties.Appearance.Options.UseFont = True
        Me.textcifBase.Properties.Appearance.Options.UseTextOptions = True
        Me.textcifBase.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textcifBase.Properties.Mask.EditMask = "c2"
        Me.textcifBase.Properties.ReadOnly = True
        Me.textcifBase.Size = New System.Drawing.Size(168, 26)
        Me.textcifBase.StyleController = Me.StyleController1
        Me.textcifBase.TabIndex = 176
        Me.textcifBase.TabStop = False
        '
        'textetrate
        '
        Me.textetrate.Location = New System.Drawing.Point(1206, 111)
        Me.textetrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textetrate.Name = "textetrate"
        Me.textetrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textetrate.Properties.Appearance.Options.UseFont = True
        Me.textetrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textetrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.textetrate.Properties.ReadOnly = True
        Me.textetrate.Size = New System.Drawing.Size(57, 26)
        Me.textetrate.StyleController = Me.StyleController1
        Me.textetrate.TabIndex = 185
        Me.textetrate.TabStop = False
        '
        'textgstrate
        '
        Me.textgstrate.Location = New System.Drawing.Point(1206, 148)
        Me.textgstrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgstrate.Name = "textgstrate"
        Me.textgstrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgstrate.Properties.Appearance.Options.UseFont = True
        Me.textgstrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textgstrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.textgstrate.Properties.ReadOnly = True
        Me.textgstrate.Size = New System.Drawing.Size(57, 25)
        Me.textgstrate.StyleController = Me.StyleController1
        Me.textgstrate.TabIndex = 184
        Me.textgstrate.TabStop = False
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.Appearance.Options.UseFont = True
        Me.LabelControl62.Location = New System.Drawing.Point(999, 111)
        Me.LabelControl62.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(25, 17)
        Me.LabelControl62.TabIndex = 178
        Me.LabelControl62.Text = "ENV"
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Location = New System.Drawing.Point(999, 148)
        Me.LabelControl61.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(25, 17)
        Me.LabelControl61.TabIndex = 179
        Me.LabelControl61.Text = "GST"
        '
        'checkbonded
        '
        Me.checkbonded.Location = New System.Drawing.Point(538, 309)
        Me.checkbonded.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkbonded.Name = "checkbonded"
        Me.checkbonded.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkbonded.Properties.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.checkbonded.Properties.Appearance.Options.UseFont = True
        Me.checkbonded.Properties.Appearance.Options.UseForeColor = True
        Me.checkbonded.Properties.Caption = "Bond after Approval"
        Me.checkbonded.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkbonded.Size = New System.Drawing.Size(229, 24)
        Me.checkbonded.TabIndex = 29
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(784, 258)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(66, 17)
        Me.LabelControl15.TabIndex = 28
        Me.LabelControl15.Text = "Qty.  Rcd."
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(540, 258)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(87, 17)
        Me.LabelControl14.TabIndex = 27
        Me.LabelControl14.Text = "Quantity Ord."
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(540, 222)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(63, 17)
        Me.LabelControl19.TabIndex = 26
        Me.LabelControl19.Text = "Unit Price"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(24, 134)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(76, 17)
        Me.LabelControl13.TabIndex = 25
        Me.LabelControl13.Text = "Tariff Desc."
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(28, 222)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(75, 17)
        Me.LabelControl11.TabIndex = 24
        Me.LabelControl11.Text = "Item Name "
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(24, 74)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl12.TabIndex = 23
        Me.LabelControl12.Text = "Tariff #"
        '
        'textprice
        '
        Me.textprice.Location = New System.Drawing.Point(658, 222)
        Me.textprice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textprice.Name = "textprice"
        Me.textprice.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textprice.Properties.Appearance.Options.UseFont = True
        Me.textprice.Properties.Mask.EditMask = "c"
        Me.textprice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textprice.Size = New System.Drawing.Size(108, 26)
        Me.textprice.StyleController = Me.StyleController1
        Me.textprice.TabIndex = 11
        ConditionValidationRule23.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule23.ErrorText = "This value is not valid"
        ConditionValidationRule23.Value1 = 0
        Me.DxValidationProvider1.SetValidationRule(textprice, ConditionValidationRule23)
        '
        'textreceived
        '
        Me.textreceived.Location = New System.Drawing.Point(850, 258)
        Me.textreceived.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textreceived.Name = "textreceived"
        Me.textreceived.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textreceived.Properties.Appearance.Options.UseFont = True
        Me.textreceived.Size = New System.Drawing.Size(108, 26)
        Me.textreceived.StyleController = Me.StyleController1
        Me.textreceived.TabIndex = 13
        ConditionValidationRule24.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule24.ErrorText = "This value is not valid"
        ConditionValidationRule24.Value1 = 0
        Me.DxValidationProvider1.SetValidationRule(textreceived, ConditionValidationRule24)
        '
        'textquantity
        '
        Me.textquantity.Location = New System.Drawing.Point(658, 258)
        Me.textquantity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textquantity.Name = "textquantity"
        Me.textquantity.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textquantity.Properties.Appearance.Options.UseFont = True
        Me.textquantity.Properties.Mask.EditMask = "n0"
        Me.textquantity.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textquantity.Size = New System.Drawing.Size(108, 26)
        Me.textquantity.StyleController = Me.StyleController1
        Me.textquantity.TabIndex = 12
        ConditionValidationRule25.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule25.ErrorText = "This value is not valid"
        ConditionValidationRule25.Value1 = 0
        Me.DxValidationProvider1.SetValidationRule(textquantity, ConditionValidationRule25)
        '
        'texttariffnumber
        '
        Me.texttariffnumber.Location = New System.Drawing.Point(124, 74)
        Me.texttariffnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttariffnumber.Name = "texttariffnumber"
        Me.texttariffnumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttariffnumber.Properties.Appearance.Options.UseFont = True
        Me.texttariffnumber.Size = New System.Drawing.Size(381, 26)
        Me.texttariffnumber.StyleController = Me.StyleController1
        Me.texttariffnumber.TabIndex = 1
        ConditionValidationRule26.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule26.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(texttariffnumber, ConditionValidationRule26)
        '
        'MemoItemName
        '
        Me.MemoItemName.Location = New System.Drawing.Point(124, 203)
        Me.MemoItemName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MemoItemName.Name = "MemoItemName"
        Me.MemoItemName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MemoItemName.Properties.Appearance.Options.UseFont = True
        Me.MemoItemName.Size = New System.Drawing.Size(381, 63)
        Me.MemoItemName.StyleController = Me.StyleController1
        Me.MemoItemName.TabIndex = 3
        ConditionValidationRule27.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule27.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(MemoItemName, ConditionValidationRule27)
        '
        'textstocknumber
        '
        Me.textstocknumber.Location = New System.Drawing.Point(124, 37)
        Me.textstocknumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textstocknumber.Name = "textstocknumber"
        Me.textstocknumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textstocknumber.Properties.Appearance.Options.UseFont = True
        Me.textstocknumber.Size = New System.Drawing.Size(381, 26)
        Me.textstocknumber.StyleController = Me.StyleController1
        Me.textstocknumber.TabIndex = 0
        ConditionValidationRule28.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule28.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(textstocknumber, ConditionValidationRule28)
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(24, 37)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(49, 17)
        Me.LabelControl10.TabIndex = 10
        Me.LabelControl10.Text = "Stock #"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(10, 5)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1337, 400)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Items included on Purchase Order"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Location = New System.Drawing.Point(2, 22)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit3, Me.RepositoryPackages})
        Me.GridControl1.Size = New System.Drawing.Size(1333, 376)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.Snow
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.Snow
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn13, Me.GridColumn10, Me.GridColumn11, Me.GridColumn17, Me.GridColumn12, Me.GridColumn14, Me.GridColumn15, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23})
        StyleFormatCondition11.Appearance.BackColor = System.Drawing.Color.PaleGreen
        StyleFormatCondition11.Appearance.Options.UseBackColor = True
        StyleFormatCondition11.Column = Me.GridColumn11
        StyleFormatCondition11.Condition = DevExpress.XtraGrid.FormatConditionEnum.GreaterOrEqual
        StyleFormatCondition11.Value1 = 0
        StyleFormatCondition12.Appearance.BackColor = System.Drawing.Color.PaleGreen
        StyleFormatCondition12.Appearance.Options.UseBackColor = True
        StyleFormatCondition12.Column = Me.GridColumn12
        StyleFormatCondition12.Condition = DevExpress.XtraGrid.FormatConditionEnum.GreaterOrEqual
        StyleFormatCondition12.Value1 = 0
        StyleFormatCondition13.Appearance.BackColor = System.Drawing.Color.PaleGreen
        StyleFormatCondition13.Appearance.Options.UseBackColor = True
        StyleFormatCondition13.Column = Me.GridColumn17
        StyleFormatCondition13.Condition = DevExpress.XtraGrid.FormatConditionEnum.GreaterOrEqual
        StyleFormatCondition13.Value1 = 0
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition11, StyleFormatCondition12, StyleFormatCondition13})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Stock No."
        Me.GridColumn9.FieldName = "stock_no"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        Me.GridColumn9.Width = 140
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Item Name / Description"
        Me.GridColumn13.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.GridColumn13.FieldName = "item_name"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 1
        Me.GridColumn13.Width = 393
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Tariff No."
        Me.GridColumn10.FieldName = "tariff_no"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        Me.GridColumn10.Width = 121
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Line Number"
        Me.GridColumn14.FieldName = "line_no"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Include"
        Me.GridColumn15.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn15.FieldName = "include"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 7
        Me.GridColumn15.Width = 82
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "To Bond"
        Me.GridColumn19.ColumnEdit = Me.RepositoryItemCheckEdit3
        Me.GridColumn19.FieldName = "bonded"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 8
        Me.GridColumn19.Width = 102
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemCheckEdit3.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit3.ValueUnchecked = "N"
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Package Type"
        Me.GridColumn20.ColumnEdit = Me.RepositoryPackages
        Me.GridColumn20.FieldName = "package_code"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 4
        Me.GridColumn20.Width = 119
        '
        'RepositoryPackages
        '
        Me.RepositoryPackages.AutoHeight = False
        Me.RepositoryPackages.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryPackages.Name = "RepositoryPackages"
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "GridColumn21"
        Me.GridColumn21.FieldName = "agreement_code"
        Me.GridColumn21.Name = "GridColumn21"
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "GridColumn22"
        Me.GridColumn22.FieldName = "gross_weight"
        Me.GridColumn22.Name = "GridColumn22"
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "GridColumn23"
        Me.GridColumn23.FieldName = "net_weight"
        Me.GridColumn23.Name = "GridColumn23"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        '
        'FormPurchaseOrders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1366, 745)
        Me.Controls.Add(Me.GroupOrderHeader)
        Me.Controls.Add(Me.hideContainerTop)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormPurchaseOrders"
        Me.Tag = "PURCHASE"
        Me.Text = "Purchase Orders"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GroupOrderHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupOrderHeader.ResumeLayout(False)
        Me.GroupOrderHeader.PerformLayout()
        CType(Me.cbo_cat_regimes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textothercharges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcalculatedratio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textdrayagerate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memocomments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textdocumentnumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_document_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textinvoicenumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboagreement.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateexpected.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateexpected.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupvessels.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkclosed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textreference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupcurrency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textinsurancerate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textxchrate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textfreight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupcountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpSupplier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateissued.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateissued.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textordernumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerTop.ResumeLayout(False)
        Me.PurchaseOrderPanels.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel1_Container.PerformLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.details.ResumeLayout(False)
        Me.ControlContainer1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.textitemdescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textnetweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textgrossweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookuppackages.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_agreements.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memotariffdescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textsupplDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textsuppl_weight_unit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textrptunits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textrrdcalculationMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcalculationMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textunit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookuprrdtax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupexcisetax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textidrate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcifBase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textetrate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textgstrate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.checkbonded.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textprice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textreceived.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textquantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texttariffnumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoItemName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textstocknumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryPackages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
