Partial Class FormAlreNoMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAlreNoMain))
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl
        Me.ImageCollection2 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.bbtnEntries = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnWarehouse = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
        Me.BBtnPurchaseOrders = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnWarehouseManager = New DevExpress.XtraBars.BarButtonItem
        Me.BBtnWarehouseAuditor = New DevExpress.XtraBars.BarButtonItem
        Me.BBtnDefaults = New DevExpress.XtraBars.BarButtonItem
        Me.BBtnControls = New DevExpress.XtraBars.BarSubItem
        Me.btnasycudacontrols = New DevExpress.XtraBars.BarSubItem
        Me.btnattachments = New DevExpress.XtraBars.BarButtonItem
        Me.btncountries = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnCPCs = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnDeliveryCtrl = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonGoodsLocation = New DevExpress.XtraBars.BarButtonItem
        Me.btnpackaging = New DevExpress.XtraBars.BarButtonItem
        Me.bbtProcedures = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnRegimes = New DevExpress.XtraBars.BarButtonItem
        Me.btnsocialfee = New DevExpress.XtraBars.BarButtonItem
        Me.btnvehicletypes = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnVessels = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnWarehouses = New DevExpress.XtraBars.BarButtonItem
        Me.btnAdditional = New DevExpress.XtraBars.BarButtonItem
        Me.BarCategories = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnConversionTable = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnDeclarants = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnDept = New DevExpress.XtraBars.BarButtonItem
        Me.bmenuFinanceControls = New DevExpress.XtraBars.BarSubItem
        Me.BarButtonBanks = New DevExpress.XtraBars.BarButtonItem
        Me.BarbankBranches = New DevExpress.XtraBars.BarButtonItem
        Me.BarCurrencies = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem
        Me.BarPaymentTerms = New DevExpress.XtraBars.BarButtonItem
        Me.btnInventory = New DevExpress.XtraBars.BarButtonItem
        Me.btnImporters = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnSuppliers = New DevExpress.XtraBars.BarButtonItem
        Me.BarDocuments = New DevExpress.XtraBars.BarButtonItem
        Me.btnTariff = New DevExpress.XtraBars.BarButtonItem
        Me.BBtnUtilities = New DevExpress.XtraBars.BarSubItem
        Me.BtnTransferData = New DevExpress.XtraBars.BarButtonItem
        Me.btnreopenentry = New DevExpress.XtraBars.BarButtonItem
        Me.btngetrotation = New DevExpress.XtraBars.BarButtonItem
        Me.BtnPortData = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnImportTemplate = New DevExpress.XtraBars.BarButtonItem
        Me.btnimporttariff = New DevExpress.XtraBars.BarButtonItem
        Me.barfromRemoteTariff = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem
        Me.BBtnEntriesMain = New DevExpress.XtraBars.BarButtonItem
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem
        Me.BarStaticItem2 = New DevExpress.XtraBars.BarStaticItem
        Me.BarStaticItem3 = New DevExpress.XtraBars.BarStaticItem
        Me.BEIVersion = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.BEIExpire = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.BEILicensee = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.BEILastEntryNo = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemTextEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.BEIUser = New DevExpress.XtraBars.BarEditItem
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.BBtnCustomers = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem
        Me.BBtnReports = New DevExpress.XtraBars.BarSubItem
        Me.BarButtonItem17 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem18 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem16 = New DevExpress.XtraBars.BarButtonItem
        Me.BarMenuReports = New DevExpress.XtraBars.BarSubItem
        Me.BarImportStatistics = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.barmenuxml = New DevExpress.XtraBars.BarButtonItem
        Me.BBtnSecurity = New DevExpress.XtraBars.BarSubItem
        Me.BarBtnUsers = New DevExpress.XtraBars.BarButtonItem
        Me.BarBtnGroup = New DevExpress.XtraBars.BarButtonItem
        Me.BarbtnModules = New DevExpress.XtraBars.BarButtonItem
        Me.Barbtnlogin = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnBilling = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnLogin = New DevExpress.XtraBars.BarButtonItem
        Me.bbtnAbout = New DevExpress.XtraBars.BarButtonItem
        Me.btnHelp = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonInvoicing = New DevExpress.XtraBars.BarButtonItem
        Me.RibbonPageEntries = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.EntriesPage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.ReportsPage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.xmlfilepage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPageWarehouse = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.WarehouseManagePage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.warehouseauditorpage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPurchaseOrders = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.PurchaseOrderPage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPageAdmin = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.SecurityPage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.CompanySetupPage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.ControlsPage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.UtilitiesPage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPageCustomers = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.CustomerAccountPage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.IncomeReportsPage = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.Invoices = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPageHelp = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.BarAdminFee = New DevExpress.XtraBars.BarButtonItem
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonKeyTip = "TEST CE"
        Me.RibbonControl.ApplicationCaption = "AlreNo Customs "
        Me.RibbonControl.ApplicationIcon = My.Resources.Resources.GC_CE___Icon_png_128x128
        Me.RibbonControl.BackColor = System.Drawing.Color.White
        Me.RibbonControl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RibbonControl.Images = Me.ImageCollection2
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.bbtnEntries, Me.bbtnWarehouse, Me.BarButtonItem3, Me.BBtnPurchaseOrders, Me.bbtnWarehouseManager, Me.BBtnWarehouseAuditor, Me.BBtnDefaults, Me.BBtnControls, Me.btnImporters, Me.BBtnUtilities, Me.BtnTransferData, Me.btnreopenentry, Me.btnTariff, Me.BarButtonItem13, Me.btnInventory, Me.btngetrotation, Me.BBtnEntriesMain, Me.BarStaticItem1, Me.BarStaticItem2, Me.BarStaticItem3, Me.BEIVersion, Me.BEIExpire, Me.BEILicensee, Me.BEILastEntryNo, Me.BEIUser, Me.BBtnCustomers, Me.BarButtonItem5, Me.BBtnReports, Me.BarButtonItem16, Me.BarButtonItem17, Me.BarButtonItem18, Me.BarMenuReports, Me.BarImportStatistics, Me.BarButtonItem2, Me.BarButtonItem4, Me.btnasycudacontrols, Me.btncountries, Me.btnpackaging, Me.btnvehicletypes, Me.barmenuxml, Me.BtnPortData, Me.BBtnSecurity, Me.BarBtnUsers, Me.BarBtnGroup, Me.BarbtnModules, Me.Barbtnlogin, Me.bbtnConversionTable, Me.bbtnImportTemplate, Me.bbtnBilling, Me.bbtnCPCs, Me.bmenuFinanceControls, Me.bbtnDeliveryCtrl, Me.bbtnRegimes, Me.bbtnWarehouses, Me.bbtnVessels, Me.bbtProcedures, Me.bbtnDept, Me.BarCategories, Me.bbtnSuppliers, Me.BarButtonBanks, Me.BarbankBranches, Me.BarCurrencies, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarPaymentTerms, Me.bbtnLogin, Me.bbtnAbout, Me.btnHelp, Me.bbtnDeclarants, Me.btnAdditional, Me.btnimporttariff, Me.barfromRemoteTariff, Me.BarDocuments, Me.BarButtonInvoicing, Me.btnsocialfee, Me.BarButtonGoodsLocation, Me.btnattachments, Me.BarAdminFee})
        Me.RibbonControl.LargeImages = Me.ImageCollection2
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 86
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPageEntries, Me.RibbonPageWarehouse, Me.RibbonPurchaseOrders, Me.RibbonPageAdmin, Me.RibbonPageCustomers, Me.RibbonPageHelp})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit3, Me.RepositoryItemTextEdit4, Me.RepositoryItemTextEdit5})
        Me.RibbonControl.SelectedPage = Me.RibbonPageAdmin
        Me.RibbonControl.Size = New System.Drawing.Size(1187, 154)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'ImageCollection2
        '
        Me.ImageCollection2.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection2.ImageStream = CType(resources.GetObject("ImageCollection2.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'bbtnEntries
        '
        Me.bbtnEntries.Caption = "Entries"
        Me.bbtnEntries.Id = 2
        Me.bbtnEntries.Name = "bbtnEntries"
        '
        'bbtnWarehouse
        '
        Me.bbtnWarehouse.Caption = "Warehouse Manager"
        Me.bbtnWarehouse.Id = 3
        Me.bbtnWarehouse.Name = "bbtnWarehouse"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Purchase Orders"
        Me.BarButtonItem3.Id = 4
        Me.BarButtonItem3.LargeWidth = 120
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BBtnPurchaseOrders
        '
        Me.BBtnPurchaseOrders.Caption = "Purchase Orders"
        Me.BBtnPurchaseOrders.Id = 5
        Me.BBtnPurchaseOrders.LargeImageIndex = 28
        Me.BBtnPurchaseOrders.LargeWidth = 120
        Me.BBtnPurchaseOrders.Name = "BBtnPurchaseOrders"
        '
        'bbtnWarehouseManager
        '
        Me.bbtnWarehouseManager.Caption = "Warehouse Manager"
        Me.bbtnWarehouseManager.Id = 6
        Me.bbtnWarehouseManager.LargeImageIndex = 15
        Me.bbtnWarehouseManager.LargeWidth = 120
        Me.bbtnWarehouseManager.Name = "bbtnWarehouseManager"
        '
        'BBtnWarehouseAuditor
        '
        Me.BBtnWarehouseAuditor.Caption = "Warehouse Ledgers"
        Me.BBtnWarehouseAuditor.Id = 7
        Me.BBtnWarehouseAuditor.LargeImageIndex = 49
        Me.BBtnWarehouseAuditor.LargeWidth = 120
        Me.BBtnWarehouseAuditor.Name = "BBtnWarehouseAuditor"
        Me.BBtnWarehouseAuditor.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BBtnDefaults
        '
        Me.BBtnDefaults.Caption = "Default Values"
        Me.BBtnDefaults.Id = 9
        Me.BBtnDefaults.LargeImageIndex = 7
        Me.BBtnDefaults.LargeWidth = 120
        Me.BBtnDefaults.Name = "BBtnDefaults"
        '
        'BBtnControls
        '
        Me.BBtnControls.Caption = "Control  Tables"
        Me.BBtnControls.Id = 10
        Me.BBtnControls.LargeImageIndex = 33
        Me.BBtnControls.LargeWidth = 120
        Me.BBtnControls.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnasycudacontrols), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAdditional), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCategories), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnConversionTable), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnDeclarants), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnDept), New DevExpress.XtraBars.LinkPersistInfo(Me.bmenuFinanceControls), New DevExpress.XtraBars.LinkPersistInfo(Me.btnInventory), New DevExpress.XtraBars.LinkPersistInfo(Me.btnImporters), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnSuppliers), New DevExpress.XtraBars.LinkPersistInfo(Me.BarDocuments), New DevExpress.XtraBars.LinkPersistInfo(Me.btnTariff)})
        Me.BBtnControls.Name = "BBtnControls"
        '
        'btnasycudacontrols
        '
        Me.btnasycudacontrols.Caption = "Asycuda Controls"
        Me.btnasycudacontrols.Id = 41
        Me.btnasycudacontrols.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarAdminFee), New DevExpress.XtraBars.LinkPersistInfo(Me.btnattachments), New DevExpress.XtraBars.LinkPersistInfo(Me.btncountries), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnCPCs), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnDeliveryCtrl), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonGoodsLocation), New DevExpress.XtraBars.LinkPersistInfo(Me.btnpackaging), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtProcedures), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnRegimes), New DevExpress.XtraBars.LinkPersistInfo(Me.btnsocialfee), New DevExpress.XtraBars.LinkPersistInfo(Me.btnvehicletypes), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnVessels), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnWarehouses)})
        Me.btnasycudacontrols.Name = "btnasycudacontrols"
        '
        'btnattachments
        '
        Me.btnattachments.Caption = "Attached Documents"
        Me.btnattachments.Id = 84
        Me.btnattachments.Name = "btnattachments"
        '
        'btncountries
        '
        Me.btncountries.Caption = "Countries"
        Me.btncountries.Id = 42
        Me.btncountries.Name = "btncountries"
        '
        'bbtnCPCs
        '
        Me.bbtnCPCs.Caption = "CPCs"
        Me.bbtnCPCs.Id = 57
        Me.bbtnCPCs.Name = "bbtnCPCs"
        '
        'bbtnDeliveryCtrl
        '
        Me.bbtnDeliveryCtrl.Caption = "Delivery Codes"
        Me.bbtnDeliveryCtrl.Id = 59
        Me.bbtnDeliveryCtrl.Name = "bbtnDeliveryCtrl"
        '
        'BarButtonGoodsLocation
        '
        Me.BarButtonGoodsLocation.Caption = "Goods Location"
        Me.BarButtonGoodsLocation.Id = 83
        Me.BarButtonGoodsLocation.Name = "BarButtonGoodsLocation"
        '
        'btnpackaging
        '
        Me.btnpackaging.Caption = "Packaging"
        Me.btnpackaging.Id = 43
        Me.btnpackaging.Name = "btnpackaging"
        '
        'bbtProcedures
        '
        Me.bbtProcedures.Caption = "Procedure (Exemption)Codes"
        Me.bbtProcedures.Id = 63
        Me.bbtProcedures.Name = "bbtProcedures"
        '
        'bbtnRegimes
        '
        Me.bbtnRegimes.Caption = "Regimes"
        Me.bbtnRegimes.Id = 60
        Me.bbtnRegimes.Name = "bbtnRegimes"
        '
        'btnsocialfee
        '
        Me.btnsocialfee.Caption = "Social Fee"
        Me.btnsocialfee.Id = 82
        Me.btnsocialfee.Name = "btnsocialfee"
        '
        'btnvehicletypes
        '
        Me.btnvehicletypes.Caption = "Vehicle Types"
        Me.btnvehicletypes.Id = 44
        Me.btnvehicletypes.Name = "btnvehicletypes"
        '
        'bbtnVessels
        '
        Me.bbtnVessels.Caption = "Vessels"
        Me.bbtnVessels.Id = 62
        Me.bbtnVessels.Name = "bbtnVessels"
        '
        'bbtnWarehouses
        '
        Me.bbtnWarehouses.Caption = "Warehouses"
        Me.bbtnWarehouses.Id = 61
        Me.bbtnWarehouses.Name = "bbtnWarehouses"
        '
        'btnAdditional
        '
        Me.btnAdditional.Caption = "Additional Costs"
        Me.btnAdditional.Id = 77
        Me.btnAdditional.Name = "btnAdditional"
        '
        'BarCategories
        '
        Me.BarCategories.Caption = "Categories"
        Me.BarCategories.Id = 65
        Me.BarCategories.Name = "BarCategories"
        '
        'bbtnConversionTable
        '
        Me.bbtnConversionTable.Caption = "Conversion Table"
        Me.bbtnConversionTable.Id = 54
        Me.bbtnConversionTable.Name = "bbtnConversionTable"
        '
        'bbtnDeclarants
        '
        Me.bbtnDeclarants.Caption = "Declarants"
        Me.bbtnDeclarants.Id = 76
        Me.bbtnDeclarants.Name = "bbtnDeclarants"
        '
        'bbtnDept
        '
        Me.bbtnDept.Caption = "Departments"
        Me.bbtnDept.Id = 64
        Me.bbtnDept.Name = "bbtnDept"
        '
        'bmenuFinanceControls
        '
        Me.bmenuFinanceControls.Caption = "Financial Controls"
        Me.bmenuFinanceControls.Id = 58
        Me.bmenuFinanceControls.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonBanks), New DevExpress.XtraBars.LinkPersistInfo(Me.BarbankBranches), New DevExpress.XtraBars.LinkPersistInfo(Me.BarCurrencies), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem9), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem10), New DevExpress.XtraBars.LinkPersistInfo(Me.BarPaymentTerms)})
        Me.bmenuFinanceControls.Name = "bmenuFinanceControls"
        '
        'BarButtonBanks
        '
        Me.BarButtonBanks.Caption = "Banks"
        Me.BarButtonBanks.Id = 67
        Me.BarButtonBanks.Name = "BarButtonBanks"
        '
        'BarbankBranches
        '
        Me.BarbankBranches.Caption = "Bank Branches"
        Me.BarbankBranches.Id = 68
        Me.BarbankBranches.Name = "BarbankBranches"
        '
        'BarCurrencies
        '
        Me.BarCurrencies.Caption = "Currencies"
        Me.BarCurrencies.Id = 69
        Me.BarCurrencies.Name = "BarCurrencies"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Exchange Rates"
        Me.BarButtonItem9.Id = 70
        Me.BarButtonItem9.Name = "BarButtonItem9"
        Me.BarButtonItem9.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "Payment Types"
        Me.BarButtonItem10.Id = 71
        Me.BarButtonItem10.Name = "BarButtonItem10"
        Me.BarButtonItem10.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarPaymentTerms
        '
        Me.BarPaymentTerms.Caption = "Terms of Payment"
        Me.BarPaymentTerms.Id = 72
        Me.BarPaymentTerms.Name = "BarPaymentTerms"
        '
        'btnInventory
        '
        Me.btnInventory.Caption = "Inventory"
        Me.btnInventory.Id = 18
        Me.btnInventory.Name = "btnInventory"
        '
        'btnImporters
        '
        Me.btnImporters.Caption = "Importers"
        Me.btnImporters.Id = 11
        Me.btnImporters.Name = "btnImporters"
        '
        'bbtnSuppliers
        '
        Me.bbtnSuppliers.Caption = "Suppliers"
        Me.bbtnSuppliers.Id = 66
        Me.bbtnSuppliers.Name = "bbtnSuppliers"
        '
        'BarDocuments
        '
        Me.BarDocuments.Caption = "Shipping Docs."
        Me.BarDocuments.Id = 80
        Me.BarDocuments.Name = "BarDocuments"
        '
        'btnTariff
        '
        Me.btnTariff.Caption = "Tariff"
        Me.btnTariff.Id = 16
        Me.btnTariff.Name = "btnTariff"
        '
        'BBtnUtilities
        '
        Me.BBtnUtilities.Caption = "Utilities"
        Me.BBtnUtilities.Id = 13
        Me.BBtnUtilities.LargeImageIndex = 21
        Me.BBtnUtilities.LargeWidth = 120
        Me.BBtnUtilities.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BtnTransferData), New DevExpress.XtraBars.LinkPersistInfo(Me.btnreopenentry), New DevExpress.XtraBars.LinkPersistInfo(Me.btngetrotation), New DevExpress.XtraBars.LinkPersistInfo(Me.BtnPortData), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnImportTemplate), New DevExpress.XtraBars.LinkPersistInfo(Me.btnimporttariff), New DevExpress.XtraBars.LinkPersistInfo(Me.barfromRemoteTariff)})
        Me.BBtnUtilities.Name = "BBtnUtilities"
        '
        'BtnTransferData
        '
        Me.BtnTransferData.Caption = "Transfer Data"
        Me.BtnTransferData.Id = 14
        Me.BtnTransferData.Name = "BtnTransferData"
        '
        'btnreopenentry
        '
        Me.btnreopenentry.Caption = "Re-Open Entry"
        Me.btnreopenentry.Id = 15
        Me.btnreopenentry.Name = "btnreopenentry"
        '
        'btngetrotation
        '
        Me.btngetrotation.Caption = "Get Rotation"
        Me.btngetrotation.Id = 19
        Me.btngetrotation.Name = "btngetrotation"
        '
        'BtnPortData
        '
        Me.BtnPortData.Caption = "Port Over Data"
        Me.BtnPortData.Id = 46
        Me.BtnPortData.Name = "BtnPortData"
        '
        'bbtnImportTemplate
        '
        Me.bbtnImportTemplate.Caption = "Create Excel Template"
        Me.bbtnImportTemplate.Id = 55
        Me.bbtnImportTemplate.Name = "bbtnImportTemplate"
        '
        'btnimporttariff
        '
        Me.btnimporttariff.Caption = "Upload to Remote Tariff"
        Me.btnimporttariff.Id = 78
        Me.btnimporttariff.Name = "btnimporttariff"
        '
        'barfromRemoteTariff
        '
        Me.barfromRemoteTariff.Caption = "Load from Remote Tariff"
        Me.barfromRemoteTariff.Id = 79
        Me.barfromRemoteTariff.Name = "barfromRemoteTariff"
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Asycuda Controls"
        Me.BarButtonItem13.Id = 17
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'BBtnEntriesMain
        '
        Me.BBtnEntriesMain.Caption = "Entries"
        Me.BBtnEntriesMain.Id = 21
        Me.BBtnEntriesMain.LargeImageIndex = 38
        Me.BBtnEntriesMain.LargeImageIndexDisabled = 39
        Me.BBtnEntriesMain.LargeWidth = 120
        Me.BBtnEntriesMain.Name = "BBtnEntriesMain"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "BarStaticItem1"
        Me.BarStaticItem1.Id = 22
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "BarStaticItem2"
        Me.BarStaticItem2.Id = 23
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarStaticItem3
        '
        Me.BarStaticItem3.Caption = "BarStaticItem3"
        Me.BarStaticItem3.Id = 24
        Me.BarStaticItem3.Name = "BarStaticItem3"
        Me.BarStaticItem3.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BEIVersion
        '
        Me.BEIVersion.Caption = "AlreNo Customs - Version "
        Me.BEIVersion.Edit = Me.RepositoryItemTextEdit1
        Me.BEIVersion.Id = 26
        Me.BEIVersion.Name = "BEIVersion"
        Me.BEIVersion.Width = 70
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.RepositoryItemTextEdit1.Appearance.Options.UseForeColor = True
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        Me.RepositoryItemTextEdit1.ReadOnly = True
        '
        'BEIExpire
        '
        Me.BEIExpire.Caption = "License Epiration Date"
        Me.BEIExpire.Edit = Me.RepositoryItemTextEdit2
        Me.BEIExpire.Id = 27
        Me.BEIExpire.Name = "BEIExpire"
        Me.BEIExpire.Width = 100
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.RepositoryItemTextEdit2.Appearance.Options.UseForeColor = True
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        Me.RepositoryItemTextEdit2.ReadOnly = True
        '
        'BEILicensee
        '
        Me.BEILicensee.Caption = "Licensed to  "
        Me.BEILicensee.Edit = Me.RepositoryItemTextEdit3
        Me.BEILicensee.Id = 28
        Me.BEILicensee.Name = "BEILicensee"
        Me.BEILicensee.Width = 170
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.RepositoryItemTextEdit3.Appearance.Options.UseForeColor = True
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        Me.RepositoryItemTextEdit3.ReadOnly = True
        '
        'BEILastEntryNo
        '
        Me.BEILastEntryNo.Caption = "Last Entry  "
        Me.BEILastEntryNo.Edit = Me.RepositoryItemTextEdit4
        Me.BEILastEntryNo.Id = 29
        Me.BEILastEntryNo.Name = "BEILastEntryNo"
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.RepositoryItemTextEdit4.Appearance.Options.UseForeColor = True
        Me.RepositoryItemTextEdit4.AutoHeight = False
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        Me.RepositoryItemTextEdit4.ReadOnly = True
        '
        'BEIUser
        '
        Me.BEIUser.Caption = "Current User "
        Me.BEIUser.Edit = Me.RepositoryItemTextEdit5
        Me.BEIUser.Id = 30
        Me.BEIUser.Name = "BEIUser"
        Me.BEIUser.Width = 100
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.RepositoryItemTextEdit5.Appearance.Options.UseForeColor = True
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        Me.RepositoryItemTextEdit5.ReadOnly = True
        '
        'BBtnCustomers
        '
        Me.BBtnCustomers.Caption = "Client Accounts"
        Me.BBtnCustomers.Id = 31
        Me.BBtnCustomers.LargeImageIndex = 22
        Me.BBtnCustomers.LargeWidth = 120
        Me.BBtnCustomers.Name = "BBtnCustomers"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Id = 32
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BBtnReports
        '
        Me.BBtnReports.Caption = "Reports"
        Me.BBtnReports.Id = 33
        Me.BBtnReports.LargeImageIndex = 12
        Me.BBtnReports.LargeWidth = 120
        Me.BBtnReports.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem17), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem18)})
        Me.BBtnReports.Name = "BBtnReports"
        '
        'BarButtonItem17
        '
        Me.BarButtonItem17.Caption = "Accounts Receivable"
        Me.BarButtonItem17.Id = 35
        Me.BarButtonItem17.Name = "BarButtonItem17"
        '
        'BarButtonItem18
        '
        Me.BarButtonItem18.Caption = "Annual Sales Analysis"
        Me.BarButtonItem18.Id = 36
        Me.BarButtonItem18.Name = "BarButtonItem18"
        '
        'BarButtonItem16
        '
        Me.BarButtonItem16.Caption = "GST Monthly Report"
        Me.BarButtonItem16.Id = 34
        Me.BarButtonItem16.Name = "BarButtonItem16"
        '
        'BarMenuReports
        '
        Me.BarMenuReports.Caption = "Reports"
        Me.BarMenuReports.Id = 37
        Me.BarMenuReports.LargeImageIndex = 35
        Me.BarMenuReports.LargeWidth = 120
        Me.BarMenuReports.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarImportStatistics), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem4)})
        Me.BarMenuReports.Name = "BarMenuReports"
        '
        'BarImportStatistics
        '
        Me.BarImportStatistics.Caption = "Import / Performance Statistics"
        Me.BarImportStatistics.Id = 38
        Me.BarImportStatistics.Name = "BarImportStatistics"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Temporary Imports Status"
        Me.BarButtonItem4.Id = 40
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Preformance Report"
        Me.BarButtonItem2.Id = 39
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'barmenuxml
        '
        Me.barmenuxml.Caption = "XML FILE"
        Me.barmenuxml.Id = 45
        Me.barmenuxml.LargeImageIndex = 8
        Me.barmenuxml.LargeWidth = 120
        Me.barmenuxml.Name = "barmenuxml"
        '
        'BBtnSecurity
        '
        Me.BBtnSecurity.Caption = "System Security"
        Me.BBtnSecurity.Id = 47
        Me.BBtnSecurity.LargeImageIndex = 27
        Me.BBtnSecurity.LargeWidth = 120
        Me.BBtnSecurity.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarBtnUsers), New DevExpress.XtraBars.LinkPersistInfo(Me.BarBtnGroup), New DevExpress.XtraBars.LinkPersistInfo(Me.BarbtnModules)})
        Me.BBtnSecurity.Name = "BBtnSecurity"
        '
        'BarBtnUsers
        '
        Me.BarBtnUsers.Caption = "Authorized Users"
        Me.BarBtnUsers.Id = 48
        Me.BarBtnUsers.Name = "BarBtnUsers"
        '
        'BarBtnGroup
        '
        Me.BarBtnGroup.Caption = "Group Definition"
        Me.BarBtnGroup.Id = 49
        Me.BarBtnGroup.Name = "BarBtnGroup"
        '
        'BarbtnModules
        '
        Me.BarbtnModules.Caption = "System Modules"
        Me.BarbtnModules.Id = 50
        Me.BarbtnModules.Name = "BarbtnModules"
        '
        'Barbtnlogin
        '
        Me.Barbtnlogin.Caption = "System Login"
        Me.Barbtnlogin.Id = 51
        Me.Barbtnlogin.Name = "Barbtnlogin"
        '
        'bbtnBilling
        '
        Me.bbtnBilling.Caption = "Billing"
        Me.bbtnBilling.Id = 56
        Me.bbtnBilling.LargeImageIndex = 13
        Me.bbtnBilling.LargeWidth = 120
        Me.bbtnBilling.Name = "bbtnBilling"
        '
        'bbtnLogin
        '
        Me.bbtnLogin.Caption = "Login"
        Me.bbtnLogin.Id = 73
        Me.bbtnLogin.LargeImageIndex = 26
        Me.bbtnLogin.LargeWidth = 120
        Me.bbtnLogin.Name = "bbtnLogin"
        '
        'bbtnAbout
        '
        Me.bbtnAbout.Caption = "About"
        Me.bbtnAbout.Id = 74
        Me.bbtnAbout.LargeImageIndex = 47
        Me.bbtnAbout.LargeWidth = 120
        Me.bbtnAbout.Name = "bbtnAbout"
        '
        'btnHelp
        '
        Me.btnHelp.Caption = "Help"
        Me.btnHelp.Id = 75
        Me.btnHelp.LargeImageIndex = 3
        Me.btnHelp.LargeWidth = 120
        Me.btnHelp.Name = "btnHelp"
        '
        'BarButtonInvoicing
        '
        Me.BarButtonInvoicing.Caption = "Client Invoices"
        Me.BarButtonInvoicing.Id = 81
        Me.BarButtonInvoicing.LargeImageIndex = 55
        Me.BarButtonInvoicing.LargeWidth = 120
        Me.BarButtonInvoicing.Name = "BarButtonInvoicing"
        '
        'RibbonPageEntries
        '
        Me.RibbonPageEntries.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.EntriesPage, Me.ReportsPage, Me.xmlfilepage, Me.RibbonPageGroup4})
        Me.RibbonPageEntries.ImageAlign = DevExpress.Utils.HorzAlignment.Center
        Me.RibbonPageEntries.KeyTip = ""
        Me.RibbonPageEntries.Name = "RibbonPageEntries"
        Me.RibbonPageEntries.Text = "Entries"
        '
        'EntriesPage
        '
        Me.EntriesPage.ItemLinks.Add(Me.BBtnEntriesMain)
        Me.EntriesPage.KeyTip = ""
        Me.EntriesPage.Name = "EntriesPage"
        Me.EntriesPage.Text = "Entry Manager"
        '
        'ReportsPage
        '
        Me.ReportsPage.ItemLinks.Add(Me.BarMenuReports)
        Me.ReportsPage.KeyTip = ""
        Me.ReportsPage.Name = "ReportsPage"
        Me.ReportsPage.Text = "Reports"
        '
        'xmlfilepage
        '
        Me.xmlfilepage.ItemLinks.Add(Me.barmenuxml)
        Me.xmlfilepage.KeyTip = ""
        Me.xmlfilepage.Name = "xmlfilepage"
        Me.xmlfilepage.Text = "Import XML File"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonInvoicing)
        Me.RibbonPageGroup4.KeyTip = ""
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Customer Billing"
        '
        'RibbonPageWarehouse
        '
        Me.RibbonPageWarehouse.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.WarehouseManagePage, Me.warehouseauditorpage})
        Me.RibbonPageWarehouse.KeyTip = ""
        Me.RibbonPageWarehouse.Name = "RibbonPageWarehouse"
        Me.RibbonPageWarehouse.Text = "Warehouse Manager"
        '
        'WarehouseManagePage
        '
        Me.WarehouseManagePage.ItemLinks.Add(Me.bbtnWarehouseManager)
        Me.WarehouseManagePage.KeyTip = ""
        Me.WarehouseManagePage.Name = "WarehouseManagePage"
        Me.WarehouseManagePage.Text = "Warehouse Manager"
        '
        'warehouseauditorpage
        '
        Me.warehouseauditorpage.ItemLinks.Add(Me.BBtnWarehouseAuditor)
        Me.warehouseauditorpage.KeyTip = ""
        Me.warehouseauditorpage.Name = "warehouseauditorpage"
        Me.warehouseauditorpage.Text = "Warehouse Reports"
        Me.warehouseauditorpage.Visible = False
        '
        'RibbonPurchaseOrders
        '
        Me.RibbonPurchaseOrders.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PurchaseOrderPage})
        Me.RibbonPurchaseOrders.KeyTip = ""
        Me.RibbonPurchaseOrders.Name = "RibbonPurchaseOrders"
        Me.RibbonPurchaseOrders.Text = "Purchase Orders"
        '
        'PurchaseOrderPage
        '
        Me.PurchaseOrderPage.ItemLinks.Add(Me.BBtnPurchaseOrders)
        Me.PurchaseOrderPage.KeyTip = ""
        Me.PurchaseOrderPage.Name = "PurchaseOrderPage"
        Me.PurchaseOrderPage.Text = "Purchase Orders"
        '
        'RibbonPageAdmin
        '
        Me.RibbonPageAdmin.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.SecurityPage, Me.CompanySetupPage, Me.ControlsPage, Me.UtilitiesPage})
        Me.RibbonPageAdmin.KeyTip = ""
        Me.RibbonPageAdmin.Name = "RibbonPageAdmin"
        Me.RibbonPageAdmin.Text = "Administrator"
        '
        'SecurityPage
        '
        Me.SecurityPage.ItemLinks.Add(Me.BBtnSecurity)
        Me.SecurityPage.KeyTip = ""
        Me.SecurityPage.Name = "SecurityPage"
        Me.SecurityPage.Text = "Security"
        '
        'CompanySetupPage
        '
        Me.CompanySetupPage.ItemLinks.Add(Me.BBtnDefaults)
        Me.CompanySetupPage.KeyTip = ""
        Me.CompanySetupPage.Name = "CompanySetupPage"
        Me.CompanySetupPage.Text = "Company Setup"
        '
        'ControlsPage
        '
        Me.ControlsPage.ItemLinks.Add(Me.BBtnControls)
        Me.ControlsPage.KeyTip = ""
        Me.ControlsPage.Name = "ControlsPage"
        Me.ControlsPage.Text = "Manage Controls"
        '
        'UtilitiesPage
        '
        Me.UtilitiesPage.ItemLinks.Add(Me.BBtnUtilities)
        Me.UtilitiesPage.KeyTip = ""
        Me.UtilitiesPage.Name = "UtilitiesPage"
        Me.UtilitiesPage.Text = "Utilities"
        '
        'RibbonPageCustomers
        '
        Me.RibbonPageCustomers.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CustomerAccountPage, Me.IncomeReportsPage, Me.Invoices})
        Me.RibbonPageCustomers.KeyTip = ""
        Me.RibbonPageCustomers.Name = "RibbonPageCustomers"
        Me.RibbonPageCustomers.Text = "Client Accounts"
        Me.RibbonPageCustomers.Visible = False
        '
        'CustomerAccountPage
        '
        Me.CustomerAccountPage.ItemLinks.Add(Me.BBtnCustomers)
        Me.CustomerAccountPage.KeyTip = ""
        Me.CustomerAccountPage.Name = "CustomerAccountPage"
        Me.CustomerAccountPage.Text = "Accounts"
        '
        'IncomeReportsPage
        '
        Me.IncomeReportsPage.ItemLinks.Add(Me.BarButtonItem5)
        Me.IncomeReportsPage.ItemLinks.Add(Me.BBtnReports)
        Me.IncomeReportsPage.KeyTip = ""
        Me.IncomeReportsPage.Name = "IncomeReportsPage"
        Me.IncomeReportsPage.Text = "Tax  and Income Reports"
        '
        'Invoices
        '
        Me.Invoices.ItemLinks.Add(Me.bbtnBilling)
        Me.Invoices.KeyTip = ""
        Me.Invoices.Name = "Invoices"
        Me.Invoices.Text = "Accounts"
        '
        'RibbonPageHelp
        '
        Me.RibbonPageHelp.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3})
        Me.RibbonPageHelp.KeyTip = ""
        Me.RibbonPageHelp.Name = "RibbonPageHelp"
        Me.RibbonPageHelp.Text = "Help"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbtnLogin)
        Me.RibbonPageGroup1.KeyTip = ""
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Login"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.bbtnAbout)
        Me.RibbonPageGroup2.KeyTip = ""
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "About"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnHelp)
        Me.RibbonPageGroup3.KeyTip = ""
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Help"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.BackColor = System.Drawing.Color.Wheat
        Me.RibbonStatusBar.ItemLinks.Add(Me.BEIVersion)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BEIExpire)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BEILicensee)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BEILastEntryNo)
        Me.RibbonStatusBar.ItemLinks.Add(Me.BEIUser)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 714)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1187, 25)
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "iMaginary"
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'BarAdminFee
        '
        Me.BarAdminFee.Caption = "Admin Fees"
        Me.BarAdminFee.Id = 85
        Me.BarAdminFee.Name = "BarAdminFee"
        '
        'FormAlreNoMain
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Appearance.BackColor2 = System.Drawing.Color.LightBlue
        Me.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Image = My.Resources.Resources.AlreNo4951
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.Appearance.Options.UseForeColor = True
        Me.Appearance.Options.UseImage = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackgroundImageLayoutStore = System.Windows.Forms.ImageLayout.Stretch
        Me.BackgroundImageStore = My.Resources.Resources.FB4
        Me.ClientSize = New System.Drawing.Size(1187, 739)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MinimumSize = New System.Drawing.Size(1195, 726)
        Me.Name = "FormAlreNoMain"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "AlreNo Customs "
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
