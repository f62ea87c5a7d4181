<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAlreNoMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPageEntries As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents EntriesPage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents bbtnEntries As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnWarehouse As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPurchaseOrders As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageWarehouse As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents WarehouseManagePage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageAdmin As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents warehouseauditorpage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents SecurityPage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents CompanySetupPage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ControlsPage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents UtilitiesPage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BBtnPurchaseOrders As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PurchaseOrderPage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents bbtnWarehouseManager As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBtnWarehouseAuditor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBtnDefaults As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBtnControls As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnImporters As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBtnUtilities As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BtnTransferData As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnreopenentry As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTariff As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnInventory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btngetrotation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBtnEntriesMain As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BEIVersion As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BEIExpire As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BEILicensee As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BEILastEntryNo As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BEIUser As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RibbonPageCustomers As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents BBtnCustomers As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CustomerAccountPage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents IncomeReportsPage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BBtnReports As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ReportsPage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarMenuReports As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarImportStatistics As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnasycudacontrols As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btncountries As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnpackaging As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnvehicletypes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barmenuxml As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents xmlfilepage As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BtnPortData As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BBtnSecurity As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarBtnUsers As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarBtnGroup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarbtnModules As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Barbtnlogin As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnConversionTable As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnImportTemplate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnBilling As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Invoices As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents bbtnCPCs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bmenuFinanceControls As DevExpress.XtraBars.BarSubItem
    Friend WithEvents bbtnDeliveryCtrl As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnRegimes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnWarehouses As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnVessels As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtProcedures As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonBanks As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarbankBranches As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCurrencies As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnDept As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCategories As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnSuppliers As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarPaymentTerms As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnLogin As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageHelp As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents bbtnAbout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bbtnDeclarants As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAdditional As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnimporttariff As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barfromRemoteTariff As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarDocuments As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonInvoicing As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnsocialfee As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonGoodsLocation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnattachments As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarAdminFee As DevExpress.XtraBars.BarButtonItem
End Class
