Partial Class FrmDefaultValues
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.HeaderPanel = New DevExpress.XtraEditors.PanelControl()
        Me.lookupfreights = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.lookupnatures = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.lookuptypes = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.textwhlimit = New DevExpress.XtraEditors.TextEdit()
        Me.textschedule = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.textlinelength = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.cbo_cat_documents = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.cbo_cat_agreements = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.textdischargePlace = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.cbo_cat_vessels = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.texttransactionid = New DevExpress.XtraEditors.TextEdit()
        Me.textloss = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.textcustomsname = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl159 = New DevExpress.XtraEditors.LabelControl()
        Me.textsubclassification = New DevExpress.XtraEditors.TextEdit()
        Me.textfinancials = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl158 = New DevExpress.XtraEditors.LabelControl()
        Me.cbodestination = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.cbogroupingmode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.textPreviousName = New DevExpress.XtraEditors.TextEdit()
        Me.textLoadingName = New DevExpress.XtraEditors.TextEdit()
        Me.textPreviousPort = New DevExpress.XtraEditors.TextEdit()
        Me.textloadingPort = New DevExpress.XtraEditors.TextEdit()
        Me.cbo_cat_banks = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbo_cat_declarants = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbo_cat_offices = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbo_cat_goodslocations = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbo_cat_paymentterms = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbo_cat_deliveryTerms = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbo_cat_regimes = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbo_cat_currencies = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbo_cat_suppliers = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboentryType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbo_cat_importers = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbo_Cat_countries = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.textemailaddress = New DevExpress.XtraEditors.TextEdit()
        Me.textcellular = New DevExpress.XtraEditors.TextEdit()
        Me.texttelephone = New DevExpress.XtraEditors.TextEdit()
        Me.textcity = New DevExpress.XtraEditors.TextEdit()
        Me.textbusinessaddress = New DevExpress.XtraEditors.TextEdit()
        Me.textcustomername = New DevExpress.XtraEditors.TextEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.checkincludeLanding = New DevExpress.XtraEditors.CheckEdit()
        Me.LookUpSocialFee = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.textlanexchange = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.TextShipmentpath = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.lookupfrombondvessel = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.lookupFromBondSupplier = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.textalrenopath = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.textasycudapath = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.btnwarehouses = New DevExpress.XtraEditors.SimpleButton()
        Me.cbo_cat_warehouses = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbo_cat_vehicletype = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.Textfilter = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.cbo_cat_category = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbo_cat_packagetype = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbo_cat_departments = New DevExpress.XtraEditors.LookUpEdit()
        Me.textcatalogue = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.textgeneralprocedure = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.textcpccode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.texteccode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.texttariffnumber = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.textgrossweight = New DevExpress.XtraEditors.TextEdit()
        Me.textnetweight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.btnImage = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNew = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLogo = New DevExpress.XtraEditors.SimpleButton()
        Me.btncoat = New DevExpress.XtraEditors.SimpleButton()
        Me.lookupadminfee = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.HeaderPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        CType(Me.lookupfreights.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupnatures.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookuptypes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textwhlimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textschedule.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textlinelength.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_documents.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_agreements.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textdischargePlace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_vessels.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttransactionid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textloss.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcustomsname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsubclassification.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textfinancials.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbodestination.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbogroupingmode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textPreviousName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textLoadingName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textPreviousPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textloadingPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_banks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_declarants.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_offices.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_goodslocations.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_paymentterms.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_deliveryTerms.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_regimes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_currencies.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_suppliers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboentryType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_importers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_Cat_countries.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.textemailaddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcellular.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttelephone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textbusinessaddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcustomername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.checkincludeLanding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpSocialFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textlanexchange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextShipmentpath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupfrombondvessel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupFromBondSupplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textalrenopath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textasycudapath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_warehouses.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_vehicletype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Textfilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.cbo_cat_category.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_packagetype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbo_cat_departments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcatalogue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgeneralprocedure.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textcpccode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texteccode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.texttariffnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textgrossweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textnetweight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupadminfee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Enabled = False
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 15)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1195, 540)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.HeaderPanel)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1186, 507)
        Me.XtraTabPage1.Text = "Startup Values"
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.HeaderPanel.Controls.Add(Me.lookupfreights)
        Me.HeaderPanel.Controls.Add(Me.LabelControl53)
        Me.HeaderPanel.Controls.Add(Me.lookupnatures)
        Me.HeaderPanel.Controls.Add(Me.LabelControl51)
        Me.HeaderPanel.Controls.Add(Me.lookuptypes)
        Me.HeaderPanel.Controls.Add(Me.LabelControl52)
        Me.HeaderPanel.Controls.Add(Me.LabelControl50)
        Me.HeaderPanel.Controls.Add(Me.textwhlimit)
        Me.HeaderPanel.Controls.Add(Me.textschedule)
        Me.HeaderPanel.Controls.Add(Me.LabelControl49)
        Me.HeaderPanel.Controls.Add(Me.textlinelength)
        Me.HeaderPanel.Controls.Add(Me.LabelControl43)
        Me.HeaderPanel.Controls.Add(Me.cbo_cat_documents)
        Me.HeaderPanel.Controls.Add(Me.LabelControl38)
        Me.HeaderPanel.Controls.Add(Me.cbo_cat_agreements)
        Me.HeaderPanel.Controls.Add(Me.LabelControl37)
        Me.HeaderPanel.Controls.Add(Me.textdischargePlace)
        Me.HeaderPanel.Controls.Add(Me.LabelControl29)
        Me.HeaderPanel.Controls.Add(Me.cbo_cat_vessels)
        Me.HeaderPanel.Controls.Add(Me.LabelControl28)
        Me.HeaderPanel.Controls.Add(Me.texttransactionid)
        Me.HeaderPanel.Controls.Add(Me.textloss)
        Me.HeaderPanel.Controls.Add(Me.LabelControl27)
        Me.HeaderPanel.Controls.Add(Me.LabelControl26)
        Me.HeaderPanel.Controls.Add(Me.textcustomsname)
        Me.HeaderPanel.Controls.Add(Me.LabelControl159)
        Me.HeaderPanel.Controls.Add(Me.textsubclassification)
        Me.HeaderPanel.Controls.Add(Me.textfinancials)
        Me.HeaderPanel.Controls.Add(Me.LabelControl158)
        Me.HeaderPanel.Controls.Add(Me.cbodestination)
        Me.HeaderPanel.Controls.Add(Me.LabelControl25)
        Me.HeaderPanel.Controls.Add(Me.cbogroupingmode)
        Me.HeaderPanel.Controls.Add(Me.LabelControl20)
        Me.HeaderPanel.Controls.Add(Me.textPreviousName)
        Me.HeaderPanel.Controls.Add(Me.textLoadingName)
        Me.HeaderPanel.Controls.Add(Me.textPreviousPort)
        Me.HeaderPanel.Controls.Add(Me.textloadingPort)
        Me.HeaderPanel.Controls.Add(Me.cbo_cat_banks)
        Me.HeaderPanel.Controls.Add(Me.cbo_cat_declarants)
        Me.HeaderPanel.Controls.Add(Me.cbo_cat_offices)
        Me.HeaderPanel.Controls.Add(Me.cbo_cat_goodslocations)
        Me.HeaderPanel.Controls.Add(Me.cbo_cat_paymentterms)
        Me.HeaderPanel.Controls.Add(Me.cbo_cat_deliveryTerms)
        Me.HeaderPanel.Controls.Add(Me.cbo_cat_regimes)
        Me.HeaderPanel.Controls.Add(Me.cbo_cat_currencies)
        Me.HeaderPanel.Controls.Add(Me.cbo_cat_suppliers)
        Me.HeaderPanel.Controls.Add(Me.cboentryType)
        Me.HeaderPanel.Controls.Add(Me.cbo_cat_importers)
        Me.HeaderPanel.Controls.Add(Me.cbo_Cat_countries)
        Me.HeaderPanel.Controls.Add(Me.LabelControl21)
        Me.HeaderPanel.Controls.Add(Me.LabelControl10)
        Me.HeaderPanel.Controls.Add(Me.LabelControl19)
        Me.HeaderPanel.Controls.Add(Me.LabelControl18)
        Me.HeaderPanel.Controls.Add(Me.LabelControl17)
        Me.HeaderPanel.Controls.Add(Me.LabelControl16)
        Me.HeaderPanel.Controls.Add(Me.LabelControl15)
        Me.HeaderPanel.Controls.Add(Me.LabelControl14)
        Me.HeaderPanel.Controls.Add(Me.LabelControl12)
        Me.HeaderPanel.Controls.Add(Me.LabelControl11)
        Me.HeaderPanel.Controls.Add(Me.LabelControl4)
        Me.HeaderPanel.Controls.Add(Me.LabelControl3)
        Me.HeaderPanel.Controls.Add(Me.LabelControl2)
        Me.HeaderPanel.Controls.Add(Me.LabelControl1)
        Me.HeaderPanel.Location = New System.Drawing.Point(6, 4)
        Me.HeaderPanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.HeaderPanel.Name = "HeaderPanel"
        Me.HeaderPanel.Size = New System.Drawing.Size(1175, 571)
        Me.HeaderPanel.TabIndex = 1
        '
        'lookupfreights
        '
        Me.lookupfreights.Location = New System.Drawing.Point(656, 434)
        Me.lookupfreights.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupfreights.Name = "lookupfreights"
        Me.lookupfreights.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupfreights.Properties.Appearance.Options.UseFont = True
        Me.lookupfreights.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupfreights.Properties.NullText = " "
        Me.lookupfreights.Size = New System.Drawing.Size(315, 24)
        Me.lookupfreights.TabIndex = 32
        Me.lookupfreights.ToolTip = "Freight Indicators"
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.Location = New System.Drawing.Point(534, 434)
        Me.LabelControl53.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(76, 18)
        Me.LabelControl53.TabIndex = 172
        Me.LabelControl53.Text = "Freight Ind."
        '
        'lookupnatures
        '
        Me.lookupnatures.Location = New System.Drawing.Point(656, 404)
        Me.lookupnatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupnatures.Name = "lookupnatures"
        Me.lookupnatures.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupnatures.Properties.Appearance.Options.UseFont = True
        Me.lookupnatures.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupnatures.Properties.NullText = " "
        Me.lookupnatures.Size = New System.Drawing.Size(315, 24)
        Me.lookupnatures.TabIndex = 31
        Me.lookupnatures.ToolTip = "Nature of Bill of Lading"
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl51.Appearance.Options.UseFont = True
        Me.LabelControl51.Location = New System.Drawing.Point(534, 404)
        Me.LabelControl51.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(83, 18)
        Me.LabelControl51.TabIndex = 170
        Me.LabelControl51.Text = "BOL Natures"
        '
        'lookuptypes
        '
        Me.lookuptypes.Location = New System.Drawing.Point(656, 374)
        Me.lookuptypes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookuptypes.Name = "lookuptypes"
        Me.lookuptypes.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookuptypes.Properties.Appearance.Options.UseFont = True
        Me.lookuptypes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookuptypes.Properties.NullText = " "
        Me.lookuptypes.Size = New System.Drawing.Size(315, 24)
        Me.lookuptypes.TabIndex = 30
        Me.lookuptypes.ToolTip = "Type of Bill of Lading"
        '
        'LabelControl52
        '
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl52.Appearance.Options.UseFont = True
        Me.LabelControl52.Location = New System.Drawing.Point(534, 374)
        Me.LabelControl52.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(73, 18)
        Me.LabelControl52.TabIndex = 169
        Me.LabelControl52.Text = "BOL Types"
        '
        'LabelControl50
        '
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.Location = New System.Drawing.Point(543, 468)
        Me.LabelControl50.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(95, 18)
        Me.LabelControl50.TabIndex = 166
        Me.LabelControl50.Text = "W/House Limit"
        '
        'textwhlimit
        '
        Me.textwhlimit.Location = New System.Drawing.Point(656, 465)
        Me.textwhlimit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textwhlimit.Name = "textwhlimit"
        Me.textwhlimit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textwhlimit.Properties.Appearance.Options.UseFont = True
        Me.textwhlimit.Properties.Mask.EditMask = "d"
        Me.textwhlimit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textwhlimit.Properties.MaxLength = 3
        Me.textwhlimit.Size = New System.Drawing.Size(75, 24)
        Me.textwhlimit.TabIndex = 33
        Me.textwhlimit.ToolTip = "How many days before bonded items Expire"
        '
        'textschedule
        '
        Me.textschedule.Location = New System.Drawing.Point(145, 465)
        Me.textschedule.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textschedule.Name = "textschedule"
        Me.textschedule.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textschedule.Properties.Appearance.Options.UseFont = True
        Me.textschedule.Properties.Mask.EditMask = "f6"
        Me.textschedule.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textschedule.Size = New System.Drawing.Size(143, 24)
        Me.textschedule.TabIndex = 16
        Me.textschedule.ToolTip = "Name of the initial port where goods were loaded - double Click to load Search Gr" & _
            "id"
        '
        'LabelControl49
        '
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Location = New System.Drawing.Point(8, 465)
        Me.LabelControl49.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(123, 18)
        Me.LabelControl49.TabIndex = 163
        Me.LabelControl49.Text = "3rd. Schedule Rate"
        Me.LabelControl49.ToolTip = "Rate applicable by Supplies Control"
        '
        'textlinelength
        '
        Me.textlinelength.Location = New System.Drawing.Point(145, 432)
        Me.textlinelength.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textlinelength.Name = "textlinelength"
        Me.textlinelength.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textlinelength.Properties.Appearance.Options.UseFont = True
        Me.textlinelength.Properties.Mask.EditMask = "f0"
        Me.textlinelength.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textlinelength.Size = New System.Drawing.Size(143, 24)
        Me.textlinelength.TabIndex = 15
        Me.textlinelength.ToolTip = "Max Line Length for invoice text import :362 or 257"
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Location = New System.Drawing.Point(8, 437)
        Me.LabelControl43.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(97, 18)
        Me.LabelControl43.TabIndex = 162
        Me.LabelControl43.Text = "Import Format"
        Me.LabelControl43.ToolTip = "Max Line Length for invoice text import"
        '
        'cbo_cat_documents
        '
        Me.cbo_cat_documents.Location = New System.Drawing.Point(656, 342)
        Me.cbo_cat_documents.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_documents.Name = "cbo_cat_documents"
        Me.cbo_cat_documents.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_documents.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_documents.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_documents.Properties.NullText = " "
        Me.cbo_cat_documents.Size = New System.Drawing.Size(315, 24)
        Me.cbo_cat_documents.TabIndex = 29
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Location = New System.Drawing.Point(534, 342)
        Me.LabelControl38.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(94, 18)
        Me.LabelControl38.TabIndex = 160
        Me.LabelControl38.Text = "Shipping Docs."
        '
        'cbo_cat_agreements
        '
        Me.cbo_cat_agreements.Location = New System.Drawing.Point(656, 312)
        Me.cbo_cat_agreements.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_agreements.Name = "cbo_cat_agreements"
        Me.cbo_cat_agreements.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_agreements.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_agreements.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_agreements.Properties.NullText = " "
        Me.cbo_cat_agreements.Size = New System.Drawing.Size(315, 24)
        Me.cbo_cat_agreements.TabIndex = 28
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Location = New System.Drawing.Point(534, 312)
        Me.LabelControl37.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(111, 18)
        Me.LabelControl37.TabIndex = 158
        Me.LabelControl37.Text = "Agreement Type"
        '
        'textdischargePlace
        '
        Me.textdischargePlace.Location = New System.Drawing.Point(656, 282)
        Me.textdischargePlace.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdischargePlace.Name = "textdischargePlace"
        Me.textdischargePlace.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdischargePlace.Properties.Appearance.Options.UseFont = True
        Me.textdischargePlace.Properties.MaxLength = 45
        Me.textdischargePlace.Size = New System.Drawing.Size(315, 24)
        Me.textdischargePlace.TabIndex = 27
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Location = New System.Drawing.Point(534, 282)
        Me.LabelControl29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(117, 18)
        Me.LabelControl29.TabIndex = 156
        Me.LabelControl29.Text = "Place of discharge"
        '
        'cbo_cat_vessels
        '
        Me.cbo_cat_vessels.Location = New System.Drawing.Point(656, 252)
        Me.cbo_cat_vessels.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_vessels.Name = "cbo_cat_vessels"
        Me.cbo_cat_vessels.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_vessels.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_vessels.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_vessels.Properties.NullText = " "
        Me.cbo_cat_vessels.Size = New System.Drawing.Size(315, 24)
        Me.cbo_cat_vessels.TabIndex = 26
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Location = New System.Drawing.Point(534, 252)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(103, 18)
        Me.LabelControl28.TabIndex = 154
        Me.LabelControl28.Text = "Name of Vessel"
        '
        'texttransactionid
        '
        Me.texttransactionid.Location = New System.Drawing.Point(367, 399)
        Me.texttransactionid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttransactionid.Name = "texttransactionid"
        Me.texttransactionid.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttransactionid.Properties.Appearance.Options.UseFont = True
        Me.texttransactionid.Size = New System.Drawing.Size(119, 24)
        Me.texttransactionid.TabIndex = 17
        Me.texttransactionid.Visible = False
        '
        'textloss
        '
        Me.textloss.Location = New System.Drawing.Point(145, 399)
        Me.textloss.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textloss.Name = "textloss"
        Me.textloss.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textloss.Properties.Appearance.Options.UseFont = True
        Me.textloss.Properties.Mask.EditMask = "f6"
        Me.textloss.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textloss.Size = New System.Drawing.Size(143, 24)
        Me.textloss.TabIndex = 14
        Me.textloss.ToolTip = "Name of the initial port where goods were loaded - double Click to load Search Gr" & _
            "id"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(8, 399)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(132, 18)
        Me.LabelControl27.TabIndex = 151
        Me.LabelControl27.Text = "Exchange Loss Rate"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(8, 370)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(101, 18)
        Me.LabelControl26.TabIndex = 150
        Me.LabelControl26.Text = "Customs Name"
        '
        'textcustomsname
        '
        Me.textcustomsname.EnterMoveNextControl = True
        Me.textcustomsname.Location = New System.Drawing.Point(145, 367)
        Me.textcustomsname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcustomsname.Name = "textcustomsname"
        Me.textcustomsname.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcustomsname.Properties.Appearance.Options.UseFont = True
        Me.textcustomsname.Properties.ReadOnly = True
        Me.textcustomsname.Size = New System.Drawing.Size(342, 24)
        Me.textcustomsname.TabIndex = 13
        Me.textcustomsname.ToolTip = "Official name of Customs Department"
        '
        'LabelControl159
        '
        Me.LabelControl159.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl159.Appearance.Options.UseFont = True
        Me.LabelControl159.Location = New System.Drawing.Point(8, 338)
        Me.LabelControl159.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl159.Name = "LabelControl159"
        Me.LabelControl159.Size = New System.Drawing.Size(109, 18)
        Me.LabelControl159.TabIndex = 148
        Me.LabelControl159.Text = "Sub-Classification"
        '
        'textsubclassification
        '
        Me.textsubclassification.EnterMoveNextControl = True
        Me.textsubclassification.Location = New System.Drawing.Point(145, 335)
        Me.textsubclassification.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsubclassification.Name = "textsubclassification"
        Me.textsubclassification.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsubclassification.Properties.Appearance.Options.UseFont = True
        Me.textsubclassification.Properties.ReadOnly = True
        Me.textsubclassification.Size = New System.Drawing.Size(342, 24)
        Me.textsubclassification.TabIndex = 12
        Me.textsubclassification.ToolTip = "Second part of the Financial transaction"
        '
        'textfinancials
        '
        Me.textfinancials.EnterMoveNextControl = True
        Me.textfinancials.Location = New System.Drawing.Point(145, 304)
        Me.textfinancials.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textfinancials.Name = "textfinancials"
        Me.textfinancials.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textfinancials.Properties.Appearance.Options.UseFont = True
        Me.textfinancials.Properties.ReadOnly = True
        Me.textfinancials.Size = New System.Drawing.Size(342, 24)
        Me.textfinancials.TabIndex = 11
        Me.textfinancials.ToolTip = "Type of Financial transaction - double click  to load the list"
        '
        'LabelControl158
        '
        Me.LabelControl158.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl158.Appearance.Options.UseFont = True
        Me.LabelControl158.Location = New System.Drawing.Point(8, 308)
        Me.LabelControl158.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl158.Name = "LabelControl158"
        Me.LabelControl158.Size = New System.Drawing.Size(101, 18)
        Me.LabelControl158.TabIndex = 147
        Me.LabelControl158.Text = "Financial Trans."
        '
        'cbodestination
        '
        Me.cbodestination.Location = New System.Drawing.Point(656, 222)
        Me.cbodestination.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbodestination.Name = "cbodestination"
        Me.cbodestination.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbodestination.Properties.Appearance.Options.UseFont = True
        Me.cbodestination.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbodestination.Properties.NullText = " "
        Me.cbodestination.Size = New System.Drawing.Size(315, 24)
        Me.cbodestination.TabIndex = 25
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Location = New System.Drawing.Point(534, 222)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(103, 18)
        Me.LabelControl25.TabIndex = 53
        Me.LabelControl25.Text = "Destination Cty."
        '
        'cbogroupingmode
        '
        Me.cbogroupingmode.Location = New System.Drawing.Point(656, 192)
        Me.cbogroupingmode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbogroupingmode.Name = "cbogroupingmode"
        Me.cbogroupingmode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbogroupingmode.Properties.Appearance.Options.UseFont = True
        Me.cbogroupingmode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbogroupingmode.Properties.Items.AddRange(New Object() {"INVOICE SEQUENCE", "TARIFF GROUPING", "COUNTRY GROUPING", "NOGROUPING", "LINE ITEM", ""})
        Me.cbogroupingmode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbogroupingmode.Size = New System.Drawing.Size(315, 24)
        Me.cbogroupingmode.TabIndex = 24
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(534, 192)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(98, 18)
        Me.LabelControl20.TabIndex = 51
        Me.LabelControl20.Text = "Grouping Mode"
        '
        'textPreviousName
        '
        Me.textPreviousName.Location = New System.Drawing.Point(217, 271)
        Me.textPreviousName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textPreviousName.Name = "textPreviousName"
        Me.textPreviousName.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textPreviousName.Properties.Appearance.Options.UseFont = True
        Me.textPreviousName.Properties.ReadOnly = True
        Me.textPreviousName.Size = New System.Drawing.Size(269, 24)
        Me.textPreviousName.TabIndex = 9
        Me.textPreviousName.ToolTip = "Name of the initial port where goods were loaded - double Click to load Search Gr" & _
            "id"
        '
        'textLoadingName
        '
        Me.textLoadingName.Location = New System.Drawing.Point(217, 234)
        Me.textLoadingName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textLoadingName.Name = "textLoadingName"
        Me.textLoadingName.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textLoadingName.Properties.Appearance.Options.UseFont = True
        Me.textLoadingName.Properties.ReadOnly = True
        Me.textLoadingName.Size = New System.Drawing.Size(269, 24)
        Me.textLoadingName.TabIndex = 7
        Me.textLoadingName.ToolTip = "Name of the initial port where goods were loaded - double Click to load Search Gr" & _
            "id"
        '
        'textPreviousPort
        '
        Me.textPreviousPort.Location = New System.Drawing.Point(145, 271)
        Me.textPreviousPort.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textPreviousPort.Name = "textPreviousPort"
        Me.textPreviousPort.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textPreviousPort.Properties.Appearance.Options.UseFont = True
        Me.textPreviousPort.Properties.ReadOnly = True
        Me.textPreviousPort.Size = New System.Drawing.Size(65, 24)
        Me.textPreviousPort.TabIndex = 8
        Me.textPreviousPort.ToolTip = "Name of the list port before arrival into this country - double Click to load Sea" & _
            "rch Grid"
        '
        'textloadingPort
        '
        Me.textloadingPort.Location = New System.Drawing.Point(145, 234)
        Me.textloadingPort.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textloadingPort.Name = "textloadingPort"
        Me.textloadingPort.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textloadingPort.Properties.Appearance.Options.UseFont = True
        Me.textloadingPort.Properties.ReadOnly = True
        Me.textloadingPort.Size = New System.Drawing.Size(65, 24)
        Me.textloadingPort.TabIndex = 6
        Me.textloadingPort.ToolTip = "Name of the initial port where goods were loaded - double Click to load Search Gr" & _
            "id"
        '
        'cbo_cat_banks
        '
        Me.cbo_cat_banks.Location = New System.Drawing.Point(656, 42)
        Me.cbo_cat_banks.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_banks.Name = "cbo_cat_banks"
        Me.cbo_cat_banks.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_banks.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_banks.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_banks.Properties.NullText = " "
        Me.cbo_cat_banks.Size = New System.Drawing.Size(315, 24)
        Me.cbo_cat_banks.TabIndex = 19
        '
        'cbo_cat_declarants
        '
        Me.cbo_cat_declarants.Location = New System.Drawing.Point(656, 162)
        Me.cbo_cat_declarants.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_declarants.Name = "cbo_cat_declarants"
        Me.cbo_cat_declarants.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_declarants.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_declarants.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_declarants.Properties.NullText = " "
        Me.cbo_cat_declarants.Size = New System.Drawing.Size(315, 24)
        Me.cbo_cat_declarants.TabIndex = 23
        '
        'cbo_cat_offices
        '
        Me.cbo_cat_offices.Location = New System.Drawing.Point(656, 132)
        Me.cbo_cat_offices.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_offices.Name = "cbo_cat_offices"
        Me.cbo_cat_offices.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_offices.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_offices.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_offices.Properties.NullText = " "
        Me.cbo_cat_offices.Size = New System.Drawing.Size(315, 24)
        Me.cbo_cat_offices.TabIndex = 22
        '
        'cbo_cat_goodslocations
        '
        Me.cbo_cat_goodslocations.Location = New System.Drawing.Point(656, 102)
        Me.cbo_cat_goodslocations.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_goodslocations.Name = "cbo_cat_goodslocations"
        Me.cbo_cat_goodslocations.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_goodslocations.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_goodslocations.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_goodslocations.Properties.NullText = " "
        Me.cbo_cat_goodslocations.Size = New System.Drawing.Size(315, 24)
        Me.cbo_cat_goodslocations.TabIndex = 21
        '
        'cbo_cat_paymentterms
        '
        Me.cbo_cat_paymentterms.Location = New System.Drawing.Point(656, 72)
        Me.cbo_cat_paymentterms.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_paymentterms.Name = "cbo_cat_paymentterms"
        Me.cbo_cat_paymentterms.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_paymentterms.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_paymentterms.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_paymentterms.Properties.NullText = " "
        Me.cbo_cat_paymentterms.Size = New System.Drawing.Size(315, 24)
        Me.cbo_cat_paymentterms.TabIndex = 20
        '
        'cbo_cat_deliveryTerms
        '
        Me.cbo_cat_deliveryTerms.Location = New System.Drawing.Point(656, 12)
        Me.cbo_cat_deliveryTerms.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_deliveryTerms.Name = "cbo_cat_deliveryTerms"
        Me.cbo_cat_deliveryTerms.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_deliveryTerms.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_deliveryTerms.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_deliveryTerms.Properties.NullText = " "
        Me.cbo_cat_deliveryTerms.Size = New System.Drawing.Size(315, 24)
        Me.cbo_cat_deliveryTerms.TabIndex = 18
        '
        'cbo_cat_regimes
        '
        Me.cbo_cat_regimes.Location = New System.Drawing.Point(145, 162)
        Me.cbo_cat_regimes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_regimes.Name = "cbo_cat_regimes"
        Me.cbo_cat_regimes.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_regimes.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_regimes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_regimes.Properties.NullText = " "
        Me.cbo_cat_regimes.Size = New System.Drawing.Size(342, 24)
        Me.cbo_cat_regimes.TabIndex = 5
        '
        'cbo_cat_currencies
        '
        Me.cbo_cat_currencies.Location = New System.Drawing.Point(145, 132)
        Me.cbo_cat_currencies.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_currencies.Name = "cbo_cat_currencies"
        Me.cbo_cat_currencies.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_currencies.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_currencies.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_currencies.Properties.NullText = " "
        Me.cbo_cat_currencies.Size = New System.Drawing.Size(342, 24)
        Me.cbo_cat_currencies.TabIndex = 4
        '
        'cbo_cat_suppliers
        '
        Me.cbo_cat_suppliers.Location = New System.Drawing.Point(145, 102)
        Me.cbo_cat_suppliers.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_suppliers.Name = "cbo_cat_suppliers"
        Me.cbo_cat_suppliers.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_suppliers.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_suppliers.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_suppliers.Properties.NullText = " "
        Me.cbo_cat_suppliers.Size = New System.Drawing.Size(342, 24)
        Me.cbo_cat_suppliers.TabIndex = 3
        '
        'cboentryType
        '
        Me.cboentryType.Location = New System.Drawing.Point(145, 12)
        Me.cboentryType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboentryType.Name = "cboentryType"
        Me.cboentryType.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboentryType.Properties.Appearance.Options.UseFont = True
        Me.cboentryType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboentryType.Properties.Items.AddRange(New Object() {"ORIGINAL", "WAREHOUSE"})
        Me.cboentryType.Properties.NullText = "Select Entry Type"
        Me.cboentryType.Size = New System.Drawing.Size(342, 24)
        Me.cboentryType.TabIndex = 0
        '
        'cbo_cat_importers
        '
        Me.cbo_cat_importers.Location = New System.Drawing.Point(145, 72)
        Me.cbo_cat_importers.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_importers.Name = "cbo_cat_importers"
        Me.cbo_cat_importers.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_importers.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_importers.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_importers.Properties.NullText = " "
        Me.cbo_cat_importers.Size = New System.Drawing.Size(342, 24)
        Me.cbo_cat_importers.TabIndex = 2
        '
        'cbo_Cat_countries
        '
        Me.cbo_Cat_countries.Location = New System.Drawing.Point(145, 42)
        Me.cbo_Cat_countries.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_Cat_countries.Name = "cbo_Cat_countries"
        Me.cbo_Cat_countries.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_Cat_countries.Properties.Appearance.Options.UseFont = True
        Me.cbo_Cat_countries.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_Cat_countries.Properties.NullText = " "
        Me.cbo_Cat_countries.Size = New System.Drawing.Size(342, 24)
        Me.cbo_Cat_countries.TabIndex = 1
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(8, 234)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(80, 18)
        Me.LabelControl21.TabIndex = 40
        Me.LabelControl21.Text = "Loading Port"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(534, 162)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(109, 18)
        Me.LabelControl10.TabIndex = 31
        Me.LabelControl10.Text = "Declarant/Broker"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(534, 132)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(100, 18)
        Me.LabelControl19.TabIndex = 22
        Me.LabelControl19.Text = "Customs Office"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(534, 102)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(99, 18)
        Me.LabelControl18.TabIndex = 21
        Me.LabelControl18.Text = "Goods Location"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(534, 72)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(124, 18)
        Me.LabelControl17.TabIndex = 20
        Me.LabelControl17.Text = "Terms of Payment"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(534, 42)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(82, 18)
        Me.LabelControl16.TabIndex = 19
        Me.LabelControl16.Text = "Bank Branch"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(534, 12)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(99, 18)
        Me.LabelControl15.TabIndex = 18
        Me.LabelControl15.Text = "Delivery Terms"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(9, 274)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(129, 18)
        Me.LabelControl14.TabIndex = 17
        Me.LabelControl14.Text = "Last Port (Previous)"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(8, 162)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(110, 18)
        Me.LabelControl12.TabIndex = 15
        Me.LabelControl12.Text = "Declaration Type"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(9, 132)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(109, 18)
        Me.LabelControl11.TabIndex = 14
        Me.LabelControl11.Text = "Default Currency"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(9, 102)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(49, 18)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "Supplier"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(9, 72)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(103, 18)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Client/Customer"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(9, 42)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(110, 18)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Country of Origin"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(9, 12)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(115, 18)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Transaction Type"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.textemailaddress)
        Me.XtraTabPage3.Controls.Add(Me.textcellular)
        Me.XtraTabPage3.Controls.Add(Me.texttelephone)
        Me.XtraTabPage3.Controls.Add(Me.textcity)
        Me.XtraTabPage3.Controls.Add(Me.textbusinessaddress)
        Me.XtraTabPage3.Controls.Add(Me.textcustomername)
        Me.XtraTabPage3.Controls.Add(Me.PictureEdit1)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1186, 507)
        Me.XtraTabPage3.Text = "Brokerage Information"
        '
        'textemailaddress
        '
        Me.textemailaddress.Location = New System.Drawing.Point(183, 218)
        Me.textemailaddress.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textemailaddress.Name = "textemailaddress"
        Me.textemailaddress.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textemailaddress.Properties.Appearance.Options.UseFont = True
        Me.textemailaddress.Size = New System.Drawing.Size(285, 26)
        Me.textemailaddress.TabIndex = 53
        '
        'textcellular
        '
        Me.textcellular.Location = New System.Drawing.Point(183, 181)
        Me.textcellular.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcellular.Name = "textcellular"
        Me.textcellular.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcellular.Properties.Appearance.Options.UseFont = True
        Me.textcellular.Size = New System.Drawing.Size(285, 26)
        Me.textcellular.TabIndex = 52
        '
        'texttelephone
        '
        Me.texttelephone.Location = New System.Drawing.Point(183, 144)
        Me.texttelephone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttelephone.Name = "texttelephone"
        Me.texttelephone.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttelephone.Properties.Appearance.Options.UseFont = True
        Me.texttelephone.Size = New System.Drawing.Size(285, 26)
        Me.texttelephone.TabIndex = 51
        '
        'textcity
        '
        Me.textcity.Location = New System.Drawing.Point(183, 107)
        Me.textcity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcity.Name = "textcity"
        Me.textcity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcity.Properties.Appearance.Options.UseFont = True
        Me.textcity.Size = New System.Drawing.Size(285, 26)
        Me.textcity.TabIndex = 50
        '
        'textbusinessaddress
        '
        Me.textbusinessaddress.Location = New System.Drawing.Point(183, 70)
        Me.textbusinessaddress.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textbusinessaddress.Name = "textbusinessaddress"
        Me.textbusinessaddress.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbusinessaddress.Properties.Appearance.Options.UseFont = True
        Me.textbusinessaddress.Size = New System.Drawing.Size(285, 26)
        Me.textbusinessaddress.TabIndex = 49
        '
        'textcustomername
        '
        Me.textcustomername.Location = New System.Drawing.Point(183, 33)
        Me.textcustomername.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcustomername.Name = "textcustomername"
        Me.textcustomername.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcustomername.Properties.Appearance.Options.UseFont = True
        Me.textcustomername.Size = New System.Drawing.Size(285, 26)
        Me.textcustomername.TabIndex = 48
        Me.textcustomername.ToolTip = " "
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Location = New System.Drawing.Point(752, 27)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Size = New System.Drawing.Size(217, 241)
        Me.PictureEdit1.TabIndex = 7
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(16, 218)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(90, 18)
        Me.LabelControl13.TabIndex = 6
        Me.LabelControl13.Text = "Email Address"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(16, 181)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(101, 18)
        Me.LabelControl9.TabIndex = 5
        Me.LabelControl9.Text = "Cellular Number"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(16, 144)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(111, 18)
        Me.LabelControl8.TabIndex = 4
        Me.LabelControl8.Text = "Office Telephone"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(16, 107)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(135, 18)
        Me.LabelControl7.TabIndex = 3
        Me.LabelControl7.Text = "City / Town / District"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(16, 70)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(113, 18)
        Me.LabelControl6.TabIndex = 2
        Me.LabelControl6.Text = "Business Address"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(16, 33)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(110, 18)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "Brokerage Name"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.lookupadminfee)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl55)
        Me.XtraTabPage2.Controls.Add(Me.checkincludeLanding)
        Me.XtraTabPage2.Controls.Add(Me.LookUpSocialFee)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl54)
        Me.XtraTabPage2.Controls.Add(Me.textlanexchange)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl48)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl47)
        Me.XtraTabPage2.Controls.Add(Me.TextShipmentpath)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl46)
        Me.XtraTabPage2.Controls.Add(Me.lookupfrombondvessel)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl45)
        Me.XtraTabPage2.Controls.Add(Me.lookupFromBondSupplier)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl44)
        Me.XtraTabPage2.Controls.Add(Me.textalrenopath)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl42)
        Me.XtraTabPage2.Controls.Add(Me.textasycudapath)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl41)
        Me.XtraTabPage2.Controls.Add(Me.btnwarehouses)
        Me.XtraTabPage2.Controls.Add(Me.cbo_cat_warehouses)
        Me.XtraTabPage2.Controls.Add(Me.cbo_cat_vehicletype)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl24)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl23)
        Me.XtraTabPage2.Controls.Add(Me.Textfilter)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl22)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1186, 507)
        Me.XtraTabPage2.Text = "Default Values"
        '
        'checkincludeLanding
        '
        Me.checkincludeLanding.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.checkincludeLanding.Location = New System.Drawing.Point(804, 28)
        Me.checkincludeLanding.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkincludeLanding.Name = "checkincludeLanding"
        Me.checkincludeLanding.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkincludeLanding.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.checkincludeLanding.Properties.Appearance.Options.UseFont = True
        Me.checkincludeLanding.Properties.Appearance.Options.UseForeColor = True
        Me.checkincludeLanding.Properties.Caption = "Include Landing Charges in Worksheet Summary"
        Me.checkincludeLanding.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkincludeLanding.Size = New System.Drawing.Size(363, 23)
        Me.checkincludeLanding.TabIndex = 115
        '
        'LookUpSocialFee
        '
        Me.LookUpSocialFee.Location = New System.Drawing.Point(205, 404)
        Me.LookUpSocialFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LookUpSocialFee.Name = "LookUpSocialFee"
        Me.LookUpSocialFee.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpSocialFee.Properties.Appearance.Options.UseFont = True
        Me.LookUpSocialFee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpSocialFee.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fee_code", "Fee Code", 50), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Description", 200)})
        Me.LookUpSocialFee.Properties.NullText = " "
        Me.LookUpSocialFee.Size = New System.Drawing.Size(299, 26)
        Me.LookUpSocialFee.TabIndex = 70
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl54.Appearance.Options.UseFont = True
        Me.LabelControl54.Location = New System.Drawing.Point(27, 408)
        Me.LabelControl54.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(158, 18)
        Me.LabelControl54.TabIndex = 69
        Me.LabelControl54.Text = "Default Social Fee (IM8)"
        '
        'textlanexchange
        '
        Me.textlanexchange.Location = New System.Drawing.Point(205, 372)
        Me.textlanexchange.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textlanexchange.Name = "textlanexchange"
        Me.textlanexchange.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textlanexchange.Properties.Appearance.Options.UseFont = True
        Me.textlanexchange.Properties.Mask.EditMask = "n5"
        Me.textlanexchange.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textlanexchange.Properties.MaxLength = 45
        Me.textlanexchange.Size = New System.Drawing.Size(129, 25)
        Me.textlanexchange.TabIndex = 68
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.Options.UseFont = True
        Me.LabelControl48.Location = New System.Drawing.Point(27, 375)
        Me.LabelControl48.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(146, 18)
        Me.LabelControl48.TabIndex = 67
        Me.LabelControl48.Text = "Landing Fee Exchange"
        '
        'LabelControl47
        '
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.Location = New System.Drawing.Point(27, 209)
        Me.LabelControl47.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(153, 18)
        Me.LabelControl47.TabIndex = 66
        Me.LabelControl47.Text = "SHIPMENT export Path"
        '
        'TextShipmentpath
        '
        Me.TextShipmentpath.Location = New System.Drawing.Point(205, 206)
        Me.TextShipmentpath.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextShipmentpath.Name = "TextShipmentpath"
        Me.TextShipmentpath.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextShipmentpath.Properties.Appearance.Options.UseFont = True
        Me.TextShipmentpath.Properties.MaxLength = 45
        Me.TextShipmentpath.Size = New System.Drawing.Size(481, 25)
        Me.TextShipmentpath.TabIndex = 65
        '
        'LabelControl46
        '
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl46.Appearance.Options.UseFont = True
        Me.LabelControl46.Location = New System.Drawing.Point(27, 343)
        Me.LabelControl46.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(103, 18)
        Me.LabelControl46.TabIndex = 64
        Me.LabelControl46.Text = "Name of Vessel"
        '
        'lookupfrombondvessel
        '
        Me.lookupfrombondvessel.Location = New System.Drawing.Point(205, 338)
        Me.lookupfrombondvessel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupfrombondvessel.Name = "lookupfrombondvessel"
        Me.lookupfrombondvessel.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupfrombondvessel.Properties.Appearance.Options.UseFont = True
        Me.lookupfrombondvessel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupfrombondvessel.Properties.NullText = " "
        Me.lookupfrombondvessel.Size = New System.Drawing.Size(481, 26)
        Me.lookupfrombondvessel.TabIndex = 63
        '
        'LabelControl45
        '
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl45.Appearance.Options.UseFont = True
        Me.LabelControl45.Location = New System.Drawing.Point(27, 309)
        Me.LabelControl45.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(111, 18)
        Me.LabelControl45.TabIndex = 62
        Me.LabelControl45.Text = "Name of Supplier"
        '
        'lookupFromBondSupplier
        '
        Me.lookupFromBondSupplier.Location = New System.Drawing.Point(205, 304)
        Me.lookupFromBondSupplier.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupFromBondSupplier.Name = "lookupFromBondSupplier"
        Me.lookupFromBondSupplier.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupFromBondSupplier.Properties.Appearance.Options.UseFont = True
        Me.lookupFromBondSupplier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupFromBondSupplier.Properties.NullText = " "
        Me.lookupFromBondSupplier.Size = New System.Drawing.Size(481, 26)
        Me.lookupFromBondSupplier.TabIndex = 61
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl44.Appearance.Options.UseFont = True
        Me.LabelControl44.Location = New System.Drawing.Point(27, 261)
        Me.LabelControl44.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(240, 18)
        Me.LabelControl44.TabIndex = 60
        Me.LabelControl44.Text = "Default values for From Bond Entries"
        '
        'textalrenopath
        '
        Me.textalrenopath.Location = New System.Drawing.Point(205, 172)
        Me.textalrenopath.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textalrenopath.Name = "textalrenopath"
        Me.textalrenopath.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textalrenopath.Properties.Appearance.Options.UseFont = True
        Me.textalrenopath.Properties.MaxLength = 45
        Me.textalrenopath.Size = New System.Drawing.Size(481, 25)
        Me.textalrenopath.TabIndex = 59
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Location = New System.Drawing.Point(27, 176)
        Me.LabelControl42.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(143, 18)
        Me.LabelControl42.TabIndex = 58
        Me.LabelControl42.Text = "ALRENO xml Path"
        '
        'textasycudapath
        '
        Me.textasycudapath.Location = New System.Drawing.Point(205, 139)
        Me.textasycudapath.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textasycudapath.Name = "textasycudapath"
        Me.textasycudapath.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textasycudapath.Properties.Appearance.Options.UseFont = True
        Me.textasycudapath.Properties.MaxLength = 45
        Me.textasycudapath.Size = New System.Drawing.Size(481, 25)
        Me.textasycudapath.TabIndex = 57
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Location = New System.Drawing.Point(27, 143)
        Me.LabelControl41.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(132, 18)
        Me.LabelControl41.TabIndex = 56
        Me.LabelControl41.Text = "ASYCUDA xml  Path"
        '
        'btnwarehouses
        '
        Me.btnwarehouses.Location = New System.Drawing.Point(511, 97)
        Me.btnwarehouses.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnwarehouses.Name = "btnwarehouses"
        Me.btnwarehouses.Size = New System.Drawing.Size(28, 28)
        Me.btnwarehouses.TabIndex = 55
        Me.btnwarehouses.Text = "..."
        Me.btnwarehouses.ToolTip = "Manage Warehouse Listing"
        '
        'cbo_cat_warehouses
        '
        Me.cbo_cat_warehouses.Location = New System.Drawing.Point(205, 101)
        Me.cbo_cat_warehouses.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_warehouses.Name = "cbo_cat_warehouses"
        Me.cbo_cat_warehouses.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_warehouses.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_warehouses.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_warehouses.Properties.NullText = " "
        Me.cbo_cat_warehouses.Size = New System.Drawing.Size(299, 25)
        Me.cbo_cat_warehouses.TabIndex = 54
        '
        'cbo_cat_vehicletype
        '
        Me.cbo_cat_vehicletype.Location = New System.Drawing.Point(205, 63)
        Me.cbo_cat_vehicletype.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_vehicletype.Name = "cbo_cat_vehicletype"
        Me.cbo_cat_vehicletype.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_vehicletype.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_vehicletype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_vehicletype.Properties.NullText = " "
        Me.cbo_cat_vehicletype.Size = New System.Drawing.Size(299, 25)
        Me.cbo_cat_vehicletype.TabIndex = 53
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(27, 105)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(112, 18)
        Me.LabelControl24.TabIndex = 52
        Me.LabelControl24.Text = "Warehouse Code"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(27, 65)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(121, 18)
        Me.LabelControl23.TabIndex = 3
        Me.LabelControl23.Text = "Vehicle Type Code"
        '
        'Textfilter
        '
        Me.Textfilter.Location = New System.Drawing.Point(205, 26)
        Me.Textfilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Textfilter.Name = "Textfilter"
        Me.Textfilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textfilter.Properties.Appearance.Options.UseFont = True
        Me.Textfilter.Properties.MaxLength = 45
        Me.Textfilter.Size = New System.Drawing.Size(299, 25)
        Me.Textfilter.TabIndex = 2
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Location = New System.Drawing.Point(27, 30)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(55, 18)
        Me.LabelControl22.TabIndex = 1
        Me.LabelControl22.Text = "File Filter"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.cbo_cat_category)
        Me.XtraTabPage4.Controls.Add(Me.cbo_cat_packagetype)
        Me.XtraTabPage4.Controls.Add(Me.cbo_cat_departments)
        Me.XtraTabPage4.Controls.Add(Me.textcatalogue)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl40)
        Me.XtraTabPage4.Controls.Add(Me.textgeneralprocedure)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl39)
        Me.XtraTabPage4.Controls.Add(Me.textcpccode)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl36)
        Me.XtraTabPage4.Controls.Add(Me.texteccode)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl35)
        Me.XtraTabPage4.Controls.Add(Me.texttariffnumber)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl34)
        Me.XtraTabPage4.Controls.Add(Me.textgrossweight)
        Me.XtraTabPage4.Controls.Add(Me.textnetweight)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl33)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl32)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl31)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl30)
        Me.XtraTabPage4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1186, 507)
        Me.XtraTabPage4.Text = "Inventory Defaults"
        '
        'cbo_cat_category
        '
        Me.cbo_cat_category.Location = New System.Drawing.Point(157, 52)
        Me.cbo_cat_category.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_category.Name = "cbo_cat_category"
        Me.cbo_cat_category.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_category.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_category.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_category.Properties.NullText = " "
        Me.cbo_cat_category.Size = New System.Drawing.Size(342, 24)
        Me.cbo_cat_category.TabIndex = 22
        '
        'cbo_cat_packagetype
        '
        Me.cbo_cat_packagetype.Location = New System.Drawing.Point(157, 84)
        Me.cbo_cat_packagetype.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_packagetype.Name = "cbo_cat_packagetype"
        Me.cbo_cat_packagetype.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_packagetype.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_packagetype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_packagetype.Properties.NullText = " "
        Me.cbo_cat_packagetype.Size = New System.Drawing.Size(342, 24)
        Me.cbo_cat_packagetype.TabIndex = 1
        '
        'cbo_cat_departments
        '
        Me.cbo_cat_departments.Location = New System.Drawing.Point(157, 21)
        Me.cbo_cat_departments.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_departments.Name = "cbo_cat_departments"
        Me.cbo_cat_departments.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_departments.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_departments.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_departments.Properties.NullText = " "
        Me.cbo_cat_departments.Size = New System.Drawing.Size(342, 24)
        Me.cbo_cat_departments.TabIndex = 0
        '
        'textcatalogue
        '
        Me.textcatalogue.Location = New System.Drawing.Point(525, 52)
        Me.textcatalogue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcatalogue.Name = "textcatalogue"
        Me.textcatalogue.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcatalogue.Properties.Appearance.Options.UseFont = True
        Me.textcatalogue.Size = New System.Drawing.Size(87, 24)
        Me.textcatalogue.TabIndex = 5
        Me.textcatalogue.Visible = False
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Location = New System.Drawing.Point(24, 58)
        Me.LabelControl40.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(113, 18)
        Me.LabelControl40.TabIndex = 21
        Me.LabelControl40.Text = "Product Category"
        '
        'textgeneralprocedure
        '
        Me.textgeneralprocedure.Location = New System.Drawing.Point(157, 176)
        Me.textgeneralprocedure.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgeneralprocedure.Name = "textgeneralprocedure"
        Me.textgeneralprocedure.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgeneralprocedure.Properties.Appearance.Options.UseFont = True
        Me.textgeneralprocedure.Size = New System.Drawing.Size(87, 24)
        Me.textgeneralprocedure.TabIndex = 4
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Location = New System.Drawing.Point(24, 180)
        Me.LabelControl39.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(119, 18)
        Me.LabelControl39.TabIndex = 19
        Me.LabelControl39.Text = "General Procedure"
        '
        'textcpccode
        '
        Me.textcpccode.Location = New System.Drawing.Point(157, 114)
        Me.textcpccode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcpccode.Name = "textcpccode"
        Me.textcpccode.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcpccode.Properties.Appearance.Options.UseFont = True
        Me.textcpccode.Size = New System.Drawing.Size(87, 24)
        Me.textcpccode.TabIndex = 2
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Location = New System.Drawing.Point(24, 118)
        Me.LabelControl36.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(64, 18)
        Me.LabelControl36.TabIndex = 13
        Me.LabelControl36.Text = "CPC Code"
        '
        'texteccode
        '
        Me.texteccode.Location = New System.Drawing.Point(157, 145)
        Me.texteccode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texteccode.Name = "texteccode"
        Me.texteccode.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteccode.Properties.Appearance.Options.UseFont = True
        Me.texteccode.Size = New System.Drawing.Size(87, 24)
        Me.texteccode.TabIndex = 3
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Location = New System.Drawing.Point(24, 148)
        Me.LabelControl35.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(55, 18)
        Me.LabelControl35.TabIndex = 11
        Me.LabelControl35.Text = "EC Code"
        '
        'texttariffnumber
        '
        Me.texttariffnumber.Location = New System.Drawing.Point(157, 272)
        Me.texttariffnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttariffnumber.Name = "texttariffnumber"
        Me.texttariffnumber.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttariffnumber.Properties.Appearance.Options.UseFont = True
        Me.texttariffnumber.Size = New System.Drawing.Size(191, 24)
        Me.texttariffnumber.TabIndex = 8
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Location = New System.Drawing.Point(24, 277)
        Me.LabelControl34.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(92, 18)
        Me.LabelControl34.TabIndex = 9
        Me.LabelControl34.Text = "Tariff Number"
        '
        'textgrossweight
        '
        Me.textgrossweight.Location = New System.Drawing.Point(157, 241)
        Me.textgrossweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgrossweight.Name = "textgrossweight"
        Me.textgrossweight.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgrossweight.Properties.Appearance.Options.UseFont = True
        Me.textgrossweight.Size = New System.Drawing.Size(87, 24)
        Me.textgrossweight.TabIndex = 7
        '
        'textnetweight
        '
        Me.textnetweight.Location = New System.Drawing.Point(157, 210)
        Me.textnetweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textnetweight.Name = "textnetweight"
        Me.textnetweight.Properties.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textnetweight.Properties.Appearance.Options.UseFont = True
        Me.textnetweight.Size = New System.Drawing.Size(87, 24)
        Me.textnetweight.TabIndex = 6
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Location = New System.Drawing.Point(24, 244)
        Me.LabelControl33.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(87, 18)
        Me.LabelControl33.TabIndex = 6
        Me.LabelControl33.Text = "Gross Weight"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Location = New System.Drawing.Point(24, 215)
        Me.LabelControl32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(73, 18)
        Me.LabelControl32.TabIndex = 5
        Me.LabelControl32.Text = "Net Weight"
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Location = New System.Drawing.Point(24, 87)
        Me.LabelControl31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(93, 18)
        Me.LabelControl31.TabIndex = 3
        Me.LabelControl31.Text = "Package Type"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Location = New System.Drawing.Point(24, 26)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(116, 18)
        Me.LabelControl30.TabIndex = 1
        Me.LabelControl30.Text = "Department Code"
        '
        'btnImage
        '
        Me.btnImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnImage.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImage.Appearance.Options.UseFont = True
        Me.btnImage.Location = New System.Drawing.Point(274, 569)
        Me.btnImage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnImage.Name = "btnImage"
        Me.btnImage.Size = New System.Drawing.Size(114, 47)
        Me.btnImage.TabIndex = 9
        Me.btnImage.Text = "Stock Image"
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNew.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Appearance.Options.UseFont = True
        Me.btnNew.Location = New System.Drawing.Point(522, 569)
        Me.btnNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(124, 47)
        Me.btnNew.TabIndex = 5
        Me.btnNew.Text = "Create Record"
        Me.btnNew.Visible = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Location = New System.Drawing.Point(14, 569)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(124, 47)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save Values"
        '
        'btnexit
        '
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnexit.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.Appearance.Options.UseFont = True
        Me.btnexit.Location = New System.Drawing.Point(1066, 569)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(124, 47)
        Me.btnexit.TabIndex = 7
        Me.btnexit.Text = "Exit Form"
        '
        'btnLogo
        '
        Me.btnLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLogo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLogo.Appearance.Options.UseFont = True
        Me.btnLogo.Location = New System.Drawing.Point(143, 569)
        Me.btnLogo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnLogo.Name = "btnLogo"
        Me.btnLogo.Size = New System.Drawing.Size(124, 47)
        Me.btnLogo.TabIndex = 8
        Me.btnLogo.Text = "Company Logo"
        '
        'btncoat
        '
        Me.btncoat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btncoat.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncoat.Appearance.Options.UseFont = True
        Me.btncoat.Location = New System.Drawing.Point(394, 569)
        Me.btncoat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncoat.Name = "btncoat"
        Me.btncoat.Size = New System.Drawing.Size(122, 47)
        Me.btncoat.TabIndex = 10
        Me.btncoat.Text = "Coat of Arms"
        '
        'lookupadminfee
        '
        Me.lookupadminfee.Location = New System.Drawing.Point(205, 438)
        Me.lookupadminfee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupadminfee.Name = "lookupadminfee"
        Me.lookupadminfee.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupadminfee.Properties.Appearance.Options.UseFont = True
        Me.lookupadminfee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupadminfee.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("fee_code", "Fee Code", 50), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Description", 200)})
        Me.lookupadminfee.Properties.NullText = " "
        Me.lookupadminfee.Size = New System.Drawing.Size(299, 26)
        Me.lookupadminfee.TabIndex = 117
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl55.Appearance.Options.UseFont = True
        Me.LabelControl55.Location = New System.Drawing.Point(27, 442)
        Me.LabelControl55.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(120, 18)
        Me.LabelControl55.TabIndex = 116
        Me.LabelControl55.Text = "Default Admin Fee"
        '
        'FrmDefaultValues
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1203, 630)
        Me.Controls.Add(Me.btncoat)
        Me.Controls.Add(Me.btnImage)
        Me.Controls.Add(Me.btnLogo)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmDefaultValues"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "DEFAULT"
        Me.Text = "Default and Startup Values "
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.HeaderPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.HeaderPanel.PerformLayout()
        CType(Me.lookupfreights.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupnatures.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookuptypes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textwhlimit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textschedule.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textlinelength.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_documents.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_agreements.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textdischargePlace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_vessels.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texttransactionid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textloss.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcustomsname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textsubclassification.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textfinancials.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbodestination.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbogroupingmode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textPreviousName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textLoadingName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textPreviousPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textloadingPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_banks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_declarants.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_offices.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_goodslocations.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_paymentterms.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_deliveryTerms.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_regimes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_currencies.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_suppliers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboentryType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_importers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_Cat_countries.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.textemailaddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcellular.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texttelephone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textbusinessaddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcustomername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.checkincludeLanding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpSocialFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textlanexchange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextShipmentpath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupfrombondvessel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupFromBondSupplier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textalrenopath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textasycudapath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_warehouses.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_vehicletype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Textfilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        CType(Me.cbo_cat_category.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_packagetype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbo_cat_departments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcatalogue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textgeneralprocedure.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textcpccode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texteccode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.texttariffnumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textgrossweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textnetweight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupadminfee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
