Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim ErrorProvider1_ConditionValidationRule33 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ErrorProvider1_ConditionValidationRule34 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ErrorProvider1_ConditionValidationRule35 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ErrorProvider1_ConditionValidationRule36 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ErrorProvider1_ConditionValidationRule37 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ErrorProvider1_ConditionValidationRule38 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ErrorProvider1_ConditionValidationRule39 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        '
        'textsummaryinsurance
        '
        Me.textsummaryinsurance.Name = "textsummaryinsurance"
        Me.textsummaryinsurance.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsummaryinsurance.Properties.Appearance.Options.UseFont = True
        Me.textsummaryinsurance.Properties.Mask.EditMask = "c"
        Me.textsummaryinsurance.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textsummaryinsurance.Size = New System.Drawing.Size(117, 25)
        Me.textsummaryinsurance.StyleController = Me.StyleController1
        Me.textsummaryinsurance.TabIndex = 6
        ErrorProvider1_ConditionValidationRule33.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ErrorProvider1_ConditionValidationRule33.ErrorText = "This value is not valid"
        Me.DxValidationProvider3.SetValidationRule(Me.textsummaryinsurance, ErrorProvider1_ConditionValidationRule33)
        '
        'textsummaryfreight
        '
        Me.textsummaryfreight.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.textsummaryfreight.Location = New System.Drawing.Point(155, 117)
        Me.textsummaryfreight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsummaryfreight.Name = "textsummaryfreight"
        Me.textsummaryfreight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsummaryfreight.Properties.Appearance.Options.UseFont = True
        Me.textsummaryfreight.Properties.Mask.EditMask = "c2"
        Me.textsummaryfreight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textsummaryfreight.Size = New System.Drawing.Size(117, 25)
        Me.textsummaryfreight.StyleController = Me.StyleController1
        Me.textsummaryfreight.TabIndex = 4
        ErrorProvider1_ConditionValidationRule34.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ErrorProvider1_ConditionValidationRule34.ErrorText = "Freight Charges are required"
        Me.DxValidationProvider3.SetValidationRule(Me.textsummaryfreight, ErrorProvider1_ConditionValidationRule34)
        '
        'texttotalfob
        '
        Me.texttotalfob.Location = New System.Drawing.Point(155, 86)
        Me.texttotalfob.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotalfob.Name = "texttotalfob"
        Me.texttotalfob.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttotalfob.Properties.Appearance.Options.UseFont = True
        Me.texttotalfob.Size = New System.Drawing.Size(117, 25)
        Me.texttotalfob.StyleController = Me.StyleController1
        Me.texttotalfob.TabIndex = 2
        '
        'LabelControl106
        '
        Me.LabelControl106.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl106.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl106.Appearance.Options.UseFont = True
        Me.LabelControl106.Appearance.Options.UseForeColor = True
        Me.LabelControl106.Location = New System.Drawing.Point(705, 241)
        Me.LabelControl106.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl106.Name = "LabelControl106"
        Me.LabelControl106.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl106.TabIndex = 80
        Me.LabelControl106.Text = "Total Taxes"
        '
        'LabelControl107
        '
        Me.LabelControl107.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl107.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl107.Appearance.Options.UseFont = True
        Me.LabelControl107.Appearance.Options.UseForeColor = True
        Me.LabelControl107.Location = New System.Drawing.Point(703, 182)
        Me.LabelControl107.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl107.Name = "LabelControl107"
        Me.LabelControl107.Size = New System.Drawing.Size(148, 16)
        Me.LabelControl107.TabIndex = 79
        Me.LabelControl107.Text = "GST Landing Charges"
        '
        'LabelControl108
        '
        Me.LabelControl108.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl108.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl108.Appearance.Options.UseFont = True
        Me.LabelControl108.Appearance.Options.UseForeColor = True
        Me.LabelControl108.Location = New System.Drawing.Point(703, 60)
        Me.LabelControl108.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl108.Name = "LabelControl108"
        Me.LabelControl108.Size = New System.Drawing.Size(128, 16)
        Me.LabelControl108.TabIndex = 78
        Me.LabelControl108.Text = "Rev. Replace. Duty"
        '
        'LabelControl109
        '
        Me.LabelControl109.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl109.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl109.Appearance.Options.UseFont = True
        Me.LabelControl109.Appearance.Options.UseForeColor = True
        Me.LabelControl109.Location = New System.Drawing.Point(703, 123)
        Me.LabelControl109.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl109.Name = "LabelControl109"
        Me.LabelControl109.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl109.TabIndex = 77
        Me.LabelControl109.Text = "Environmental Tax"
        '
        'LabelControl110
        '
        Me.LabelControl110.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl110.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl110.Appearance.Options.UseFont = True
        Me.LabelControl110.Appearance.Options.UseForeColor = True
        Me.LabelControl110.Location = New System.Drawing.Point(703, 151)
        Me.LabelControl110.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl110.Name = "LabelControl110"
        Me.LabelControl110.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl110.TabIndex = 76
        Me.LabelControl110.Text = "Gross Sales Tax"
        '
        'LabelControl111
        '
        Me.LabelControl111.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl111.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl111.Appearance.Options.UseFont = True
        Me.LabelControl111.Appearance.Options.UseForeColor = True
        Me.LabelControl111.Location = New System.Drawing.Point(703, 27)
        Me.LabelControl111.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl111.Name = "LabelControl111"
        Me.LabelControl111.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl111.TabIndex = 75
        Me.LabelControl111.Text = "Import Duties"
        '
        'LabelControl112
        '
        Me.LabelControl112.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl112.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl112.Appearance.Options.UseFont = True
        Me.LabelControl112.Appearance.Options.UseForeColor = True
        Me.LabelControl112.Location = New System.Drawing.Point(23, 281)
        Me.LabelControl112.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl112.Name = "LabelControl112"
        Me.LabelControl112.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl112.TabIndex = 74
        Me.LabelControl112.Text = "Calculated Ratio"
        '
        'LabelControl113
        '
        Me.LabelControl113.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl113.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl113.Appearance.Options.UseFont = True
        Me.LabelControl113.Appearance.Options.UseForeColor = True
        Me.LabelControl113.Location = New System.Drawing.Point(23, 246)
        Me.LabelControl113.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl113.Name = "LabelControl113"
        Me.LabelControl113.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl113.TabIndex = 73
        Me.LabelControl113.Text = "Landing Charges"
        '
        'LabelControl114
        '
        Me.LabelControl114.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl114.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl114.Appearance.Options.UseFont = True
        Me.LabelControl114.Appearance.Options.UseForeColor = True
        Me.LabelControl114.Location = New System.Drawing.Point(23, 213)
        Me.LabelControl114.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl114.Name = "LabelControl114"
        Me.LabelControl114.Size = New System.Drawing.Size(99, 16)
        Me.LabelControl114.TabIndex = 72
        Me.LabelControl114.Text = "Other Charges"
        '
        'LabelControl115
        '
        Me.LabelControl115.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl115.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl115.Appearance.Options.UseFont = True
        Me.LabelControl115.Appearance.Options.UseForeColor = True
        Me.LabelControl115.Location = New System.Drawing.Point(23, 182)
        Me.LabelControl115.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl115.Name = "LabelControl115"
        Me.LabelControl115.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl115.TabIndex = 71
        Me.LabelControl115.Text = "Drayage"
        '
        'LabelControl116
        '
        Me.LabelControl116.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl116.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl116.Appearance.Options.UseFont = True
        Me.LabelControl116.Appearance.Options.UseForeColor = True
        Me.LabelControl116.Location = New System.Drawing.Point(23, 151)
        Me.LabelControl116.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl116.Name = "LabelControl116"
        Me.LabelControl116.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl116.TabIndex = 70
        Me.LabelControl116.Text = "Insurance"
        '
        'LabelControl117
        '
        Me.LabelControl117.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl117.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl117.Appearance.Options.UseFont = True
        Me.LabelControl117.Appearance.Options.UseForeColor = True
        Me.LabelControl117.Location = New System.Drawing.Point(23, 123)
        Me.LabelControl117.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl117.Name = "LabelControl117"
        Me.LabelControl117.Size = New System.Drawing.Size(109, 16)
        Me.LabelControl117.TabIndex = 69
        Me.LabelControl117.Text = "Freight Charges"
        '
        'LabelControl118
        '
        Me.LabelControl118.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl118.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl118.Appearance.Options.UseFont = True
        Me.LabelControl118.Appearance.Options.UseForeColor = True
        Me.LabelControl118.Location = New System.Drawing.Point(23, 91)
        Me.LabelControl118.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl118.Name = "LabelControl118"
        Me.LabelControl118.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl118.TabIndex = 68
        Me.LabelControl118.Text = "Total FOB"
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.PictureEdit1)
        Me.XtraTabPage10.Controls.Add(Me.XtraTabControl3)
        Me.XtraTabPage10.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.PageVisible = False
        Me.XtraTabPage10.Size = New System.Drawing.Size(1363, 705)
        Me.XtraTabPage10.Text = "Manage Part Entries /Documents/Summary"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Location = New System.Drawing.Point(7, 486)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(356, 213)
        Me.PictureEdit1.TabIndex = 249
        '
        'XtraTabControl3
        '
        Me.XtraTabControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.XtraTabControl3.Appearance.Options.UseBackColor = True
        Me.XtraTabControl3.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl3.AppearancePage.Header.ForeColor = System.Drawing.Color.Black
        Me.XtraTabControl3.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl3.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl3.Enabled = False
        Me.XtraTabControl3.Location = New System.Drawing.Point(370, 4)
        Me.XtraTabControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl3.Name = "XtraTabControl3"
        Me.XtraTabControl3.SelectedTabPage = Me.XtraEntryItems
        Me.XtraTabControl3.Size = New System.Drawing.Size(996, 708)
        Me.XtraTabControl3.TabIndex = 248
        Me.XtraTabControl3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraEntryItems, Me.XtraEntryDocuments, Me.XtraEntryCertificates})
        '
        'XtraEntryItems
        '
        Me.XtraEntryItems.Appearance.PageClient.BackColor = System.Drawing.Color.Transparent
        Me.XtraEntryItems.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraEntryItems.Controls.Add(Me.GroupControl12)
        Me.XtraEntryItems.Controls.Add(Me.GroupControl11)
        Me.XtraEntryItems.Controls.Add(Me.Panel7)
        Me.XtraEntryItems.Controls.Add(Me.GridSummaryItems)
        Me.XtraEntryItems.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraEntryItems.Name = "XtraEntryItems"
        Me.XtraEntryItems.Size = New System.Drawing.Size(987, 674)
        Me.XtraEntryItems.Text = "Summary Items"
        '
        'GroupControl12
        '
        Me.GroupControl12.Appearance.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GroupControl12.Appearance.BackColor2 = System.Drawing.Color.Ivory
        Me.GroupControl12.Appearance.BorderColor = System.Drawing.Color.Black
        Me.GroupControl12.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GroupControl12.Appearance.Options.UseBackColor = True
        Me.GroupControl12.Appearance.Options.UseBorderColor = True
        Me.GroupControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GroupControl12.Controls.Add(Me.chkLockItemPg)
        Me.GroupControl12.Controls.Add(Me.btnsavesummaryitem)
        Me.GroupControl12.Location = New System.Drawing.Point(881, 234)
        Me.GroupControl12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl12.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.ShowCaption = False
        Me.GroupControl12.Size = New System.Drawing.Size(101, 335)
        Me.GroupControl12.TabIndex = 245
        '
        'chkLockItemPg
        '
        Me.chkLockItemPg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkLockItemPg.Location = New System.Drawing.Point(13, 194)
        Me.chkLockItemPg.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkLockItemPg.Name = "chkLockItemPg"
        Me.chkLockItemPg.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLockItemPg.Properties.Appearance.Options.UseFont = True
        Me.chkLockItemPg.Properties.Appearance.Options.UseTextOptions = True
        Me.chkLockItemPg.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chkLockItemPg.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.DimGray
        Me.chkLockItemPg.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.chkLockItemPg.Properties.Caption = "Lock Page on Selection"
        Me.chkLockItemPg.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkLockItemPg.Size = New System.Drawing.Size(83, 44)
        Me.chkLockItemPg.TabIndex = 254
        Me.chkLockItemPg.TabStop = False
        '
        'btnsavesummaryitem
        '
        Me.btnsavesummaryitem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsavesummaryitem.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsavesummaryitem.Appearance.Options.UseFont = True
        Me.btnsavesummaryitem.Appearance.Options.UseTextOptions = True
        Me.btnsavesummaryitem.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnsavesummaryitem.Enabled = False
        Me.btnsavesummaryitem.Location = New System.Drawing.Point(6, 257)
        Me.btnsavesummaryitem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsavesummaryitem.Name = "btnsavesummaryitem"
        Me.btnsavesummaryitem.Size = New System.Drawing.Size(79, 55)
        Me.btnsavesummaryitem.TabIndex = 252
        Me.btnsavesummaryitem.Text = "Save Changes"
        '
        'GroupControl11
        '
        Me.GroupControl11.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.GroupControl11.Appearance.BackColor2 = System.Drawing.Color.LightSkyBlue
        Me.GroupControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.GroupControl11.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GroupControl11.Appearance.Options.UseBackColor = True
        Me.GroupControl11.Appearance.Options.UseForeColor = True
        Me.GroupControl11.Appearance.Options.UseTextOptions = True
        Me.GroupControl11.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl11.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl11.AppearanceCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GroupControl11.AppearanceCaption.Options.UseFont = True
        Me.GroupControl11.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.GroupControl11.Controls.Add(Me.SimpleButton2)
        Me.GroupControl11.Controls.Add(Me.datelimit)
        Me.GroupControl11.Controls.Add(Me.LabelControl206)
        Me.GroupControl11.Controls.Add(Me.btnVerifyToBond)
        Me.GroupControl11.Controls.Add(Me.lookupwarehouse)
        Me.GroupControl11.Controls.Add(Me.LabelControl169)
        Me.GroupControl11.Controls.Add(Me.LabelControl168)
        Me.GroupControl11.Controls.Add(Me.datedelivered)
        Me.GroupControl11.Controls.Add(Me.LabelControl123)
        Me.GroupControl11.Controls.Add(Me.datepaid)
        Me.GroupControl11.Controls.Add(Me.LabelControl212)
        Me.GroupControl11.Controls.Add(Me.textassessmentnumber)
        Me.GroupControl11.Controls.Add(Me.btnentryapproval)
        Me.GroupControl11.Controls.Add(Me.LabelControl213)
        Me.GroupControl11.Controls.Add(Me.dateassessment)
        Me.GroupControl11.Location = New System.Drawing.Point(0, 570)
        Me.GroupControl11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl11.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(980, 91)
        Me.GroupControl11.TabIndex = 313
        Me.GroupControl11.Text = "Items that have been checked 'Bond after approval' will be moved to Warehouse dur" & _
            "ing the Approval process"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.ImageIndex = 8
        Me.SimpleButton2.Location = New System.Drawing.Point(857, 58)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(24, 26)
        Me.SimpleButton2.TabIndex = 322
        Me.SimpleButton2.Text = "..."
        Me.SimpleButton2.ToolTip = "Calculate the date to be cleared"
        '
        'datelimit
        '
        Me.datelimit.EditValue = Nothing
        Me.datelimit.Location = New System.Drawing.Point(650, 60)
        Me.datelimit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.datelimit.Name = "datelimit"
        Me.datelimit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datelimit.Properties.Appearance.Options.UseFont = True
        Me.datelimit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datelimit.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.datelimit.Size = New System.Drawing.Size(201, 24)
        Me.datelimit.TabIndex = 321
        Me.datelimit.ToolTip = "Date by which goods should be cleared from bonded warehouse (if applicable)"
        ErrorProvider1_ConditionValidationRule35.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ErrorProvider1_ConditionValidationRule35.ErrorText = "Please enter the date when the goods were delivered by the Carrier"
        Me.DxAssessmentValidator.SetValidationRule(Me.datelimit, ErrorProvider1_ConditionValidationRule35)
        '
        'LabelControl206
        '
        Me.LabelControl206.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl206.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl206.Appearance.Options.UseFont = True
        Me.LabelControl206.Appearance.Options.UseForeColor = True
        Me.LabelControl206.Location = New System.Drawing.Point(556, 64)
        Me.LabelControl206.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl206.Name = "LabelControl206"
        Me.LabelControl206.Size = New System.Drawing.Size(57, 17)
        Me.LabelControl206.TabIndex = 320
        Me.LabelControl206.Text = "Clear By"
        '
        'btnVerifyToBond
        '
        Me.btnVerifyToBond.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVerifyToBond.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVerifyToBond.Appearance.Options.UseFont = True
        Me.btnVerifyToBond.Enabled = False
        Me.btnVerifyToBond.ImageIndex = 8
        Me.btnVerifyToBond.Location = New System.Drawing.Point(857, 30)
        Me.btnVerifyToBond.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnVerifyToBond.Name = "btnVerifyToBond"
        Me.btnVerifyToBond.Size = New System.Drawing.Size(24, 26)
        Me.btnVerifyToBond.TabIndex = 319
        Me.btnVerifyToBond.Text = "?"
        Me.btnVerifyToBond.ToolTip = "Verify To Bond Assignement"
        '
        'lookupwarehouse
        '
        Me.lookupwarehouse.Location = New System.Drawing.Point(650, 30)
        Me.lookupwarehouse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupwarehouse.Name = "lookupwarehouse"
        Me.lookupwarehouse.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupwarehouse.Properties.Appearance.Options.UseFont = True
        Me.lookupwarehouse.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupwarehouse.Properties.NullText = ""
        Me.lookupwarehouse.Size = New System.Drawing.Size(199, 24)
        Me.lookupwarehouse.TabIndex = 318
        ErrorProvider1_ConditionValidationRule36.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ErrorProvider1_ConditionValidationRule36.ErrorText = "Please indicate the warehouse  where the items are to be placed."
        Me.DxAssessmentValidator.SetValidationRule(Me.lookupwarehouse, ErrorProvider1_ConditionValidationRule36)
        '
        'LabelControl169
        '
        Me.LabelControl169.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl169.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl169.Appearance.Options.UseFont = True
        Me.LabelControl169.Appearance.Options.UseForeColor = True
        Me.LabelControl169.Location = New System.Drawing.Point(556, 30)
        Me.LabelControl169.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl169.Name = "LabelControl169"
        Me.LabelControl169.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl169.TabIndex = 290
        Me.LabelControl169.Text = "Bond in W/H"
        '
        'LabelControl168
        '
        Me.LabelControl168.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl168.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl168.Appearance.Options.UseFont = True
        Me.LabelControl168.Appearance.Options.UseForeColor = True
        Me.LabelControl168.Location = New System.Drawing.Point(285, 60)
        Me.LabelControl168.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl168.Name = "LabelControl168"
        Me.LabelControl168.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl168.TabIndex = 288
        Me.LabelControl168.Text = "Delivery Date"
        '
        'datedelivered
        '
        Me.datedelivered.EditValue = Nothing
        Me.datedelivered.Location = New System.Drawing.Point(388, 60)
        Me.datedelivered.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.datedelivered.Name = "datedelivered"
        Me.datedelivered.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datedelivered.Properties.Appearance.Options.UseFont = True
        Me.datedelivered.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datedelivered.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.datedelivered.Size = New System.Drawing.Size(145, 24)
        Me.datedelivered.TabIndex = 289
        Me.datedelivered.ToolTip = "Date when good delivered to Customer"
        ErrorProvider1_ConditionValidationRule37.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ErrorProvider1_ConditionValidationRule37.ErrorText = "Please enter the date when the goods were delivered by the Carrier"
        Me.DxAssessmentValidator.SetValidationRule(Me.datedelivered, ErrorProvider1_ConditionValidationRule37)
        '
        'LabelControl123
        '
        Me.LabelControl123.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl123.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl123.Appearance.Options.UseFont = True
        Me.LabelControl123.Appearance.Options.UseForeColor = True
        Me.LabelControl123.Location = New System.Drawing.Point(285, 30)
        Me.LabelControl123.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl123.Name = "LabelControl123"
        Me.LabelControl123.Size = New System.Drawing.Size(97, 17)
        Me.LabelControl123.TabIndex = 286
        Me.LabelControl123.Text = "Payment Date"
        '
        'datepaid
        '
        Me.datepaid.EditValue = Nothing
        Me.datepaid.Location = New System.Drawing.Point(388, 30)
        Me.datepaid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.datepaid.Name = "datepaid"
        Me.datepaid.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datepaid.Properties.Appearance.Options.UseFont = True
        Me.datepaid.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datepaid.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.datepaid.Size = New System.Drawing.Size(145, 24)
        Me.datepaid.TabIndex = 287
        Me.datepaid.ToolTip = "Date when payment was made for these goods"
        ErrorProvider1_ConditionValidationRule38.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ErrorProvider1_ConditionValidationRule38.ErrorText = "Please enter the date when the Assessment was paid "
        Me.DxAssessmentValidator.SetValidationRule(Me.datepaid, ErrorProvider1_ConditionValidationRule38)
        '
        'LabelControl212
        '
        Me.LabelControl212.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl212.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl212.Appearance.Options.UseFont = True
        Me.LabelControl212.Appearance.Options.UseForeColor = True
        Me.LabelControl212.Location = New System.Drawing.Point(12, 30)
        Me.LabelControl212.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl212.Name = "LabelControl212"
        Me.LabelControl212.Size = New System.Drawing.Size(97, 17)
        Me.LabelControl212.TabIndex = 283
        Me.LabelControl212.Text = "Assessment #"
        '
        'textassessmentnumber
        '
        Me.textassessmentnumber.Location = New System.Drawing.Point(142, 30)
        Me.textassessmentnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textassessmentnumber.Name = "textassessmentnumber"
        Me.textassessmentnumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textassessmentnumber.Properties.Appearance.Options.UseFont = True
        Me.textassessmentnumber.Properties.MaxLength = 45
        Me.textassessmentnumber.Size = New System.Drawing.Size(122, 24)
        Me.textassessmentnumber.TabIndex = 282
        Me.textassessmentnumber.ToolTip = "Where will these goods be discharged"
        ErrorProvider1_ConditionValidationRule39.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ErrorProvider1_ConditionValidationRule39.ErrorText = "Please enter the Customs Assessment Number"
        Me.DxAssessmentValidator.SetValidationRule(Me.textassessmentnumber, ErrorProvider1_ConditionValidationRule39)
        '
        'btnentryapproval
        '
        Me.btnentryapproval.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnentryapproval.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnentryapproval.Appearance.Options.UseFont = True
        Me.btnentryapproval.Enabled = False
        Me.btnentryapproval.ImageIndex = 8
        Me.btnentryapproval.Location = New System.Drawing.Point(887, 37)
        Me.btnentryapproval.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnentryapproval.Name = "btnentryapproval"
        Me.btnentryapproval.Size = New System.Drawing.Size(89, 48)
        Me.btnentryapproval.TabIndex = 250
        Me.btnentryapproval.Text = "Approve "
        Me.btnentryapproval.ToolTip = "Provide the ASYCUDA Assessment Number."
        '
        'LabelControl213
        '
        Me.LabelControl213.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl213.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl213.Appearance.Options.UseFont = True
        Me.LabelControl213.Appearance.Options.UseForeColor = True
        Me.LabelControl213.Location = New System.Drawing.Point(12, 60)
        Me.LabelControl213.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl213.Name = "LabelControl213"
        Me.LabelControl213.Size = New System.Drawing.Size(118, 17)
        Me.LabelControl213.TabIndex = 284
        Me.LabelControl213.Text = "Assessment Date"
        '
        'dateassessment
        '
        Me.dateassessment.EditValue = Nothing
        Me.dateassessment.Location = New System.Drawing.Point(142, 60)
        Me.dateassessment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dateassessment.Name = "dateassessment"
        Me.dateassessment.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateassessment.Properties.Appearance.Options.UseFont = True
        Me.dateassessment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateassessment.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateassessment.Properties.VistaTimeProperties.ShowClear = False
        Me.dateassessment.Size = New System.Drawing.Size(145, 24)
        Me.dateassessment.TabIndex = 285
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1372, 1008)
        Me.Icon = Global.Entries.My.Resources.Resources.AID
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen

    End Sub
End Class
