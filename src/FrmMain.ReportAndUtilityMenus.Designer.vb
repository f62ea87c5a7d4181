Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        CType(Me.texthinvoiceamount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.texttopmessage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentrypackages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentryitemcount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboentrycustomsoffice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textEntryPageCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentrycode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentryregime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraEntryDocuments.SuspendLayout()
        CType(Me.attachmentpanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.attachmentpanel.SuspendLayout()
        CType(Me.dateAttacheddocumentdate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateAttacheddocumentdate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textattacheddocument.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupattachmenttypes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraEntryCertificates.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.checkapplyall.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lookupcertificates.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Memocertificate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttemplatedescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttemplateid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GridCertificate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.Gridtemplates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.EntryHeaderGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage12.SuspendLayout()
        Me.PanelCostButtons.SuspendLayout()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextFlagVariation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textselectedinvoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl14.SuspendLayout()
        CType(Me.CostSheetItemsControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CostingPanel.SuspendLayout()
        Me.ControlContainer5.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.textcostingmode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textchargedetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textchargetype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textchargeamount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridAuditHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintingSystem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintingSystem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxValidationProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxAssessmentValidator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Currently Used by"
        Me.GridColumn10.FieldName = "used_by"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn10.Width = 147
        '
        'GridColumn208
        '
        Me.GridColumn208.Caption = "Grouped"
        Me.GridColumn208.FieldName = "grouping_mode"
        Me.GridColumn208.Name = "GridColumn208"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Declaration Type"
        Me.GridColumn2.FieldName = "transaction_type"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 89
        '
        'GridColumn105
        '
        Me.GridColumn105.Caption = "Bond?"
        Me.GridColumn105.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn105.FieldName = "bond"
        Me.GridColumn105.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn105.Name = "GridColumn105"
        Me.GridColumn105.OptionsColumn.AllowEdit = False
        Me.GridColumn105.Visible = True
        Me.GridColumn105.VisibleIndex = 4
        Me.GridColumn105.Width = 52
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'GridColumn220
        '
        Me.GridColumn220.Caption = "Disc."
        Me.GridColumn220.FieldName = "discontinued"
        Me.GridColumn220.Name = "GridColumn220"
        '
        'GridColumn236
        '
        Me.GridColumn236.Caption = "Repack"
        Me.GridColumn236.FieldName = "repack"
        Me.GridColumn236.Name = "GridColumn236"
        '
        'GridColumn109
        '
        Me.GridColumn109.Caption = "Ordered"
        Me.GridColumn109.FieldName = "quantity"
        Me.GridColumn109.Name = "GridColumn109"
        Me.GridColumn109.OptionsColumn.AllowEdit = False
        Me.GridColumn109.Visible = True
        Me.GridColumn109.VisibleIndex = 4
        Me.GridColumn109.Width = 79
        '
        'GridColumn111
        '
        Me.GridColumn111.Caption = "Item Price"
        Me.GridColumn111.FieldName = "price"
        Me.GridColumn111.Name = "GridColumn111"
        Me.GridColumn111.OptionsColumn.AllowEdit = False
        Me.GridColumn111.Visible = True
        Me.GridColumn111.VisibleIndex = 6
        Me.GridColumn111.Width = 95
        '
        'GridColumn110
        '
        Me.GridColumn110.Caption = "Received"
        Me.GridColumn110.FieldName = "received"
        Me.GridColumn110.Name = "GridColumn110"
        Me.GridColumn110.OptionsColumn.AllowEdit = False
        Me.GridColumn110.Visible = True
        Me.GridColumn110.VisibleIndex = 5
        Me.GridColumn110.Width = 87
        '
        'GridColumn176
        '
        Me.GridColumn176.Caption = "Bond?"
        Me.GridColumn176.ColumnEdit = Me.RepositoryItemCheckEdit4
        Me.GridColumn176.FieldName = "bond"
        Me.GridColumn176.Name = "GridColumn176"
        Me.GridColumn176.Visible = True
        Me.GridColumn176.VisibleIndex = 14
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.AutoHeight = False
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        Me.RepositoryItemCheckEdit4.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit4.ValueUnchecked = "N"
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Regime"
        Me.GridColumn41.FieldName = "regime_code"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 6
        Me.GridColumn41.Width = 59
        '
        'GridColumn190
        '
        Me.GridColumn190.Caption = "ToBond"
        Me.GridColumn190.FieldName = "bond"
        Me.GridColumn190.Name = "GridColumn190"
        '
        'GridColumn217
        '
        Me.GridColumn217.Caption = "PctChange"
        Me.GridColumn217.DisplayFormat.FormatString = "n1"
        Me.GridColumn217.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn217.FieldName = "pct_incr"
        Me.GridColumn217.Name = "GridColumn217"
        Me.GridColumn217.Visible = True
        Me.GridColumn217.VisibleIndex = 21
        '
        'GridColumn216
        '
        Me.GridColumn216.Caption = "CostIncr"
        Me.GridColumn216.FieldName = "price_increase"
        Me.GridColumn216.Name = "GridColumn216"
        '
        'StyleController1
        '
        Me.StyleController1.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.StyleController1.AppearanceDisabled.Options.UseBackColor = True
        Me.StyleController1.AppearanceFocused.BackColor = System.Drawing.Color.LemonChiffon
        Me.StyleController1.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StyleController1.AppearanceFocused.Options.UseBackColor = True
        Me.StyleController1.AppearanceFocused.Options.UseFont = True
        Me.StyleController1.AppearanceReadOnly.BackColor = System.Drawing.Color.Ivory
        Me.StyleController1.AppearanceReadOnly.Options.UseBackColor = True
        '
        'PopupReports
        '
        Me.PopupReports.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MNUGSTWORKSHEET), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemEPZ), New DevExpress.XtraBars.LinkPersistInfo(Me.BarWSheetSummary), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonApplication), New DevExpress.XtraBars.LinkPersistInfo(Me.BarBtnTransit), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonOutofCharge), New DevExpress.XtraBars.LinkPersistInfo(Me.barauditheader), New DevExpress.XtraBars.LinkPersistInfo(Me.BarInvoiceSequence), New DevExpress.XtraBars.LinkPersistInfo(Me.BarThirdSchedule)})
        Me.PopupReports.Manager = Me.BarManager3
        Me.PopupReports.Name = "PopupReports"
        '
        'MNUGSTWORKSHEET
        '
        Me.MNUGSTWORKSHEET.Caption = "Worksheet"
        Me.MNUGSTWORKSHEET.Id = 0
        Me.MNUGSTWORKSHEET.Name = "MNUGSTWORKSHEET"
        Me.MNUGSTWORKSHEET.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUGSTWORKSHEET.UseOwnFont = True
        '
        'BarButtonItemEPZ
        '
        Me.BarButtonItemEPZ.Caption = "Worksheet (EPZ)"
        Me.BarButtonItemEPZ.Id = 11
        Me.BarButtonItemEPZ.Name = "BarButtonItemEPZ"
        Me.BarButtonItemEPZ.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemEPZ.UseOwnFont = True
        '
        'BarWSheetSummary
        '
        Me.BarWSheetSummary.Caption = "Worksheet Summary"
        Me.BarWSheetSummary.Id = 5
        Me.BarWSheetSummary.Name = "BarWSheetSummary"
        Me.BarWSheetSummary.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarWSheetSummary.UseOwnFont = True
        '
        'BarButtonApplication
        '
        Me.BarButtonApplication.Caption = "Container Application"
        Me.BarButtonApplication.Id = 1
        Me.BarButtonApplication.Name = "BarButtonApplication"
        Me.BarButtonApplication.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonApplication.UseOwnFont = True
        '
        'BarBtnTransit
        '
        Me.BarBtnTransit.Caption = "Container Application (Trx)"
        Me.BarBtnTransit.Id = 10
        Me.BarBtnTransit.Name = "BarBtnTransit"
        Me.BarBtnTransit.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarBtnTransit.UseOwnFont = True
        '
        'BarButtonOutofCharge
        '
        Me.BarButtonOutofCharge.Caption = "Out of Charge Note"
        Me.BarButtonOutofCharge.Id = 2
        Me.BarButtonOutofCharge.Name = "BarButtonOutofCharge"
        Me.BarButtonOutofCharge.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonOutofCharge.UseOwnFont = True
        '
        'barauditheader
        '
        Me.barauditheader.Caption = "Audit Trail (Header)"
        Me.barauditheader.Id = 3
        Me.barauditheader.Name = "barauditheader"
        Me.barauditheader.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barauditheader.UseOwnFont = True
        Me.barauditheader.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'BarInvoiceSequence
        '
        Me.BarInvoiceSequence.Caption = "Invoice Sequence Sheet"
        Me.BarInvoiceSequence.Id = 4
        Me.BarInvoiceSequence.Name = "BarInvoiceSequence"
        Me.BarInvoiceSequence.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarInvoiceSequence.UseOwnFont = True
        '
        'BarThirdSchedule
        '
        Me.BarThirdSchedule.Caption = "Third Schedule"
        Me.BarThirdSchedule.Id = 9
        Me.BarThirdSchedule.Name = "BarThirdSchedule"
        Me.BarThirdSchedule.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarThirdSchedule.UseOwnFont = True
        '
        'BarManager3
        '
        Me.BarManager3.DockControls.Add(Me.BarDockControl5)
        Me.BarManager3.DockControls.Add(Me.BarDockControl6)
        Me.BarManager3.DockControls.Add(Me.BarDockControl7)
        Me.BarManager3.DockControls.Add(Me.BarDockControl8)
        Me.BarManager3.Form = Me
        Me.BarManager3.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.MNUGSTWORKSHEET, Me.BarButtonApplication, Me.BarButtonOutofCharge, Me.barauditheader, Me.BarInvoiceSequence, Me.BarWSheetSummary, Me.bbtnCost1, Me.bbtnCost2, Me.bbtnExcelCosts, Me.BarThirdSchedule, Me.BarBtnTransit, Me.BarButtonItemEPZ, Me.bbtncost3, Me.btncoversheet})
        Me.BarManager3.MaxItemId = 14
        '
        'BarDockControl5
        '
        Me.BarDockControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'BarDockControl6
        '
        Me.BarDockControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'BarDockControl7
        '
        Me.BarDockControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'BarDockControl8
        '
        Me.BarDockControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'bbtnCost1
        '
        Me.bbtnCost1.Caption = "Cost Sheet 1"
        Me.bbtnCost1.Id = 6
        Me.bbtnCost1.Name = "bbtnCost1"
        Me.bbtnCost1.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtnCost1.UseOwnFont = True
        '
        'bbtnCost2
        '
        Me.bbtnCost2.Caption = "Cost Sheet 2"
        Me.bbtnCost2.Id = 7
        Me.bbtnCost2.Name = "bbtnCost2"
        Me.bbtnCost2.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtnCost2.UseOwnFont = True
        '
        'bbtnExcelCosts
        '
        Me.bbtnExcelCosts.Caption = "Export to Excel"
        Me.bbtnExcelCosts.Id = 8
        Me.bbtnExcelCosts.Name = "bbtnExcelCosts"
        Me.bbtnExcelCosts.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtnExcelCosts.UseOwnFont = True
        '
        'bbtncost3
        '
        Me.bbtncost3.Caption = "Cost Sheet (Old Format)"
        Me.bbtncost3.Id = 12
        Me.bbtncost3.Name = "bbtncost3"
        Me.bbtncost3.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtncost3.UseOwnFont = True
        '
        'btncoversheet
        '
        Me.btncoversheet.Caption = "Cover Sheet"
        Me.btncoversheet.Id = 13
        Me.btncoversheet.Name = "btncoversheet"
        Me.btncoversheet.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncoversheet.UseOwnFont = True
        '
        'DropDownButton2
        '
        Me.DropDownButton2.AllowDrop = True
        Me.DropDownButton2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DropDownButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DropDownButton2.Appearance.Options.UseBackColor = True
        Me.DropDownButton2.Appearance.Options.UseFont = True
        Me.DropDownButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.DropDownButton2.DropDownControl = Me.PopupCostPrint
        Me.DropDownButton2.ImageIndex = 6
        Me.DropDownButton2.ImageList = Me.ImageCollection2
        Me.DropDownButton2.Location = New System.Drawing.Point(334, 5)
        Me.DropDownButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DropDownButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DropDownButton2.Name = "DropDownButton2"
        Me.DropDownButton2.Size = New System.Drawing.Size(152, 37)
        Me.DropDownButton2.TabIndex = 206
        Me.DropDownButton2.Text = "Print "
        '
        'PopupCostPrint
        '
        Me.PopupCostPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnCost1), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnCost2), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnExcelCosts), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtncost3), New DevExpress.XtraBars.LinkPersistInfo(Me.btncoversheet)})
        Me.PopupCostPrint.Manager = Me.BarManager3
        Me.PopupCostPrint.Name = "PopupCostPrint"
        '
        'ImageCollection2
        '
        Me.ImageCollection2.ImageSize = New System.Drawing.Size(32, 32)
        Me.ImageCollection2.ImageStream = CType(resources.GetObject("ImageCollection2.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'PopupUtilities
        '
        Me.PopupUtilities.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonACE), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.barbtnRatio), New DevExpress.XtraBars.LinkPersistInfo(Me.BarBtnSummary), New DevExpress.XtraBars.LinkPersistInfo(Me.BarResequence), New DevExpress.XtraBars.LinkPersistInfo(Me.barbtnWeights), New DevExpress.XtraBars.LinkPersistInfo(Me.BarResetRates), New DevExpress.XtraBars.LinkPersistInfo(Me.barerrorchecker), New DevExpress.XtraBars.LinkPersistInfo(Me.barinitializeItems), New DevExpress.XtraBars.LinkPersistInfo(Me.BarXMLExporter), New DevExpress.XtraBars.LinkPersistInfo(Me.MNUASYCUDAFORMAT), New DevExpress.XtraBars.LinkPersistInfo(Me.btncancelentry), New DevExpress.XtraBars.LinkPersistInfo(Me.BarImportTariff), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonDelete), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuwaybill), New DevExpress.XtraBars.LinkPersistInfo(Me.BarRelink), New DevExpress.XtraBars.LinkPersistInfo(Me.btnoverleafMessage)})
        Me.PopupUtilities.Manager = Me.BarManager2
        Me.PopupUtilities.Name = "PopupUtilities"
        '
        'BarButtonACE
        '
        Me.BarButtonACE.Caption = "Import Records"
        Me.BarButtonACE.Id = 15
        Me.BarButtonACE.Name = "BarButtonACE"
        Me.BarButtonACE.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonACE.UseOwnFont = True
        Me.BarButtonACE.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Additional Charges (Costings)"
        Me.BarButtonItem5.Id = 21
        Me.BarButtonItem5.Name = "BarButtonItem5"
        Me.BarButtonItem5.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem5.UseOwnFont = True
        Me.BarButtonItem5.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'barbtnRatio
        '
        Me.barbtnRatio.Caption = "Ratio Charges"
        Me.barbtnRatio.Id = 7
        Me.barbtnRatio.Name = "barbtnRatio"
        Me.barbtnRatio.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barbtnRatio.UseOwnFont = True
        '
        'BarBtnSummary
        '
        Me.BarBtnSummary.Caption = "Summarize Entry"
        Me.BarBtnSummary.Id = 6
        Me.BarBtnSummary.Name = "BarBtnSummary"
        Me.BarBtnSummary.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarBtnSummary.UseOwnFont = True
        Me.BarBtnSummary.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'BarResequence
        '
        Me.BarResequence.Caption = "Resequence Entry (Line #)"
        Me.BarResequence.Id = 20
        Me.BarResequence.Name = "BarResequence"
        Me.BarResequence.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarResequence.UseOwnFont = True
        '
        'barbtnWeights
        '
        Me.barbtnWeights.Caption = "Reset / Adjust values"
        Me.barbtnWeights.Id = 8
        Me.barbtnWeights.Name = "barbtnWeights"
        Me.barbtnWeights.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!)
        Me.barbtnWeights.UseOwnFont = True
        '
        'BarResetRates
        '
        Me.BarResetRates.Caption = "Recheck / Reset Tax Rates"
        Me.BarResetRates.Id = 26
        Me.BarResetRates.Name = "BarResetRates"
        Me.BarResetRates.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarResetRates.UseOwnFont = True
        '
        'barerrorchecker
        '
        Me.barerrorchecker.Caption = "Error Checker"
        Me.barerrorchecker.Id = 25
        Me.barerrorchecker.Name = "barerrorchecker"
        Me.barerrorchecker.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barerrorchecker.UseOwnFont = True
        '
        'barinitializeItems
        '
        Me.barinitializeItems.Caption = "View Deleted Items"
        Me.barinitializeItems.Id = 27
        Me.barinitializeItems.Name = "barinitializeItems"
        Me.barinitializeItems.OwnFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barinitializeItems.UseOwnFont = True
        Me.barinitializeItems.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'BarXMLExporter
        '
        Me.BarXMLExporter.Caption = "Alreno Entry Sharing"
        Me.BarXMLExporter.Id = 22
        Me.BarXMLExporter.Name = "BarXMLExporter"
        Me.BarXMLExporter.OwnFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarXMLExporter.UseOwnFont = True
        '
        'MNUASYCUDAFORMAT
        '
        Me.MNUASYCUDAFORMAT.Caption = "Export to XML (ASYCUDA Format)"
        Me.MNUASYCUDAFORMAT.Id = 12
        Me.MNUASYCUDAFORMAT.Name = "MNUASYCUDAFORMAT"
        Me.MNUASYCUDAFORMAT.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUASYCUDAFORMAT.UseOwnFont = True
        '
        'btncancelentry
        '
        Me.btncancelentry.Caption = "Cancel Entry"
        Me.btncancelentry.Id = 32
        Me.btncancelentry.Name = "btncancelentry"
        Me.btncancelentry.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncancelentry.UseOwnFont = True
        '
        'BarImportTariff
        '
        Me.BarImportTariff.Caption = "Import Tariff from Excel"
        Me.BarImportTariff.Id = 28
        Me.BarImportTariff.Name = "BarImportTariff"
        Me.BarImportTariff.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarImportTariff.UseOwnFont = True
        '
        'BarButtonDelete
        '
        Me.BarButtonDelete.Caption = "Delete Items (Selection)"
        Me.BarButtonDelete.Id = 29
        Me.BarButtonDelete.Name = "BarButtonDelete"
        Me.BarButtonDelete.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonDelete.UseOwnFont = True
        '
        'mnuwaybill
        '
        Me.mnuwaybill.Caption = "Export to XML (Waybill Format)"
        Me.mnuwaybill.Id = 30
        Me.mnuwaybill.Name = "mnuwaybill"
        Me.mnuwaybill.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuwaybill.UseOwnFont = True
        Me.mnuwaybill.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'BarRelink
        '
        Me.BarRelink.Caption = "Relink Bonding Number"
        Me.BarRelink.Id = 31
        Me.BarRelink.Name = "BarRelink"
        Me.BarRelink.OwnFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarRelink.UseOwnFont = True
        Me.BarRelink.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'btnoverleafMessage
        '
        Me.btnoverleafMessage.Caption = "Entry Overleaf Message"
        Me.btnoverleafMessage.Id = 34
        Me.btnoverleafMessage.Name = "btnoverleafMessage"
        Me.btnoverleafMessage.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnoverleafMessage.UseOwnFont = True
        '
        'BarManager2
        '
        Me.BarManager2.DockControls.Add(Me.BarDockControl1)
        Me.BarManager2.DockControls.Add(Me.BarDockControl2)
        Me.BarManager2.DockControls.Add(Me.BarDockControl3)
        Me.BarManager2.DockControls.Add(Me.BarDockControl4)
        Me.BarManager2.DockManager = Me.DockManager1
        Me.BarManager2.Form = Me
        Me.BarManager2.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarBtnSummary, Me.barbtnRatio, Me.barbtnWeights, Me.barbtnInvoices, Me.BarSubItem1, Me.BarResequenceLine, Me.MNUASYCUDAFORMAT, Me.BarButtonACE, Me.BarResetInvoiceLines, Me.BarButtonDeleteLines, Me.BarResequence, Me.BarButtonItem5, Me.BarXMLExporter, Me.barbuttoninsert, Me.BarRenumberInv, Me.barerrorchecker, Me.BarResetRates, Me.barinitializeItems, Me.BarImportTariff, Me.BarButtonDelete, Me.mnuwaybill, Me.BarRelink, Me.btnoverleafMessage, Me.btncancelentry})
        Me.BarManager2.MaxItemId = 35
        '
        'BarDockControl1
        '
        Me.BarDockControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerTop})
        Me.DockManager1.Form = Me
        Me.DockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.EntrySummary, Me.EntryDetails, Me.EntryHeader, Me.PurchaseItems})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerTop
        '
        Me.hideContainerTop.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.hideContainerTop.Controls.Add(Me.EntrySearch)
        Me.hideContainerTop.Controls.Add(Me.LineItems)
        Me.hideContainerTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.hideContainerTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hideContainerTop.Location = New System.Drawing.Point(0, 0)
        Me.hideContainerTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.hideContainerTop.Name = "hideContainerTop"
        Me.hideContainerTop.Size = New System.Drawing.Size(1372, 22)
        '
        'EntrySearch
        '
        Me.EntrySearch.AutoScroll = True
        Me.EntrySearch.Controls.Add(Me.DockPanel1_Container)
        Me.EntrySearch.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.EntrySearch.FloatVertical = True
        Me.EntrySearch.ID = New System.Guid("c16b04a2-f48f-4a7f-becd-cfee4503a396")
        Me.EntrySearch.Location = New System.Drawing.Point(0, -710)
        Me.EntrySearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EntrySearch.Name = "EntrySearch"
        Me.EntrySearch.Options.AllowFloating = False
        Me.EntrySearch.Options.FloatOnDblClick = False
        Me.EntrySearch.Options.ShowAutoHideButton = False
        Me.EntrySearch.Options.ShowCloseButton = False
        Me.EntrySearch.Options.ShowMaximizeButton = False
        Me.EntrySearch.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.EntrySearch.SavedIndex = 0
        Me.EntrySearch.Size = New System.Drawing.Size(1372, 710)
        Me.EntrySearch.TabsPosition = DevExpress.XtraBars.Docking.TabsPosition.Top
        Me.EntrySearch.Text = "Customs Declaration Search"
        Me.EntrySearch.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.PanelControl1)
        Me.DockPanel1_Container.Controls.Add(Me.mainsearchcontrolgrid)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 25)
        Me.DockPanel1_Container.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1366, 682)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.PanelControl1.Appearance.ForeColor = System.Drawing.Color.PeachPuff
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseBorderColor = True
        Me.PanelControl1.Appearance.Options.UseForeColor = True
        Me.PanelControl1.Appearance.Options.UseTextOptions = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.PanelControl1.Controls.Add(Me.LabelControl279)
        Me.PanelControl1.Controls.Add(Me.textassessment)
        Me.PanelControl1.Controls.Add(Me.texttracking)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.LabelControl199)
        Me.PanelControl1.Controls.Add(Me.textvessel)
        Me.PanelControl1.Controls.Add(Me.LabelControl198)
        Me.PanelControl1.Controls.Add(Me.ComboBoxEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl93)
        Me.PanelControl1.Controls.Add(Me.LabelControl197)
        Me.PanelControl1.Controls.Add(Me.LabelControl196)
        Me.PanelControl1.Controls.Add(Me.textdeclaration)
        Me.PanelControl1.Controls.Add(Me.textImporter)
        Me.PanelControl1.Controls.Add(Me.LabelControl97)
        Me.PanelControl1.Controls.Add(Me.LabelControl52)
        Me.PanelControl1.Controls.Add(Me.textsupplier)
        Me.PanelControl1.Controls.Add(Me.checkclosed)
        Me.PanelControl1.Controls.Add(Me.btnrefresh)
        Me.PanelControl1.Controls.Add(Me.GroupBox18)
        Me.PanelControl1.Controls.Add(Me.GroupBox17)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.TextEdit12)
        Me.PanelControl1.Controls.Add(Me.btnclose)
        Me.PanelControl1.Controls.Add(Me.textselectedentry)
        Me.PanelControl1.Controls.Add(Me.btnprintdeclarationList)
        Me.PanelControl1.Controls.Add(Me.LabelControl40)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1366, 132)
        Me.PanelControl1.TabIndex = 2
        '
        'LabelControl279
        '
        Me.LabelControl279.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl279.Appearance.Options.UseFont = True
        Me.LabelControl279.Location = New System.Drawing.Point(15, 60)
        Me.LabelControl279.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl279.Name = "LabelControl279"
        Me.LabelControl279.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl279.TabIndex = 372
        Me.LabelControl279.Text = "Assmt #"
        '
        'textassessment
        '
        Me.textassessment.Location = New System.Drawing.Point(77, 60)
        Me.textassessment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textassessment.Name = "textassessment"
        Me.textassessment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textassessment.Properties.Appearance.Options.UseFont = True
        Me.textassessment.Size = New System.Drawing.Size(118, 23)
        Me.textassessment.StyleController = Me.StyleController1
        Me.textassessment.TabIndex = 2
        Me.textassessment.ToolTip = "Search by the Customs  Department Assessment Number"
        '
        'texttracking
        '
        Me.texttracking.Location = New System.Drawing.Point(77, 34)
        Me.texttracking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttracking.Name = "texttracking"
        Me.texttracking.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttracking.Properties.Appearance.Options.UseFont = True
        Me.texttracking.Size = New System.Drawing.Size(118, 23)
        Me.texttracking.StyleController = Me.StyleController1
        Me.texttracking.TabIndex = 1
        Me.texttracking.ToolTip = "Enter the In-house Reference Number"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(654, 89)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(153, 37)
        Me.SimpleButton1.TabIndex = 369
        Me.SimpleButton1.Text = "Clear Values"
        Me.SimpleButton1.ToolTip = "Initialize the Search Values / parameters"
        '
        'LabelControl199
        '
        Me.LabelControl199.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl199.Appearance.Options.UseFont = True
        Me.LabelControl199.Location = New System.Drawing.Point(203, 60)
        Me.LabelControl199.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl199.Name = "LabelControl199"
        Me.LabelControl199.Size = New System.Drawing.Size(41, 18)
        Me.LabelControl199.TabIndex = 368
        Me.LabelControl199.Text = "Vessel"
        '
        'textvessel
        '
        Me.textvessel.Location = New System.Drawing.Point(269, 60)
        Me.textvessel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvessel.Name = "textvessel"
        Me.textvessel.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvessel.Properties.Appearance.Options.UseFont = True
        Me.textvessel.Size = New System.Drawing.Size(118, 23)
        Me.textvessel.StyleController = Me.StyleController1
        Me.textvessel.TabIndex = 7
        Me.textvessel.ToolTip = "Search by Name of Vessel"
        '
        'LabelControl198
        '
        Me.LabelControl198.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl198.Appearance.Options.UseFont = True
        Me.LabelControl198.Location = New System.Drawing.Point(15, 84)
        Me.LabelControl198.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl198.Name = "LabelControl198"
        Me.LabelControl198.Size = New System.Drawing.Size(41, 18)
        Me.LabelControl198.TabIndex = 366
        Me.LabelControl198.Text = "Status"
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.EditValue = "OPEN"
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(77, 84)
        Me.ComboBoxEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEdit1.Properties.Appearance.Options.UseFont = True
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"All Statuses", "CLOSED", "OPEN", "CANCELLED"})
        Me.ComboBoxEdit1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(118, 23)
        Me.ComboBoxEdit1.TabIndex = 3
        Me.ComboBoxEdit1.ToolTip = "Search by Entry Status (Drop down to view Options)"
        '
        'LabelControl93
        '
        Me.LabelControl93.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl93.Appearance.Options.UseFont = True
        Me.LabelControl93.Location = New System.Drawing.Point(941, 79)
        Me.LabelControl93.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl93.Name = "LabelControl93"
        Me.LabelControl93.Size = New System.Drawing.Size(11, 18)
        Me.LabelControl93.TabIndex = 87
        Me.LabelControl93.Text = "D"
        Me.LabelControl93.Visible = False
        '
        'LabelControl197
        '
        Me.LabelControl197.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl197.Appearance.Options.UseFont = True
        Me.LabelControl197.Location = New System.Drawing.Point(15, 10)
        Me.LabelControl197.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl197.Name = "LabelControl197"
        Me.LabelControl197.Size = New System.Drawing.Size(45, 18)
        Me.LabelControl197.TabIndex = 364
        Me.LabelControl197.Text = "Entry#"
    End Sub

End Class
