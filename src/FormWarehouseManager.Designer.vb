Partial Class FormWarehouseManager
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton
        Me.btnnew = New DevExpress.XtraEditors.SimpleButton
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerTop = New DevExpress.XtraBars.Docking.AutoHideContainer
        Me.ItemsPanel = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer
        Me.btnextract = New DevExpress.XtraEditors.SimpleButton
        Me.btnExportWse = New DevExpress.XtraEditors.SimpleButton
        Me.LabelDisplayMode = New DevExpress.XtraEditors.LabelControl
        Me.btnRefreshWse = New DevExpress.XtraEditors.SimpleButton
        Me.textSearchStkNo = New DevExpress.XtraEditors.TextEdit
        Me.btnDisplayLedger = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl
        Me.btnunconfirmed = New DevExpress.XtraEditors.SimpleButton
        Me.btnconfirmed = New DevExpress.XtraEditors.SimpleButton
        Me.btnhide = New DevExpress.XtraEditors.SimpleButton
        Me.griditems = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.InventoryPanel = New DevExpress.XtraBars.Docking.DockPanel
        Me.ControlContainer1 = New DevExpress.XtraBars.Docking.ControlContainer
        Me.btnclear = New DevExpress.XtraEditors.SimpleButton
        Me.btndisplayitems = New DevExpress.XtraEditors.SimpleButton
        Me.lookupwarehouses = New DevExpress.XtraEditors.LookUpEdit
        Me.lookupdepartments = New DevExpress.XtraEditors.LookUpEdit
        Me.textsearchitemname = New DevExpress.XtraEditors.TextEdit
        Me.textsearchstock = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.btnhideinventory = New DevExpress.XtraEditors.SimpleButton
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton
        Me.btnattach = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.textalternate = New DevExpress.XtraEditors.TextEdit
        Me.StyleController1 = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl
        Me.textagreement = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl
        Me.TextDocument = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl
        Me.TextContainer = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl
        Me.textofficecode = New DevExpress.XtraEditors.TextEdit
        Me.LabelOverCommited = New DevExpress.XtraEditors.LabelControl
        Me.LabelQtyOutError = New DevExpress.XtraEditors.LabelControl
        Me.btnconfirmation = New DevExpress.XtraEditors.SimpleButton
        Me.dropdownreports = New DevExpress.XtraEditors.DropDownButton
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl
        Me.TextCommitted = New DevExpress.XtraEditors.TextEdit
        Me.checkvin = New DevExpress.XtraEditors.CheckEdit
        Me.textitemdescription = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl
        Me.textbalance = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl
        Me.lookupsupplier = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl
        Me.textbondingnumber = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl
        Me.textquantity = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl
        Me.lookupBondedWhouse = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl
        Me.dateinvoicedate = New DevExpress.XtraEditors.DateEdit
        Me.textquantityout = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.texteccode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.textcalculationmode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.textfreightcharges = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.textlicencenumber = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.textinvoicepage = New DevExpress.XtraEditors.TextEdit
        Me.textinvoicenumber = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.textentrygroup = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.textentrycode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.lookupprocedures = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.lookupcpc = New DevExpress.XtraEditors.LookUpEdit
        Me.lookupregimes = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.textdiscount = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.textadditionalcharges = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.lookupcountry = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.texttariffnumber = New DevExpress.XtraEditors.TextEdit
        Me.textassessmentdate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.textassessmentnumber = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.lookuppackages = New DevExpress.XtraEditors.LookUpEdit
        Me.textentryno = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.textitemname = New DevExpress.XtraEditors.TextEdit
        Me.textrrd = New DevExpress.XtraEditors.TextEdit
        Me.textenvironmental = New DevExpress.XtraEditors.TextEdit
        Me.textgst = New DevExpress.XtraEditors.TextEdit
        Me.textimport = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl91 = New DevExpress.XtraEditors.LabelControl
        Me.textrrdexemptrate = New DevExpress.XtraEditors.TextEdit
        Me.textetexemptrate = New DevExpress.XtraEditors.TextEdit
        Me.textgstexemptrate = New DevExpress.XtraEditors.TextEdit
        Me.textidexemptrate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl75 = New DevExpress.XtraEditors.LabelControl
        Me.textrrdrate = New DevExpress.XtraEditors.TextEdit
        Me.textetrate = New DevExpress.XtraEditors.TextEdit
        Me.textgstrate = New DevExpress.XtraEditors.TextEdit
        Me.textidrate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl
        Me.textitemfob = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl94 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl89 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl88 = New DevExpress.XtraEditors.LabelControl
        Me.textsupplementaryqty = New DevExpress.XtraEditors.TextEdit
        Me.textsuppl_weight_unit = New DevExpress.XtraEditors.TextEdit
        Me.textsupplDescription = New DevExpress.XtraEditors.TextEdit
        Me.textsupplWeight = New DevExpress.XtraEditors.TextEdit
        Me.textnetweight = New DevExpress.XtraEditors.TextEdit
        Me.textgrossweight = New DevExpress.XtraEditors.TextEdit
        Me.textitemcost = New DevExpress.XtraEditors.TextEdit
        Me.textExchangeRate = New DevExpress.XtraEditors.TextEdit
        Me.lookupcurrency = New DevExpress.XtraEditors.LookUpEdit
        Me.textrepacking = New DevExpress.XtraEditors.TextEdit
        Me.textinvoicequantity = New DevExpress.XtraEditors.TextEdit
        Me.textstocknumber = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl
        Me.textvehicleprice = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl
        Me.textvehiclebill = New DevExpress.XtraEditors.TextEdit
        Me.textvehiclevin = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl66 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl
        Me.textvehiclemake = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl67 = New DevExpress.XtraEditors.LabelControl
        Me.textvehiclecolor = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl84 = New DevExpress.XtraEditors.LabelControl
        Me.textvehicleLicense = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl69 = New DevExpress.XtraEditors.LabelControl
        Me.textvehicleyear = New DevExpress.XtraEditors.TextEdit
        Me.textvehiclepaxCapacity = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl83 = New DevExpress.XtraEditors.LabelControl
        Me.textvehicleengine = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl82 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl73 = New DevExpress.XtraEditors.LabelControl
        Me.textvehicleClass = New DevExpress.XtraEditors.TextEdit
        Me.textvehiclemileage = New DevExpress.XtraEditors.TextEdit
        Me.textvehicleEngCapacity = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl72 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl71 = New DevExpress.XtraEditors.LabelControl
        Me.textvehiclegvw = New DevExpress.XtraEditors.TextEdit
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.PrintingSystem1 = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerTop.SuspendLayout()
        Me.ItemsPanel.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.textSearchStkNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.griditems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InventoryPanel.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.lookupwarehouses.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupdepartments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsearchitemname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsearchstock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.textalternate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textagreement.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextDocument.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextContainer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textofficecode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextCommitted.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkvin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textitemdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textbalance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupsupplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textbondingnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textquantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupBondedWhouse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateinvoicedate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateinvoicedate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textquantityout.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texteccode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcalculationmode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textfreightcharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textlicencenumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinvoicepage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinvoicenumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentrygroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentrycode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupprocedures.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupcpc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupregimes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdiscount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textadditionalcharges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupcountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttariffnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textassessmentdate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textassessmentnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookuppackages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentryno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textitemname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrrd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textenvironmental.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textimport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrrdexemptrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textetexemptrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgstexemptrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textidexemptrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrrdrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textetrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgstrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textidrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textitemfob.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplementaryqty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsuppl_weight_unit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textnetweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgrossweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textitemcost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textExchangeRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupcurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrepacking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinvoicequantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textstocknumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.textvehicleprice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvehiclebill.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvehiclevin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvehiclemake.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvehiclecolor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvehicleLicense.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvehicleyear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvehiclepaxCapacity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvehicleengine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvehicleClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvehiclemileage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvehicleEngCapacity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvehiclegvw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintingSystem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn36
        '
        Me.GridColumn36.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn36.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn36.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn36.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn36.Caption = "PkgType"
        Me.GridColumn36.FieldName = "package_code"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 3
        Me.GridColumn36.Width = 48
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnexit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.Appearance.Options.UseFont = True
        Me.btnexit.Location = New System.Drawing.Point(874, 623)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(104, 37)
        Me.btnexit.TabIndex = 2
        Me.btnexit.Text = "Exit"
        Me.btnexit.ToolTip = "Exit the Warehouse Manager Module"
        '
        'btnnew
        '
        Me.btnnew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnnew.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.Appearance.Options.UseFont = True
        Me.btnnew.Location = New System.Drawing.Point(1059, 621)
        Me.btnnew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(62, 37)
        Me.btnnew.TabIndex = 3
        Me.btnnew.Text = "New Item"
        Me.btnnew.ToolTip = "Add a new item manually to the warehouse ledger"
        Me.btnnew.Visible = False
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerTop})
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerTop
        '
        Me.hideContainerTop.Controls.Add(Me.ItemsPanel)
        Me.hideContainerTop.Controls.Add(Me.InventoryPanel)
        Me.hideContainerTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.hideContainerTop.Location = New System.Drawing.Point(0, 0)
        Me.hideContainerTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.hideContainerTop.Name = "hideContainerTop"
        Me.hideContainerTop.Size = New System.Drawing.Size(1256, 22)
        '
        'ItemsPanel
        '
        Me.ItemsPanel.Controls.Add(Me.DockPanel1_Container)
        Me.ItemsPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.ItemsPanel.ID = New System.Guid("b59898f1-4343-421a-b86d-2a0adeb13747")
        Me.ItemsPanel.Location = New System.Drawing.Point(0, 0)
        Me.ItemsPanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ItemsPanel.Name = "ItemsPanel"
        Me.ItemsPanel.Options.ShowAutoHideButton = False
        Me.ItemsPanel.Options.ShowCloseButton = False
        Me.ItemsPanel.Options.ShowMaximizeButton = False
        Me.ItemsPanel.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.ItemsPanel.SavedIndex = 0
        Me.ItemsPanel.Size = New System.Drawing.Size(1256, 799)
        Me.ItemsPanel.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Top
        Me.ItemsPanel.Text = "Bonded Warehouse Stock"
        Me.ItemsPanel.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.btnextract)
        Me.DockPanel1_Container.Controls.Add(Me.btnExportWse)
        Me.DockPanel1_Container.Controls.Add(Me.LabelDisplayMode)
        Me.DockPanel1_Container.Controls.Add(Me.btnRefreshWse)
        Me.DockPanel1_Container.Controls.Add(Me.textSearchStkNo)
        Me.DockPanel1_Container.Controls.Add(Me.btnDisplayLedger)
        Me.DockPanel1_Container.Controls.Add(Me.LabelControl42)
        Me.DockPanel1_Container.Controls.Add(Me.btnunconfirmed)
        Me.DockPanel1_Container.Controls.Add(Me.btnconfirmed)
        Me.DockPanel1_Container.Controls.Add(Me.btnhide)
        Me.DockPanel1_Container.Controls.Add(Me.griditems)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 25)
        Me.DockPanel1_Container.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1250, 771)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'btnextract
        '
        Me.btnextract.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnextract.Appearance.Options.UseFont = True
        Me.btnextract.Enabled = False
        Me.btnextract.Location = New System.Drawing.Point(534, 9)
        Me.btnextract.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnextract.Name = "btnextract"
        Me.btnextract.Size = New System.Drawing.Size(146, 37)
        Me.btnextract.TabIndex = 11
        Me.btnextract.Text = "Extract Data"
        Me.btnextract.ToolTip = "Display items with a balance in bond"
        '
        'btnExportWse
        '
        Me.btnExportWse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportWse.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportWse.Appearance.Options.UseFont = True
        Me.btnExportWse.Location = New System.Drawing.Point(938, 6)
        Me.btnExportWse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnExportWse.Name = "btnExportWse"
        Me.btnExportWse.Size = New System.Drawing.Size(146, 37)
        Me.btnExportWse.TabIndex = 10
        Me.btnExportWse.Text = "Export to Excel"
        '
        'LabelDisplayMode
        '
        Me.LabelDisplayMode.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDisplayMode.Appearance.Options.UseFont = True
        Me.LabelDisplayMode.Location = New System.Drawing.Point(821, 31)
        Me.LabelDisplayMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelDisplayMode.Name = "LabelDisplayMode"
        Me.LabelDisplayMode.Size = New System.Drawing.Size(114, 18)
        Me.LabelDisplayMode.TabIndex = 9
        Me.LabelDisplayMode.Text = "Warehouse Stock"
        '
        'btnRefreshWse
        '
        Me.btnRefreshWse.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefreshWse.Appearance.Options.UseFont = True
        Me.btnRefreshWse.Location = New System.Drawing.Point(230, 8)
        Me.btnRefreshWse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnRefreshWse.Name = "btnRefreshWse"
        Me.btnRefreshWse.Size = New System.Drawing.Size(146, 37)
        Me.btnRefreshWse.TabIndex = 8
        Me.btnRefreshWse.Text = "Display W/Balances"
        Me.btnRefreshWse.ToolTip = "Display items with a balance in bond"
        '
        'textSearchStkNo
        '
        Me.textSearchStkNo.EditValue = ""
        Me.textSearchStkNo.Location = New System.Drawing.Point(19, 17)
        Me.textSearchStkNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textSearchStkNo.Name = "textSearchStkNo"
        Me.textSearchStkNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textSearchStkNo.Properties.Appearance.Options.UseFont = True
        Me.textSearchStkNo.Size = New System.Drawing.Size(196, 26)
        Me.textSearchStkNo.TabIndex = 7
        Me.textSearchStkNo.ToolTip = "Enter the name or the IP Address of server where the database resides"
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textSearchStkNo, ConditionValidationRule1)
        '
        'btnDisplayLedger
        '
        Me.btnDisplayLedger.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDisplayLedger.Appearance.Options.UseFont = True
        Me.btnDisplayLedger.Location = New System.Drawing.Point(382, 9)
        Me.btnDisplayLedger.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDisplayLedger.Name = "btnDisplayLedger"
        Me.btnDisplayLedger.Size = New System.Drawing.Size(146, 37)
        Me.btnDisplayLedger.TabIndex = 6
        Me.btnDisplayLedger.Text = "Display all"
        Me.btnDisplayLedger.ToolTip = "Display  all entries  that have been received by warehouse"
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Location = New System.Drawing.Point(814, 4)
        Me.LabelControl42.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(270, 18)
        Me.LabelControl42.TabIndex = 5
        Me.LabelControl42.Text = "Confirmed Items are displayed by default"
        Me.LabelControl42.Visible = False
        '
        'btnunconfirmed
        '
        Me.btnunconfirmed.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnunconfirmed.Appearance.Options.UseFont = True
        Me.btnunconfirmed.Enabled = False
        Me.btnunconfirmed.Location = New System.Drawing.Point(817, 11)
        Me.btnunconfirmed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnunconfirmed.Name = "btnunconfirmed"
        Me.btnunconfirmed.Size = New System.Drawing.Size(28, 37)
        Me.btnunconfirmed.TabIndex = 4
        Me.btnunconfirmed.Text = "Unconfirmed Items"
        Me.btnunconfirmed.ToolTip = "Display Items that have not been received by the warehouse"
        Me.btnunconfirmed.Visible = False
        '
        'btnconfirmed
        '
        Me.btnconfirmed.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnconfirmed.Appearance.Options.UseFont = True
        Me.btnconfirmed.Enabled = False
        Me.btnconfirmed.Location = New System.Drawing.Point(764, 11)
        Me.btnconfirmed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnconfirmed.Name = "btnconfirmed"
        Me.btnconfirmed.Size = New System.Drawing.Size(45, 37)
        Me.btnconfirmed.TabIndex = 3
        Me.btnconfirmed.Text = "Confirmed Items"
        Me.btnconfirmed.ToolTip = "Display items that have been received by warehouse"
        Me.btnconfirmed.Visible = False
        '
        'btnhide
        '
        Me.btnhide.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnhide.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnhide.Appearance.Options.UseFont = True
        Me.btnhide.Location = New System.Drawing.Point(1089, 6)
        Me.btnhide.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnhide.Name = "btnhide"
        Me.btnhide.Size = New System.Drawing.Size(146, 37)
        Me.btnhide.TabIndex = 2
        Me.btnhide.Text = "Hide/Clear Panel"
        '
        'griditems
        '
        Me.griditems.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.griditems.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.griditems.Location = New System.Drawing.Point(9, 57)
        Me.griditems.MainView = Me.GridView1
        Me.griditems.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.griditems.Name = "griditems"
        Me.griditems.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2, Me.RepositoryItemHyperLinkEdit1})
        Me.griditems.Size = New System.Drawing.Size(1228, 639)
        Me.griditems.TabIndex = 1
        Me.griditems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.Ivory
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn49, Me.GridColumn11, Me.GridColumn12, Me.GridColumn15, Me.GridColumn13, Me.GridColumn14, Me.GridColumn36, Me.GridColumn25, Me.GridColumn26, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn41, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn27, Me.GridColumn37, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47})
        StyleFormatCondition1.Appearance.BackColor = System.Drawing.Color.Azure
        StyleFormatCondition1.Appearance.Options.UseBackColor = True
        StyleFormatCondition1.Column = Me.GridColumn36
        StyleFormatCondition1.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition1.Value1 = "BO"
        Me.GridView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.GridView1.GridControl = Me.griditems
        Me.GridView1.GroupCount = 2
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn46, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn44, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn15, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Warehouse"
        Me.GridColumn49.FieldName = "warehouse_code"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.OptionsColumn.AllowEdit = False
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 0
        Me.GridColumn49.Width = 113
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Record #"
        Me.GridColumn11.FieldName = "record_number"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Stock Number"
        Me.GridColumn12.FieldName = "stock_no"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        Me.GridColumn12.Width = 86
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Item Description"
        Me.GridColumn15.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn15.FieldName = "description"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 2
        Me.GridColumn15.Width = 189
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.BackColor = System.Drawing.Color.AliceBlue
        Me.GridColumn13.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn13.Caption = "Qty In"
        Me.GridColumn13.DisplayFormat.FormatString = "n0"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "quantity"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 4
        Me.GridColumn13.Width = 55
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "Packages"
        Me.GridColumn14.FieldName = "packages"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 13
        Me.GridColumn14.Width = 50
        '
        'GridColumn25
        '
        Me.GridColumn25.AppearanceCell.BackColor = System.Drawing.Color.Honeydew
        Me.GridColumn25.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn25.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn25.Caption = "Qty Out"
        Me.GridColumn25.FieldName = "quantity_out"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 5
        Me.GridColumn25.Width = 67
        '
        'GridColumn26
        '
        Me.GridColumn26.AppearanceCell.BackColor = System.Drawing.Color.LemonChiffon
        Me.GridColumn26.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn26.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn26.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn26.Caption = "Balance"
        Me.GridColumn26.DisplayFormat.FormatString = "n0"
        Me.GridColumn26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn26.FieldName = "balance"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 6
        Me.GridColumn26.Width = 66
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Tariff #"
        Me.GridColumn16.FieldName = "tariff_no"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 12
        Me.GridColumn16.Width = 70
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Country"
        Me.GridColumn17.FieldName = "country_code"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Invoice #"
        Me.GridColumn18.FieldName = "invoice_number"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.Caption = "Dated"
        Me.GridColumn19.FieldName = "invoice_date"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Licence #"
        Me.GridColumn20.FieldName = "license_number"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Width = 34
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Agreement"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
