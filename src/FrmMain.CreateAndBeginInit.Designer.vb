Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'Do not obfuscate (Require for designer)
    Friend WithEvents LabelControl117 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl118 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage10 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents XtraTabControl3 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraEntryItems As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkLockItemPg As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnsavesummaryitem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents datelimit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl206 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnVerifyToBond As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lookupwarehouse As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl169 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl168 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents datedelivered As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl123 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents datepaid As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl212 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textassessmentnumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnentryapproval As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl213 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateassessment As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridSummaryItems As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn219 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn143 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn234 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn237 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents cboentrypaymentcode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl143 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl173 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboentrycurrencycode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lookupsum_country As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl145 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl148 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textentrydocumentnumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textentryexchangerate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl146 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl147 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboentrydocumenttype As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl260 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthsupplweight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl261 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthsupplquantity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textHLineItems As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl244 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textHGrossWeight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl254 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthnetweight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl255 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl256 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthPackages As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents textsuppliercode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textsuppliercity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textsupplierstreet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl127 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textsuppliername As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl126 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl125 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl163 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textmarks1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl164 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Textmarks2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl129 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl130 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textconsigneename As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textconsigneeCity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl128 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textconsigneeStreet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnprint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkLockHeader As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnexportxml As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnmodifyentryheader As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TexthExcise As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl177 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit25 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl270 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthadminfee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl269 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthsocialfee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl268 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthfreight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl267 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthcifvalue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl266 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl265 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthrrd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl264 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthgst As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl263 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthimportduty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl262 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthdiscount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl259 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthadditional As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl258 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texthinvoiceamount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl257 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl283 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texttopmessage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSelectedEntry As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl124 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textentrypackages As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl141 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textentryitemcount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl140 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboentrycustomsoffice As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl144 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textEntryPageCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl139 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textentrycode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl137 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textentryregime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl138 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraEntryDocuments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnbuildlist As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnprintdocuments As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btndeletedocument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsavedocument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnadddocument As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents attachmentpanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dateAttacheddocumentdate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents textattacheddocument As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl162 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl161 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupattachmenttypes As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl160 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView8 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn74 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn75 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn79 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn76 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn77 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn78 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraEntryCertificates As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btncombinecerts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnprintcertificate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btndeletecertificate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsavecertificate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnnewcertificate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents checkapplyall As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btndisplaycertificate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Lookupcertificates As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl214 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Memocertificate As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl167 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texttemplatedescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents texttemplateid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridCertificate As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView10 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn83 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn84 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn85 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn86 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn87 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn88 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Gridtemplates As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView9 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn80 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn82 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents EntryHeaderGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView7 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn62 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn63 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn64 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl154 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl120 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl142 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl155 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl153 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl152 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl151 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabPage12 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelCostButtons As System.Windows.Forms.Panel
    Friend WithEvents TextEdit6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl201 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl200 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextFlagVariation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btncostselectall As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents textselectedinvoice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPivotCost As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btngenerate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnclosecostings As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl166 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnclearselections As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPOS As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btninvoicecostings As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl14 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CostSheetItemsControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView11 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn89 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn90 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn91 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn92 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn93 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn94 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn95 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn96 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn97 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn98 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn99 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn100 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn101 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn102 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn103 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn104 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn127 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn128 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn181 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn182 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn184 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn213 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn185 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn186 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn183 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn187 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn188 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn189 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn191 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn214 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn203 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn204 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn205 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn206 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn207 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn215 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn218 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn233 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CostingPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer5 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents textcostingmode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl193 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textchargedetails As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl184 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textchargetype As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl183 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textchargeamount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl182 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btndeletecharge As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsavecharge As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnaddcharge As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridAuditHeader As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView14 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn118 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn119 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn120 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn121 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn122 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn123 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn124 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn125 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn126 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn129 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn130 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn131 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn132 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn133 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn134 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn144 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn145 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn146 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn147 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn148 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn149 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn150 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn151 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn152 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents DxValidationProvider2 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents DxValidationProvider3 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents PrintingSystem1 As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents PrintingSystem2 As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents DxValidationProvider4 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents DxAssessmentValidator As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents PrintableComponentLink2 As DevExpress.XtraPrinting.PrintableComponentLink
    Friend WithEvents View_cost_sheet_itemsTableAdapter As Global.Entries.reports_datasetTableAdapters.view_cost_sheet_itemsTableAdapter
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents View_purchase_ordersTableAdapter As Global.Entries.reports_datasetTableAdapters.view_purchase_ordersTableAdapter

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.LabelControl117 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl118 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.XtraTabControl3 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraEntryItems = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.chkLockItemPg = New DevExpress.XtraEditors.CheckEdit()
        Me.btnsavesummaryitem = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.datelimit = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl206 = New DevExpress.XtraEditors.LabelControl()
        Me.btnVerifyToBond = New DevExpress.XtraEditors.SimpleButton()
        Me.lookupwarehouse = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl169 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl168 = New DevExpress.XtraEditors.LabelControl()
        Me.datedelivered = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl123 = New DevExpress.XtraEditors.LabelControl()
        Me.datepaid = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl212 = New DevExpress.XtraEditors.LabelControl()
        Me.textassessmentnumber = New DevExpress.XtraEditors.TextEdit()
        Me.btnentryapproval = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl213 = New DevExpress.XtraEditors.LabelControl()
        Me.dateassessment = New DevExpress.XtraEditors.DateEdit()
        Me.GridSummaryItems = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn219 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn143 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn234 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn237 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.cboentrypaymentcode = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl143 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl173 = New DevExpress.XtraEditors.LabelControl()
        Me.cboentrycurrencycode = New DevExpress.XtraEditors.LookUpEdit()
        Me.lookupsum_country = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl145 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl148 = New DevExpress.XtraEditors.LabelControl()
        Me.textentrydocumentnumber = New DevExpress.XtraEditors.TextEdit()
        Me.textentryexchangerate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl146 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl147 = New DevExpress.XtraEditors.LabelControl()
        Me.cboentrydocumenttype = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl260 = New DevExpress.XtraEditors.LabelControl()
        Me.texthsupplweight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl261 = New DevExpress.XtraEditors.LabelControl()
        Me.texthsupplquantity = New DevExpress.XtraEditors.TextEdit()
        Me.textHLineItems = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl244 = New DevExpress.XtraEditors.LabelControl()
        Me.textHGrossWeight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl254 = New DevExpress.XtraEditors.LabelControl()
        Me.texthnetweight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl255 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl256 = New DevExpress.XtraEditors.LabelControl()
        Me.texthPackages = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.textsuppliercode = New DevExpress.XtraEditors.TextEdit()
        Me.textsuppliercity = New DevExpress.XtraEditors.TextEdit()
        Me.textsupplierstreet = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl127 = New DevExpress.XtraEditors.LabelControl()
        Me.textsuppliername = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl126 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl125 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.LabelControl163 = New DevExpress.XtraEditors.LabelControl()
        Me.textmarks1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl164 = New DevExpress.XtraEditors.LabelControl()
        Me.Textmarks2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.LabelControl129 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl130 = New DevExpress.XtraEditors.LabelControl()
        Me.textconsigneename = New DevExpress.XtraEditors.TextEdit()
        Me.textconsigneeCity = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl128 = New DevExpress.XtraEditors.LabelControl()
        Me.textconsigneeStreet = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.btnprint = New DevExpress.XtraEditors.SimpleButton()
        Me.chkLockHeader = New DevExpress.XtraEditors.CheckEdit()
        Me.btnexportxml = New DevExpress.XtraEditors.SimpleButton()
        Me.btnmodifyentryheader = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.TexthExcise = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl177 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit25 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl270 = New DevExpress.XtraEditors.LabelControl()
        Me.texthadminfee = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl269 = New DevExpress.XtraEditors.LabelControl()
        Me.texthsocialfee = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl268 = New DevExpress.XtraEditors.LabelControl()
        Me.texthfreight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl267 = New DevExpress.XtraEditors.LabelControl()
        Me.texthcifvalue = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl266 = New DevExpress.XtraEditors.LabelControl()
        Me.texthet = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl265 = New DevExpress.XtraEditors.LabelControl()
        Me.texthrrd = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl264 = New DevExpress.XtraEditors.LabelControl()
        Me.texthgst = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl263 = New DevExpress.XtraEditors.LabelControl()
        Me.texthimportduty = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl262 = New DevExpress.XtraEditors.LabelControl()
        Me.texthdiscount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl259 = New DevExpress.XtraEditors.LabelControl()
        Me.texthadditional = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl258 = New DevExpress.XtraEditors.LabelControl()
        Me.texthinvoiceamount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl257 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl283 = New DevExpress.XtraEditors.LabelControl()
        Me.texttopmessage = New DevExpress.XtraEditors.TextEdit()
        Me.lblSelectedEntry = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl124 = New DevExpress.XtraEditors.LabelControl()
        Me.textentrypackages = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl141 = New DevExpress.XtraEditors.LabelControl()
        Me.textentryitemcount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl140 = New DevExpress.XtraEditors.LabelControl()
        Me.cboentrycustomsoffice = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl144 = New DevExpress.XtraEditors.LabelControl()
        Me.textEntryPageCount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl139 = New DevExpress.XtraEditors.LabelControl()
        Me.textentrycode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl137 = New DevExpress.XtraEditors.LabelControl()
        Me.textentryregime = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl138 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraEntryDocuments = New DevExpress.XtraTab.XtraTabPage()
        Me.btnbuildlist = New DevExpress.XtraEditors.SimpleButton()
        Me.btnprintdocuments = New DevExpress.XtraEditors.SimpleButton()
        Me.btndeletedocument = New DevExpress.XtraEditors.SimpleButton()
        Me.btnsavedocument = New DevExpress.XtraEditors.SimpleButton()
        Me.btnadddocument = New DevExpress.XtraEditors.SimpleButton()
        Me.attachmentpanel = New DevExpress.XtraEditors.PanelControl()
        Me.dateAttacheddocumentdate = New DevExpress.XtraEditors.DateEdit()
        Me.textattacheddocument = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl162 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl161 = New DevExpress.XtraEditors.LabelControl()
        Me.lookupattachmenttypes = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl160 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn74 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn75 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn79 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn76 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn77 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn78 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraEntryCertificates = New DevExpress.XtraTab.XtraTabPage()
        Me.btncombinecerts = New DevExpress.XtraEditors.SimpleButton()
        Me.btnprintcertificate = New DevExpress.XtraEditors.SimpleButton()
        Me.btndeletecertificate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnsavecertificate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnnewcertificate = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.checkapplyall = New DevExpress.XtraEditors.CheckEdit()
        Me.btndisplaycertificate = New DevExpress.XtraEditors.SimpleButton()
        Me.Lookupcertificates = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl214 = New DevExpress.XtraEditors.LabelControl()
        Me.Memocertificate = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl167 = New DevExpress.XtraEditors.LabelControl()
        Me.texttemplatedescription = New DevExpress.XtraEditors.TextEdit()
        Me.texttemplateid = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.GridCertificate = New DevExpress.XtraGrid.GridControl()
        Me.GridView10 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn83 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn84 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn85 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn86 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn87 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn88 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Gridtemplates = New DevExpress.XtraGrid.GridControl()
        Me.GridView9 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn80 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn81 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn82 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.EntryHeaderGrid = New DevExpress.XtraGrid.GridControl()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn64 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl154 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl120 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl142 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl155 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl153 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl152 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl151 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage12 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelCostButtons = New System.Windows.Forms.Panel()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl201 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl200 = New DevExpress.XtraEditors.LabelControl()
        Me.TextFlagVariation = New DevExpress.XtraEditors.TextEdit()
        Me.btncostselectall = New DevExpress.XtraEditors.SimpleButton()
        Me.textselectedinvoice = New DevExpress.XtraEditors.TextEdit()
        Me.btnPivotCost = New DevExpress.XtraEditors.SimpleButton()
        Me.btngenerate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnclosecostings = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl166 = New DevExpress.XtraEditors.LabelControl()
        Me.btnclearselections = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPOS = New DevExpress.XtraEditors.SimpleButton()
        Me.btninvoicecostings = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl14 = New DevExpress.XtraEditors.GroupControl()
        Me.CostSheetItemsControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView11 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn89 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn90 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn91 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn92 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn93 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn94 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn95 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn96 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn97 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn98 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn99 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn100 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn101 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn102 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn103 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn104 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn127 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn128 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn181 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn182 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn184 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn213 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn185 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn186 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn183 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn187 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn188 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn189 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn191 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn214 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn203 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn204 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn205 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn206 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn207 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn215 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn218 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn233 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CostingPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ControlContainer5 = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.textcostingmode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl193 = New DevExpress.XtraEditors.LabelControl()
        Me.textchargedetails = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl184 = New DevExpress.XtraEditors.LabelControl()
        Me.textchargetype = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl183 = New DevExpress.XtraEditors.LabelControl()
        Me.textchargeamount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl182 = New DevExpress.XtraEditors.LabelControl()
        Me.btndeletecharge = New DevExpress.XtraEditors.SimpleButton()
        Me.btnsavecharge = New DevExpress.XtraEditors.SimpleButton()
        Me.btnaddcharge = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btn = New DevExpress.XtraEditors.SimpleButton()
        Me.GridAuditHeader = New DevExpress.XtraGrid.GridControl()
        Me.GridView14 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn118 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn119 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn120 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn121 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn122 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn123 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn124 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn125 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn126 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn129 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn130 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn131 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn132 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn133 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn134 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn144 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn145 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn146 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn147 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn148 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn149 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn150 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn151 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn152 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DxValidationProvider2 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DxValidationProvider3 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.PrintingSystem1 = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.PrintableComponentLink1 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.PrintingSystem2 = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.DxValidationProvider4 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.DxAssessmentValidator = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.PrintableComponentLink2 = New DevExpress.XtraPrinting.PrintableComponentLink(Me.components)
        Me.View_cost_sheet_itemsTableAdapter = New Global.Entries.reports_datasetTableAdapters.view_cost_sheet_itemsTableAdapter()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.View_purchase_ordersTableAdapter = New Global.Entries.reports_datasetTableAdapters.view_purchase_ordersTableAdapter()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StyleController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupCostPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupUtilities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerTop.SuspendLayout()
        Me.EntrySearch.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.textassessment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttracking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvessel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdeclaration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textImporter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkclosed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.Datestartdate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Datestartdate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEndDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckDateRange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mainsearchcontrolgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LineItems.SuspendLayout()
        Me.ControlContainer2.SuspendLayout()
        CType(Me.cboGridView.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LineItemGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryInsert, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EntrySummary.SuspendLayout()
        Me.ControlContainer3.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.EntryDetails.SuspendLayout()
        Me.EntryHeader.SuspendLayout()
        Me.ControlContainer1.SuspendLayout()
        CType(Me.HeaderPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PurchaseItems.SuspendLayout()
        Me.ControlContainer6.SuspendLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupAdmin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.XtraTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTab.SuspendLayout()
        Me.XtraTabPage9.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.texttransactionid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkinventory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupCreateEntry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.texttariffnumber_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrepacking_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textnetweight_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbocountryofOrigin_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpackages_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgrossweight_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textprocedure_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpackinglist_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrptunits_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpreceeding_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textregime_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsuppvalue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcpc_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.textsuppl_qty_unit_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplementaryqty_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplWeight_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinvoicequantity_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textitemname_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboagreementB_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbopackages_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textimportlicense_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttariffdescription_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsuppl_weight_unit_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplDescription_sum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.textprocessingstage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textlockedby.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textmanifest_reference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_regimes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_offices.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtArrival_Date.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtArrival_Date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.texttotalex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttotallanding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextAllDuties.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttotalid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttotalgst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttotalrrd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttotalet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textTotalsocialfee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextTotalAdminfee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.textentryratio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textbzratio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttotalcif.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttotalweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.texttotal_weight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcontainercount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttotal_packages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupfreights.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookuptypes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupnatures.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textprefix_sequence.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textprefix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateDeparted.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateDeparted.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvoyage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateactualdropoff.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateactualdropoff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextConsignment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textstatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textlossrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textInvoice_number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDocument_received.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDocument_received.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dt_duedate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dt_duedate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdocumentnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textreference_number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_documenttype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoice_date.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoice_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcontainer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_Cat_countries.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_deliveryTerms.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_destinationcountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_currencies.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textexchrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textPreviousPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpreviousname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textloadingPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textloadingname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.textsupplierscity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplieraddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_suppliers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.textconsigneescity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textconsigneeaddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_importers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.TextTransportMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_vessel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_agreements.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdischargePlace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_goodsLocations.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.cbo_cat_declarants.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrepresentative.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.textbranchid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_paymentterms.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_banks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textfinancials.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsubclassification.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage8.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraItemsTab.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.XtraTariff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTariff.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.cpcgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.gridTariff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ratesview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.textadditional.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textitemcost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdiscount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textitemfob.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textExchangeRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbocurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.textbondingnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsourceentry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_item_supplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentrynumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrowid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textlinenumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textmultiple.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentrygroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpurchaseorder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateItemInvoiceDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateItemInvoiceDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textItemInvoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpagenumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textstocknumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.textinventorydescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttariffdescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textitemname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textimportlicense.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinvoicequantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbopackages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplementaryqty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsuppl_weight_unit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboagreementB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.texttariffnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbocountryofOrigin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcpc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBankNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textregime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textprocedure.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpreceeding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBond.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgrossweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textnetweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrptunits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpackages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textpackinglist.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrepacking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcifvalue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.textadminfeecode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsocialfeecode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPkgDefault.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textexcise_divisor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textex_symbol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkautolookup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.checkrefresh.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookuprrdtax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupexcisetax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textexcise.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textexciseexemption.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textexrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcostings.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinsurance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textfobvalue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textfreight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textidexemptrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textidrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrrdrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrrdexemptrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcifBase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textenvironmental.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textimport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textetexemptrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrrd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgstexemptrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textetrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgstrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrrdcalculationMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcalculationMode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textunit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textothercost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraVehicleTab.SuspendLayout()
        CType(Me.textvehiclebill.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textvehicleprice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_vehicletype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.XtraTabPage13.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage11.SuspendLayout()
        CType(Me.cbogroupingmode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl4.SuspendLayout()
        Me.XtraTabPage14.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textexcisetaxes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkdelete.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textlastgrouping.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttotaltaxes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textlandingtaxes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrrdtaxes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textettaxes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgsttaxes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textidtaxes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textlanrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textothrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdrarate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textinsrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textfrtrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textfobrate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_lancurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_othcurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_dracurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_inscurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_frtcurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_fobcurrency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcalculatedratio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textlanding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textother.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdrayage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsummaryinsurance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsummaryfreight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttotalfob.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage10.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl3.SuspendLayout()
        Me.XtraEntryItems.SuspendLayout()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.chkLockItemPg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.datelimit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datelimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupwarehouse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datedelivered.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datedelivered.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datepaid.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datepaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textassessmentnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateassessment.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateassessment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridSummaryItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.cboentrypaymentcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboentrycurrencycode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupsum_country.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentrydocumentnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentryexchangerate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboentrydocumenttype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthsupplweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthsupplquantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textHLineItems.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textHGrossWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthnetweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthPackages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.textsuppliercode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsuppliercity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplierstreet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsuppliername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.textmarks1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Textmarks2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textconsigneename.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textconsigneeCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textconsigneeStreet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.chkLockHeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.TexthExcise.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthadminfee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthsocialfee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthfreight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthcifvalue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthrrd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthgst.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthimportduty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthdiscount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texthadditional.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    End Sub
End Class
