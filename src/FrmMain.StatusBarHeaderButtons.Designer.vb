Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'MNUWAREHOUSES
        '
        Me.MNUWAREHOUSES.Name = "MNUWAREHOUSES"
        Me.MNUWAREHOUSES.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUWAREHOUSES.UseOwnFont = True
        '
        'BarButtonVessels
        '
        Me.BarButtonVessels.Caption = "Vessel Definition"
        Me.BarButtonVessels.Id = 61
        Me.BarButtonVessels.Name = "BarButtonVessels"
        Me.BarButtonVessels.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonVessels.UseOwnFont = True
        '
        'bbtnProcedures
        '
        Me.bbtnProcedures.Caption = "Procedure Codes"
        Me.bbtnProcedures.Id = 67
        Me.bbtnProcedures.Name = "bbtnProcedures"
        '
        'MNUDEFAULTVALUES
        '
        Me.MNUDEFAULTVALUES.Caption = "Default Values"
        Me.MNUDEFAULTVALUES.Id = 48
        Me.MNUDEFAULTVALUES.Name = "MNUDEFAULTVALUES"
        Me.MNUDEFAULTVALUES.OwnFont = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MNUDEFAULTVALUES.UseOwnFont = True
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.Categories.AddRange(New DevExpress.XtraBars.BarManagerCategory() {New DevExpress.XtraBars.BarManagerCategory("Banks", New System.Guid("fc90043c-bb86-4e99-8a9a-e196755dda0f"))})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.MNUTARIFF, Me.MNUINVENTORY, Me.BarButtonItem2, Me.MNUCOMPANIES, Me.MNUOTHERS, Me.MNUFINANCIALS, Me.MNUBANKS, Me.MNUBRANCHES, Me.MNUCURRENCIES, Me.MNUEXCHANGERATE, Me.MNUPAYMENTTYPES, Me.MNUTERMSOFPAYMENT, Me.MNUIMPORTERS, Me.MNUSUPPLIERS, Me.MNUOTHERCONTROLS, Me.MNUCOUNTRIES, Me.MNUDELIVERY, Me.MNUDEPARTMENTS, Me.MNUPACKAGES, Me.MNUREGIMES, Me.MNUREGIONS, Me.MNUDECLARANTS, Me.MNUVEHICLETYPE, Me.MNUWAREHOUSES, Me.MNUDEFAULTVALUES, Me.BarStaticItem1, Me.BEIEntry_no, Me.BarStaticItem2, Me.BEISupplier, Me.BarStaticItem3, Me.BEIArrival, Me.BarStaticItem4, Me.BEIFob, Me.BarStaticItem5, Me.BEILineCount, Me.BarStaticItem6, Me.barbuttoncpcs, Me.BarButtonVessels, Me.BarStaticItem7, Me.BEISelectedEntry, Me.BarStaticItem8, Me.BarStaticItem9, Me.bbtnProcedures})
        Me.BarManager1.MaxItemId = 68
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2, Me.RepositoryItemTextEdit3, Me.RepositoryItemTextEdit4, Me.RepositoryItemTextEdit5, Me.RepositoryItemTextEdit6})
        '
        'Bar1
        '
        Me.Bar1.Appearance.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Bar1.Appearance.BackColor2 = System.Drawing.Color.LightGoldenrodYellow
        Me.Bar1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.Bar1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Bar1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.Bar1.Appearance.Options.UseBackColor = True
        Me.Bar1.Appearance.Options.UseBorderColor = True
        Me.Bar1.Appearance.Options.UseForeColor = True
        Me.Bar1.BarName = "StatusBarMain"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem1), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BEIEntry_no, "", False, True, True, 79), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem2), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BEISupplier, "", False, True, True, 193), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem3), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BEIArrival, "", True, True, True, 130), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem4), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BEIFob, "", False, True, True, 95), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem5), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BEILineCount, "", False, True, True, 79), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem7), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.BEISelectedEntry, "", False, True, True, 128), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.BarStaticItem9)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.AllowRename = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "StatusBarMain"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "Entry #"
        Me.BarStaticItem1.Id = 49
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BEIEntry_no
        '
        Me.BEIEntry_no.Caption = "BEIEntry_no"
        Me.BEIEntry_no.Edit = Me.RepositoryItemTextEdit1
        Me.BEIEntry_no.Id = 50
        Me.BEIEntry_no.Name = "BEIEntry_no"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepositoryItemTextEdit1.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.RepositoryItemTextEdit1.Appearance.Options.UseFont = True
        Me.RepositoryItemTextEdit1.Appearance.Options.UseForeColor = True
        Me.RepositoryItemTextEdit1.AppearanceReadOnly.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RepositoryItemTextEdit1.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepositoryItemTextEdit1.AppearanceReadOnly.ForeColor = System.Drawing.Color.Black
        Me.RepositoryItemTextEdit1.AppearanceReadOnly.Options.UseBackColor = True
        Me.RepositoryItemTextEdit1.AppearanceReadOnly.Options.UseFont = True
        Me.RepositoryItemTextEdit1.AppearanceReadOnly.Options.UseForeColor = True
        Me.RepositoryItemTextEdit1.AppearanceReadOnly.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit1.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        Me.RepositoryItemTextEdit1.ReadOnly = True
        '
        'BarStaticItem2
        '
        Me.BarStaticItem2.Caption = "Supplier"
        Me.BarStaticItem2.Id = 51
        Me.BarStaticItem2.Name = "BarStaticItem2"
        Me.BarStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BEISupplier
        '
        Me.BEISupplier.Caption = "BEISupplier"
        Me.BEISupplier.Edit = Me.RepositoryItemTextEdit2
        Me.BEISupplier.Id = 52
        Me.BEISupplier.Name = "BEISupplier"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepositoryItemTextEdit2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.RepositoryItemTextEdit2.Appearance.Options.UseFont = True
        Me.RepositoryItemTextEdit2.Appearance.Options.UseForeColor = True
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        Me.RepositoryItemTextEdit2.ReadOnly = True
        '
        'BarStaticItem3
        '
        Me.BarStaticItem3.Caption = "Arrival Date"
        Me.BarStaticItem3.Id = 53
        Me.BarStaticItem3.Name = "BarStaticItem3"
        Me.BarStaticItem3.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BEIArrival
        '
        Me.BEIArrival.Caption = "BEIArrival"
        Me.BEIArrival.Edit = Me.RepositoryItemTextEdit3
        Me.BEIArrival.Id = 54
        Me.BEIArrival.Name = "BEIArrival"
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepositoryItemTextEdit3.AppearanceReadOnly.Options.UseFont = True
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        Me.RepositoryItemTextEdit3.ReadOnly = True
        '
        'BarStaticItem4
        '
        Me.BarStaticItem4.Caption = "FOB Total"
        Me.BarStaticItem4.Id = 55
        Me.BarStaticItem4.Name = "BarStaticItem4"
        Me.BarStaticItem4.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BEIFob
        '
        Me.BEIFob.Caption = "BEIFob"
        Me.BEIFob.Edit = Me.RepositoryItemTextEdit4
        Me.BEIFob.Id = 56
        Me.BEIFob.Name = "BEIFob"
        '
        'RepositoryItemTextEdit4
        '
        Me.RepositoryItemTextEdit4.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepositoryItemTextEdit4.AppearanceReadOnly.Options.UseFont = True
        Me.RepositoryItemTextEdit4.AutoHeight = False
        Me.RepositoryItemTextEdit4.Name = "RepositoryItemTextEdit4"
        Me.RepositoryItemTextEdit4.ReadOnly = True
        '
        'BarStaticItem5
        '
        Me.BarStaticItem5.Caption = "Item"
        Me.BarStaticItem5.Id = 57
        Me.BarStaticItem5.Name = "BarStaticItem5"
        Me.BarStaticItem5.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BEILineCount
        '
        Me.BEILineCount.Caption = "BEILineCount"
        Me.BEILineCount.Edit = Me.RepositoryItemTextEdit5
        Me.BEILineCount.Id = 58
        Me.BEILineCount.Name = "BEILineCount"
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepositoryItemTextEdit5.AppearanceReadOnly.Options.UseFont = True
        Me.RepositoryItemTextEdit5.AppearanceReadOnly.Options.UseTextOptions = True
        Me.RepositoryItemTextEdit5.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        Me.RepositoryItemTextEdit5.ReadOnly = True
        '
        'BarStaticItem7
        '
        Me.BarStaticItem7.Caption = "Status"
        Me.BarStaticItem7.Id = 62
        Me.BarStaticItem7.Name = "BarStaticItem7"
        Me.BarStaticItem7.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BEISelectedEntry
        '
        Me.BEISelectedEntry.Caption = "1"
        Me.BEISelectedEntry.Edit = Me.RepositoryItemTextEdit6
        Me.BEISelectedEntry.Id = 63
        Me.BEISelectedEntry.Name = "BEISelectedEntry"
        '
        'RepositoryItemTextEdit6
        '
        Me.RepositoryItemTextEdit6.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepositoryItemTextEdit6.AppearanceReadOnly.Options.UseFont = True
        Me.RepositoryItemTextEdit6.AutoHeight = False
        Me.RepositoryItemTextEdit6.Name = "RepositoryItemTextEdit6"
        Me.RepositoryItemTextEdit6.ReadOnly = True
        '
        'BarStaticItem8
        '
        Me.BarStaticItem8.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.BarStaticItem8.Caption = "WAIT"
        Me.BarStaticItem8.Id = 64
        Me.BarStaticItem8.Name = "BarStaticItem8"
        Me.BarStaticItem8.OwnFont = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem8.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarStaticItem8.UseOwnFont = True
        '
        'BarStaticItem9
        '
        Me.BarStaticItem9.Caption = "ITEM"
        Me.BarStaticItem9.Id = 66
        Me.BarStaticItem9.Name = "BarStaticItem9"
        Me.BarStaticItem9.OwnFont = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarStaticItem9.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarStaticItem9.UseOwnFont = True
        '
        'barDockControlTop
        '
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Importers / Suppliers"
        Me.BarButtonItem2.Id = 25
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.OwnFont = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World)
        Me.BarButtonItem2.UseOwnFont = True
        '
        'MNUOTHERS
        '
        Me.MNUOTHERS.Caption = "Other Controls"
        Me.MNUOTHERS.Id = 28
        Me.MNUOTHERS.Name = "MNUOTHERS"
        Me.MNUOTHERS.OwnFont = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.World)
        Me.MNUOTHERS.UseOwnFont = True
        '
        'BarStaticItem6
        '
        Me.BarStaticItem6.Id = 59
        Me.BarStaticItem6.Name = "BarStaticItem6"
        Me.BarStaticItem6.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelControl4.Appearance.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.PanelControl4.Appearance.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.Appearance.Options.UseForeColor = True
        Me.PanelControl4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.XtraTab)
        Me.PanelControl4.Location = New System.Drawing.Point(0, 25)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1375, 731)
        Me.PanelControl4.TabIndex = 3
        '
        'XtraTab
        '
        Me.XtraTab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTab.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XtraTab.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTab.Appearance.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.XtraTab.Appearance.Options.UseBackColor = True
        Me.XtraTab.Appearance.Options.UseFont = True
        Me.XtraTab.Appearance.Options.UseForeColor = True
        Me.XtraTab.AppearancePage.Header.Font = New System.Drawing.Font("Lucida Sans", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTab.AppearancePage.Header.ForeColor = System.Drawing.Color.DarkBlue
        Me.XtraTab.AppearancePage.Header.Options.UseFont = True
        Me.XtraTab.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTab.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.Blue
        Me.XtraTab.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.XtraTab.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.XtraTab.Font = New System.Drawing.Font("Tempus Sans ITC", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTab.HeaderLocation = DevExpress.XtraTab.TabHeaderLocation.Bottom
        Me.XtraTab.Location = New System.Drawing.Point(0, 0)
        Me.XtraTab.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTab.Name = "XtraTab"
        Me.XtraTab.SelectedTabPage = Me.XtraTabPage9
        Me.XtraTab.Size = New System.Drawing.Size(1372, 738)
        Me.XtraTab.TabIndex = 0
        Me.XtraTab.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage9, Me.XtraTabPage8, Me.XtraTabPage11, Me.XtraTabPage10, Me.XtraTabPage12, Me.XtraTabPage1})
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Appearance.PageClient.BackColor = System.Drawing.Color.Wheat
        Me.XtraTabPage9.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.XtraTabPage9.Controls.Add(Me.Panel12)
        Me.XtraTabPage9.Controls.Add(Me.Panel1)
        Me.XtraTabPage9.Controls.Add(Me.GroupBox14)
        Me.XtraTabPage9.Controls.Add(Me.Panel6)
        Me.XtraTabPage9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(1363, 705)
        Me.XtraTabPage9.Text = "Declaration Header"
        '
        'Panel12
        '
        Me.Panel12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.btnconsignment)
        Me.Panel12.Controls.Add(Me.texttransactionid)
        Me.Panel12.Controls.Add(Me.chkinventory)
        Me.Panel12.Controls.Add(Me.btnreopen)
        Me.Panel12.Controls.Add(Me.btnnew)
        Me.Panel12.Controls.Add(Me.BtnSave)
        Me.Panel12.Controls.Add(Me.cmdcloseheader)
        Me.Panel12.Controls.Add(Me.btnrefreshcontrols)
        Me.Panel12.Controls.Add(Me.DropDownButton1)
        Me.Panel12.Controls.Add(Me.BtnAttach)
        Me.Panel12.Controls.Add(Me.btnreports)
        Me.Panel12.Location = New System.Drawing.Point(0, 652)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1355, 49)
        Me.Panel12.TabIndex = 186
        '
        'btnconsignment
        '
        Me.btnconsignment.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnconsignment.Appearance.Options.UseFont = True
        Me.btnconsignment.Enabled = False
        Me.btnconsignment.Location = New System.Drawing.Point(1037, 2)
        Me.btnconsignment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnconsignment.Name = "btnconsignment"
        Me.btnconsignment.Size = New System.Drawing.Size(134, 43)
        Me.btnconsignment.TabIndex = 207
        Me.btnconsignment.Text = "CMR Note"
        Me.btnconsignment.ToolTip = "Create / Generate Consignment Note"
        '
        'texttransactionid
        '
        Me.texttransactionid.EnterMoveNextControl = True
        Me.texttransactionid.Location = New System.Drawing.Point(1184, 20)
        Me.texttransactionid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttransactionid.Name = "texttransactionid"
        Me.texttransactionid.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttransactionid.Properties.Appearance.Options.UseFont = True
        Me.texttransactionid.Properties.ReadOnly = True
        Me.texttransactionid.Size = New System.Drawing.Size(24, 23)
        Me.texttransactionid.StyleController = Me.StyleController1
        Me.texttransactionid.TabIndex = 197
        Me.texttransactionid.TabStop = False
        Me.texttransactionid.ToolTip = "Double Click or Page Down to load the List"
        Me.texttransactionid.Visible = False
        '
        'chkinventory
        '
        Me.chkinventory.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkinventory.EditValue = True
        Me.chkinventory.Location = New System.Drawing.Point(1080, 4)
        Me.chkinventory.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkinventory.Name = "chkinventory"
        Me.chkinventory.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkinventory.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.chkinventory.Properties.Appearance.Options.UseFont = True
        Me.chkinventory.Properties.Appearance.Options.UseForeColor = True
        Me.chkinventory.Properties.Appearance.Options.UseTextOptions = True
        Me.chkinventory.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chkinventory.Properties.Caption = "Use Inventory"
        Me.chkinventory.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkinventory.Size = New System.Drawing.Size(122, 22)
        Me.chkinventory.TabIndex = 203
        Me.chkinventory.ToolTip = "Check if this entry will use the built-in Inventory Control"
        Me.chkinventory.Visible = False
        '
        'btnreopen
        '
        Me.btnreopen.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnreopen.Appearance.Options.UseFont = True
        Me.btnreopen.Appearance.Options.UseTextOptions = True
        Me.btnreopen.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnreopen.Enabled = False
        Me.btnreopen.ImageIndex = 33
        Me.btnreopen.ImageList = Me.ImageCollection2
        Me.btnreopen.Location = New System.Drawing.Point(897, 2)
        Me.btnreopen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnreopen.Name = "btnreopen"
        Me.btnreopen.Size = New System.Drawing.Size(134, 43)
        Me.btnreopen.TabIndex = 205
        Me.btnreopen.Text = "Reopen Entry"
        Me.btnreopen.ToolTip = "Open an entry that has been previously Posted / Approved"
        '
        'btnnew
        '
        Me.btnnew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnnew.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnew.Appearance.Options.UseFont = True
        Me.btnnew.DropDownControl = Me.PopupCreateEntry
        Me.btnnew.Location = New System.Drawing.Point(7, 2)
        Me.btnnew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnew.Name = "btnnew"
        Me.btnnew.Size = New System.Drawing.Size(134, 43)
        Me.btnnew.TabIndex = 199
        Me.btnnew.Text = "Create Entry"
        '
        'PopupCreateEntry
        '
        Me.PopupCreateEntry.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barOriginal), New DevExpress.XtraBars.LinkPersistInfo(Me.barfrombond), New DevExpress.XtraBars.LinkPersistInfo(Me.barrepacking), New DevExpress.XtraBars.LinkPersistInfo(Me.BarPurchaseOrder), New DevExpress.XtraBars.LinkPersistInfo(Me.btngeneric), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnGenericFromExcel), New DevExpress.XtraBars.LinkPersistInfo(Me.barbtnvellerex), New DevExpress.XtraBars.LinkPersistInfo(Me.BarConsolidated), New DevExpress.XtraBars.LinkPersistInfo(Me.btnAsycudaImport)})
        Me.PopupCreateEntry.Manager = Me.BarManager4
        Me.PopupCreateEntry.Name = "PopupCreateEntry"
        '
        'barOriginal
        '
        Me.barOriginal.Caption = "Original Entry"
        Me.barOriginal.Id = 3
        Me.barOriginal.Name = "barOriginal"
        Me.barOriginal.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barOriginal.UseOwnFont = True
        '
        'barfrombond
        '
        Me.barfrombond.Caption = "From Bond"
        Me.barfrombond.Id = 4
        Me.barfrombond.Name = "barfrombond"
        Me.barfrombond.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barfrombond.UseOwnFont = True
        '
        'barrepacking
        '
        Me.barrepacking.Caption = "Repacking Entry"
        Me.barrepacking.Id = 5
        Me.barrepacking.Name = "barrepacking"
        Me.barrepacking.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barrepacking.UseOwnFont = True
        Me.barrepacking.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarPurchaseOrder
        '
        Me.BarPurchaseOrder.Caption = "Purchase Order"
        Me.BarPurchaseOrder.Id = 6
        Me.BarPurchaseOrder.Name = "BarPurchaseOrder"
        Me.BarPurchaseOrder.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarPurchaseOrder.UseOwnFont = True
        Me.BarPurchaseOrder.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btngeneric
        '
        Me.btngeneric.Caption = "Alreno XML"
        Me.btngeneric.Id = 7
        Me.btngeneric.Name = "btngeneric"
        Me.btngeneric.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngeneric.UseOwnFont = True
        Me.btngeneric.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'bbtnGenericFromExcel
        '
        Me.bbtnGenericFromExcel.Caption = "Generic CSV"
        Me.bbtnGenericFromExcel.Id = 8
        Me.bbtnGenericFromExcel.Name = "bbtnGenericFromExcel"
        Me.bbtnGenericFromExcel.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbtnGenericFromExcel.UseOwnFont = True
        Me.bbtnGenericFromExcel.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'barbtnvellerex
        '
        Me.barbtnvellerex.Caption = "Electronic Invoice"
        Me.barbtnvellerex.Id = 9
        Me.barbtnvellerex.Name = "barbtnvellerex"
        Me.barbtnvellerex.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barbtnvellerex.UseOwnFont = True
        '
        'BarConsolidated
        '
        Me.BarConsolidated.Caption = "Consolidated"
        Me.BarConsolidated.Id = 10
        Me.BarConsolidated.Name = "BarConsolidated"
        Me.BarConsolidated.OwnFont = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarConsolidated.UseOwnFont = True
        Me.BarConsolidated.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'btnAsycudaImport
        '
        Me.btnAsycudaImport.Caption = "Import Asycuda XML"
        Me.btnAsycudaImport.Id = 11
        Me.btnAsycudaImport.Name = "btnAsycudaImport"
        Me.btnAsycudaImport.OwnFont = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAsycudaImport.UseOwnFont = True
        '
        'BarManager4
        '
        Me.BarManager4.DockControls.Add(Me.BarDockControl9)
        Me.BarManager4.DockControls.Add(Me.BarDockControl10)
        Me.BarManager4.DockControls.Add(Me.BarDockControl11)
        Me.BarManager4.DockControls.Add(Me.BarDockControl12)
        Me.BarManager4.Form = Me
        Me.BarManager4.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem3, Me.BarButtonItem4, Me.barOriginal, Me.barfrombond, Me.barrepacking, Me.BarPurchaseOrder, Me.btngeneric, Me.bbtnGenericFromExcel, Me.barbtnvellerex, Me.BarConsolidated, Me.btnAsycudaImport})
        Me.BarManager4.MaxItemId = 12
        '
        'BarDockControl9
        '
        Me.BarDockControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'BarDockControl10
        '
        Me.BarDockControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'BarDockControl11
        '
        Me.BarDockControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'BarDockControl12
        '
        Me.BarDockControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "GST Worksheet"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Container Application"
        Me.BarButtonItem3.Id = 1
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Out of Charge Note"
        Me.BarButtonItem4.Id = 2
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.Controls.Add(Me.Panel9)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Location = New System.Drawing.Point(0, 234)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel7.Name = "Panel7"
        Me.BarManager4.SetPopupContextMenu(Me.Panel7, Me.PopupAdmin)
        Me.Panel7.Size = New System.Drawing.Size(883, 335)
        Me.Panel7.TabIndex = 246
        Me.Panel7.TabStop = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me.LabelControl205)
        Me.Panel9.Controls.Add(Me.texttariffnumber_sum)
        Me.Panel9.Controls.Add(Me.textrepacking_sum)
        Me.Panel9.Controls.Add(Me.LabelControl242)
        Me.Panel9.Controls.Add(Me.textnetweight_sum)
        Me.Panel9.Controls.Add(Me.LabelControl238)
        Me.Panel9.Controls.Add(Me.LabelControl232)
        Me.Panel9.Controls.Add(Me.LabelControl233)
        Me.Panel9.Controls.Add(Me.cbocountryofOrigin_sum)
        Me.Panel9.Controls.Add(Me.LabelControl237)
        Me.Panel9.Controls.Add(Me.textpackages_sum)
        Me.Panel9.Controls.Add(Me.textgrossweight_sum)
        Me.Panel9.Controls.Add(Me.LabelControl240)
        Me.Panel9.Controls.Add(Me.textprocedure_sum)
        Me.Panel9.Controls.Add(Me.textpackinglist_sum)
        Me.Panel9.Controls.Add(Me.LabelControl234)
        Me.Panel9.Controls.Add(Me.LabelControl241)
        Me.Panel9.Controls.Add(Me.LabelControl235)
        Me.Panel9.Controls.Add(Me.textrptunits_sum)
        Me.Panel9.Controls.Add(Me.textpreceeding_sum)
        Me.Panel9.Controls.Add(Me.LabelControl239)
        Me.Panel9.Controls.Add(Me.LabelControl119)
        Me.Panel9.Controls.Add(Me.textregime_sum)
        Me.Panel9.Controls.Add(Me.textsuppvalue)
        Me.Panel9.Controls.Add(Me.LabelControl236)
        Me.Panel9.Controls.Add(Me.LabelControl243)
        Me.Panel9.Controls.Add(Me.textcpc_sum)
        Me.Panel9.Location = New System.Drawing.Point(456, 2)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(425, 330)
        Me.Panel9.TabIndex = 1
        '
        'LabelControl205
        '
        Me.LabelControl205.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl205.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl205.Appearance.Options.UseFont = True
        Me.LabelControl205.Appearance.Options.UseForeColor = True
        Me.LabelControl205.Location = New System.Drawing.Point(133, 278)
        Me.LabelControl205.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl205.Name = "LabelControl205"
        Me.LabelControl205.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl205.TabIndex = 219
        Me.LabelControl205.Text = "Qty to Bond"
        '
        'texttariffnumber_sum
        '
        Me.texttariffnumber_sum.EnterMoveNextControl = True
        Me.texttariffnumber_sum.Location = New System.Drawing.Point(16, 21)
        Me.texttariffnumber_sum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttariffnumber_sum.Name = "texttariffnumber_sum"
        Me.texttariffnumber_sum.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttariffnumber_sum.Properties.Appearance.Options.UseFont = True
        Me.texttariffnumber_sum.Properties.ReadOnly = True
        Me.texttariffnumber_sum.Size = New System.Drawing.Size(149, 26)
        Me.texttariffnumber_sum.StyleController = Me.StyleController1
        Me.texttariffnumber_sum.TabIndex = 0
        Me.texttariffnumber_sum.TabStop = False
        Me.texttariffnumber_sum.ToolTip = "Harmonized Tariff Number"
        '
        'textrepacking_sum
        '
        Me.textrepacking_sum.EnterMoveNextControl = True
        Me.textrepacking_sum.Location = New System.Drawing.Point(16, 303)
        Me.textrepacking_sum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrepacking_sum.Name = "textrepacking_sum"
        Me.textrepacking_sum.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrepacking_sum.Properties.Appearance.Options.UseFont = True
        Me.textrepacking_sum.Properties.Mask.EditMask = "n3"
        Me.textrepacking_sum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textrepacking_sum.Size = New System.Drawing.Size(64, 23)
        Me.textrepacking_sum.StyleController = Me.StyleController1
        Me.textrepacking_sum.TabIndex = 15
        Me.textrepacking_sum.ToolTip = "Repacking Quantity"
        Me.textrepacking_sum.Visible = False
        '
        'LabelControl242
        '
        Me.LabelControl242.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl242.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl242.Appearance.Options.UseFont = True
        Me.LabelControl242.Appearance.Options.UseForeColor = True
        Me.LabelControl242.Location = New System.Drawing.Point(16, 279)
        Me.LabelControl242.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl242.Name = "LabelControl242"
        Me.LabelControl242.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl242.TabIndex = 216
        Me.LabelControl242.Text = "Repack Factor"
        Me.LabelControl242.Visible = False
        '
        'textnetweight_sum
        '
        Me.textnetweight_sum.EnterMoveNextControl = True
        Me.textnetweight_sum.Location = New System.Drawing.Point(282, 135)
        Me.textnetweight_sum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textnetweight_sum.Name = "textnetweight_sum"
        Me.textnetweight_sum.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textnetweight_sum.Properties.Appearance.Options.UseFont = True
        Me.textnetweight_sum.Properties.Mask.EditMask = "n3"
        Me.textnetweight_sum.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textnetweight_sum.Size = New System.Drawing.Size(111, 23)
        Me.textnetweight_sum.StyleController = Me.StyleController1
        Me.textnetweight_sum.TabIndex = 17
        Me.textnetweight_sum.ToolTip = "Net weight of the items"
        '
        'LabelControl238
        '
        Me.LabelControl238.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl238.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl238.Appearance.Options.UseFont = True
        Me.LabelControl238.Appearance.Options.UseForeColor = True
        Me.LabelControl238.Location = New System.Drawing.Point(287, 113)
        Me.LabelControl238.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl238.Name = "LabelControl238"
        Me.LabelControl238.Size = New System.Drawing.Size(99, 16)
        Me.LabelControl238.TabIndex = 218
        Me.LabelControl238.Text = "Net Mass (lbs)"
        '
        'LabelControl232
        '
        Me.LabelControl232.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl232.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl232.Appearance.Options.UseFont = True
        Me.LabelControl232.Appearance.Options.UseForeColor = True
        Me.LabelControl232.Location = New System.Drawing.Point(16, 6)
        Me.LabelControl232.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl232.Name = "LabelControl232"
        Me.LabelControl232.Size = New System.Drawing.Size(145, 16)
        Me.LabelControl232.TabIndex = 114
        Me.LabelControl232.Text = "Commodity Code (F5)"
        '
        'LabelControl233
        '
        Me.LabelControl233.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl233.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl233.Appearance.Options.UseFont = True
        Me.LabelControl233.Appearance.Options.UseForeColor = True
        Me.LabelControl233.Location = New System.Drawing.Point(16, 57)
        Me.LabelControl233.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl233.Name = "LabelControl233"
        Me.LabelControl233.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl233.TabIndex = 198
        Me.LabelControl233.Text = "Cty. of Origin"
        '
        'cbocountryofOrigin_sum
        '
        Me.cbocountryofOrigin_sum.EnterMoveNextControl = True
        Me.cbocountryofOrigin_sum.Location = New System.Drawing.Point(16, 74)
        Me.cbocountryofOrigin_sum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbocountryofOrigin_sum.Name = "cbocountryofOrigin_sum"
        Me.cbocountryofOrigin_sum.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbocountryofOrigin_sum.Properties.Appearance.Options.UseFont = True
        Me.cbocountryofOrigin_sum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbocountryofOrigin_sum.Properties.NullText = ""
        Me.cbocountryofOrigin_sum.Properties.ReadOnly = True
        Me.cbocountryofOrigin_sum.Size = New System.Drawing.Size(226, 23)
    End Sub
End Class
