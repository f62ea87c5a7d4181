Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Dim ConditionValidationRule66 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule67 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule68 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        '
        'texthimportduty
        '
        Me.texthimportduty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texthimportduty.Properties.ReadOnly = True
        Me.texthimportduty.Size = New System.Drawing.Size(113, 26)
        Me.texthimportduty.StyleController = Me.StyleController1
        Me.texthimportduty.TabIndex = 299
        Me.texthimportduty.TabStop = False
        Me.texthimportduty.ToolTip = " "
        '
        'LabelControl262
        '
        Me.LabelControl262.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl262.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl262.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl262.Appearance.Options.UseBackColor = True
        Me.LabelControl262.Appearance.Options.UseFont = True
        Me.LabelControl262.Appearance.Options.UseForeColor = True
        Me.LabelControl262.Location = New System.Drawing.Point(251, 48)
        Me.LabelControl262.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl262.Name = "LabelControl262"
        Me.LabelControl262.Size = New System.Drawing.Size(69, 17)
        Me.LabelControl262.TabIndex = 298
        Me.LabelControl262.Text = "Imp. Duty"
        '
        'texthdiscount
        '
        Me.texthdiscount.Location = New System.Drawing.Point(117, 133)
        Me.texthdiscount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthdiscount.Name = "texthdiscount"
        Me.texthdiscount.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthdiscount.Properties.Appearance.Options.UseFont = True
        Me.texthdiscount.Properties.Appearance.Options.UseTextOptions = True
        Me.texthdiscount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texthdiscount.Properties.ReadOnly = True
        Me.texthdiscount.Size = New System.Drawing.Size(113, 26)
        Me.texthdiscount.StyleController = Me.StyleController1
        Me.texthdiscount.TabIndex = 293
        Me.texthdiscount.TabStop = False
        Me.texthdiscount.ToolTip = " "
        '
        'LabelControl259
        '
        Me.LabelControl259.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl259.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl259.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl259.Appearance.Options.UseBackColor = True
        Me.LabelControl259.Appearance.Options.UseFont = True
        Me.LabelControl259.Appearance.Options.UseForeColor = True
        Me.LabelControl259.Location = New System.Drawing.Point(7, 139)
        Me.LabelControl259.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl259.Name = "LabelControl259"
        Me.LabelControl259.Size = New System.Drawing.Size(102, 17)
        Me.LabelControl259.TabIndex = 292
        Me.LabelControl259.Text = "Discount Amt."
        '
        'texthadditional
        '
        Me.texthadditional.Location = New System.Drawing.Point(117, 70)
        Me.texthadditional.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthadditional.Name = "texthadditional"
        Me.texthadditional.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthadditional.Properties.Appearance.Options.UseFont = True
        Me.texthadditional.Properties.Appearance.Options.UseTextOptions = True
        Me.texthadditional.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texthadditional.Properties.ReadOnly = True
        Me.texthadditional.Size = New System.Drawing.Size(113, 26)
        Me.texthadditional.StyleController = Me.StyleController1
        Me.texthadditional.TabIndex = 291
        Me.texthadditional.TabStop = False
        Me.texthadditional.ToolTip = " "
        '
        'LabelControl258
        '
        Me.LabelControl258.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl258.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl258.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl258.Appearance.Options.UseBackColor = True
        Me.LabelControl258.Appearance.Options.UseFont = True
        Me.LabelControl258.Appearance.Options.UseForeColor = True
        Me.LabelControl258.Location = New System.Drawing.Point(7, 76)
        Me.LabelControl258.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl258.Name = "LabelControl258"
        Me.LabelControl258.Size = New System.Drawing.Size(104, 17)
        Me.LabelControl258.TabIndex = 290
        Me.LabelControl258.Text = "Addl. Charges"
        '
        'texthinvoiceamount
        '
        Me.texthinvoiceamount.Location = New System.Drawing.Point(117, 38)
        Me.texthinvoiceamount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthinvoiceamount.Name = "texthinvoiceamount"
        Me.texthinvoiceamount.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthinvoiceamount.Properties.Appearance.Options.UseFont = True
        Me.texthinvoiceamount.Properties.Appearance.Options.UseTextOptions = True
        Me.texthinvoiceamount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texthinvoiceamount.Properties.ReadOnly = True
        Me.texthinvoiceamount.Size = New System.Drawing.Size(113, 26)
        Me.texthinvoiceamount.StyleController = Me.StyleController1
        Me.texthinvoiceamount.TabIndex = 289
        Me.texthinvoiceamount.TabStop = False
        Me.texthinvoiceamount.ToolTip = " "
        '
        'LabelControl257
        '
        Me.LabelControl257.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl257.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl257.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl257.Appearance.Options.UseBackColor = True
        Me.LabelControl257.Appearance.Options.UseFont = True
        Me.LabelControl257.Appearance.Options.UseForeColor = True
        Me.LabelControl257.Location = New System.Drawing.Point(7, 48)
        Me.LabelControl257.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl257.Name = "LabelControl257"
        Me.LabelControl257.Size = New System.Drawing.Size(91, 17)
        Me.LabelControl257.TabIndex = 288
        Me.LabelControl257.Text = "Invoice Amt."
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl283)
        Me.PanelControl2.Controls.Add(Me.texttopmessage)
        Me.PanelControl2.Controls.Add(Me.lblSelectedEntry)
        Me.PanelControl2.Controls.Add(Me.LabelControl124)
        Me.PanelControl2.Controls.Add(Me.textentrypackages)
        Me.PanelControl2.Controls.Add(Me.LabelControl141)
        Me.PanelControl2.Controls.Add(Me.textentryitemcount)
        Me.PanelControl2.Controls.Add(Me.LabelControl140)
        Me.PanelControl2.Controls.Add(Me.cboentrycustomsoffice)
        Me.PanelControl2.Controls.Add(Me.LabelControl144)
        Me.PanelControl2.Controls.Add(Me.textEntryPageCount)
        Me.PanelControl2.Controls.Add(Me.LabelControl139)
        Me.PanelControl2.Controls.Add(Me.textentrycode)
        Me.PanelControl2.Controls.Add(Me.LabelControl137)
        Me.PanelControl2.Controls.Add(Me.textentryregime)
        Me.PanelControl2.Controls.Add(Me.LabelControl138)
        Me.PanelControl2.Location = New System.Drawing.Point(9, 11)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(973, 62)
        Me.PanelControl2.TabIndex = 0
        '
        'LabelControl283
        '
        Me.LabelControl283.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl283.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl283.Appearance.Options.UseFont = True
        Me.LabelControl283.Appearance.Options.UseForeColor = True
        Me.LabelControl283.Location = New System.Drawing.Point(164, 9)
        Me.LabelControl283.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl283.Name = "LabelControl283"
        Me.LabelControl283.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl283.TabIndex = 325
        Me.LabelControl283.Text = "Top Message"
        '
        'texttopmessage
        '
        Me.texttopmessage.Location = New System.Drawing.Point(164, 28)
        Me.texttopmessage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttopmessage.Name = "texttopmessage"
        Me.texttopmessage.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttopmessage.Properties.Appearance.Options.UseFont = True
        Me.texttopmessage.Properties.Appearance.Options.UseTextOptions = True
        Me.texttopmessage.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.texttopmessage.Properties.ReadOnly = True
        Me.texttopmessage.Size = New System.Drawing.Size(159, 26)
        Me.texttopmessage.StyleController = Me.StyleController1
        Me.texttopmessage.TabIndex = 324
        '
        'lblSelectedEntry
        '
        Me.lblSelectedEntry.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectedEntry.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblSelectedEntry.Appearance.Options.UseFont = True
        Me.lblSelectedEntry.Appearance.Options.UseForeColor = True
        Me.lblSelectedEntry.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblSelectedEntry.Location = New System.Drawing.Point(26, 28)
        Me.lblSelectedEntry.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblSelectedEntry.Name = "lblSelectedEntry"
        Me.lblSelectedEntry.Size = New System.Drawing.Size(0, 24)
        Me.lblSelectedEntry.TabIndex = 323
        '
        'LabelControl124
        '
        Me.LabelControl124.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl124.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl124.Appearance.Options.UseFont = True
        Me.LabelControl124.Appearance.Options.UseForeColor = True
        Me.LabelControl124.Location = New System.Drawing.Point(111, 9)
        Me.LabelControl124.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl124.Name = "LabelControl124"
        Me.LabelControl124.Size = New System.Drawing.Size(28, 16)
        Me.LabelControl124.TabIndex = 322
        Me.LabelControl124.Text = "Part"
        '
        'textentrypackages
        '
        Me.textentrypackages.EditValue = "0"
        Me.textentrypackages.Location = New System.Drawing.Point(584, 28)
        Me.textentrypackages.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentrypackages.Name = "textentrypackages"
        Me.textentrypackages.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentrypackages.Properties.Appearance.Options.UseFont = True
        Me.textentrypackages.Properties.Appearance.Options.UseTextOptions = True
        Me.textentrypackages.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textentrypackages.Properties.Mask.EditMask = "n0"
        Me.textentrypackages.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textentrypackages.Size = New System.Drawing.Size(117, 26)
        Me.textentrypackages.TabIndex = 321
        '
        'LabelControl141
        '
        Me.LabelControl141.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl141.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl141.Appearance.Options.UseFont = True
        Me.LabelControl141.Appearance.Options.UseForeColor = True
        Me.LabelControl141.Location = New System.Drawing.Point(584, 9)
        Me.LabelControl141.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl141.Name = "LabelControl141"
        Me.LabelControl141.Size = New System.Drawing.Size(117, 16)
        Me.LabelControl141.TabIndex = 319
        Me.LabelControl141.Text = "Nbr. of Packages"
        '
        'textentryitemcount
        '
        Me.textentryitemcount.EditValue = "0"
        Me.textentryitemcount.Location = New System.Drawing.Point(488, 28)
        Me.textentryitemcount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentryitemcount.Name = "textentryitemcount"
        Me.textentryitemcount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentryitemcount.Properties.Appearance.Options.UseFont = True
        Me.textentryitemcount.Properties.Appearance.Options.UseTextOptions = True
        Me.textentryitemcount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textentryitemcount.Properties.Mask.EditMask = "n0"
        Me.textentryitemcount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textentryitemcount.Size = New System.Drawing.Size(82, 26)
        Me.textentryitemcount.TabIndex = 320
        '
        'LabelControl140
        '
        Me.LabelControl140.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl140.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl140.Appearance.Options.UseFont = True
        Me.LabelControl140.Appearance.Options.UseForeColor = True
        Me.LabelControl140.Location = New System.Drawing.Point(488, 9)
        Me.LabelControl140.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl140.Name = "LabelControl140"
        Me.LabelControl140.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl140.TabIndex = 318
        Me.LabelControl140.Text = "Nbr. of items"
        '
        'cboentrycustomsoffice
        '
        Me.cboentrycustomsoffice.Location = New System.Drawing.Point(707, 28)
        Me.cboentrycustomsoffice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboentrycustomsoffice.Name = "cboentrycustomsoffice"
        Me.cboentrycustomsoffice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboentrycustomsoffice.Properties.Appearance.Options.UseFont = True
        Me.cboentrycustomsoffice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboentrycustomsoffice.Size = New System.Drawing.Size(242, 26)
        Me.cboentrycustomsoffice.TabIndex = 317
        '
        'LabelControl144
        '
        Me.LabelControl144.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl144.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl144.Appearance.Options.UseFont = True
        Me.LabelControl144.Appearance.Options.UseForeColor = True
        Me.LabelControl144.Location = New System.Drawing.Point(707, 9)
        Me.LabelControl144.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl144.Name = "LabelControl144"
        Me.LabelControl144.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl144.TabIndex = 316
        Me.LabelControl144.Text = "Customs Office"
        '
        'textEntryPageCount
        '
        Me.textEntryPageCount.EditValue = "0"
        Me.textEntryPageCount.Location = New System.Drawing.Point(418, 28)
        Me.textEntryPageCount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textEntryPageCount.Name = "textEntryPageCount"
        Me.textEntryPageCount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textEntryPageCount.Properties.Appearance.Options.UseFont = True
        Me.textEntryPageCount.Properties.Appearance.Options.UseTextOptions = True
        Me.textEntryPageCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textEntryPageCount.Properties.Mask.EditMask = "f0"
        Me.textEntryPageCount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textEntryPageCount.Size = New System.Drawing.Size(64, 26)
        Me.textEntryPageCount.TabIndex = 315
        Me.textEntryPageCount.Visible = False
        '
        'LabelControl139
        '
        Me.LabelControl139.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl139.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl139.Appearance.Options.UseFont = True
        Me.LabelControl139.Appearance.Options.UseForeColor = True
        Me.LabelControl139.Location = New System.Drawing.Point(418, 9)
        Me.LabelControl139.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl139.Name = "LabelControl139"
        Me.LabelControl139.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl139.TabIndex = 312
        Me.LabelControl139.Text = "Ttl Pages"
        Me.LabelControl139.Visible = False
        '
        'textentrycode
        '
        Me.textentrycode.Location = New System.Drawing.Point(111, 28)
        Me.textentrycode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentrycode.Name = "textentrycode"
        Me.textentrycode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentrycode.Properties.Appearance.Options.UseFont = True
        Me.textentrycode.Properties.Appearance.Options.UseTextOptions = True
        Me.textentrycode.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textentrycode.Properties.ReadOnly = True
        Me.textentrycode.Size = New System.Drawing.Size(47, 26)
        Me.textentrycode.StyleController = Me.StyleController1
        Me.textentrycode.TabIndex = 313
        '
        'LabelControl137
        '
        Me.LabelControl137.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl137.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl137.Appearance.Options.UseFont = True
        Me.LabelControl137.Appearance.Options.UseForeColor = True
        Me.LabelControl137.Location = New System.Drawing.Point(6, 9)
        Me.LabelControl137.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl137.Name = "LabelControl137"
        Me.LabelControl137.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl137.TabIndex = 310
        Me.LabelControl137.Text = "Entry No."
        '
        'textentryregime
        '
        Me.textentryregime.Location = New System.Drawing.Point(329, 28)
        Me.textentryregime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentryregime.Name = "textentryregime"
        Me.textentryregime.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentryregime.Properties.Appearance.Options.UseFont = True
        Me.textentryregime.Properties.Appearance.Options.UseTextOptions = True
        Me.textentryregime.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textentryregime.Properties.ReadOnly = True
        Me.textentryregime.Size = New System.Drawing.Size(83, 26)
        Me.textentryregime.StyleController = Me.StyleController1
        Me.textentryregime.TabIndex = 314
        '
        'LabelControl138
        '
        Me.LabelControl138.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl138.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl138.Appearance.Options.UseFont = True
        Me.LabelControl138.Appearance.Options.UseForeColor = True
        Me.LabelControl138.Location = New System.Drawing.Point(340, 9)
        Me.LabelControl138.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl138.Name = "LabelControl138"
        Me.LabelControl138.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl138.TabIndex = 311
        Me.LabelControl138.Text = "Regime "
        '
        'XtraEntryDocuments
        '
        Me.XtraEntryDocuments.Controls.Add(Me.btnbuildlist)
        Me.XtraEntryDocuments.Controls.Add(Me.btnprintdocuments)
        Me.XtraEntryDocuments.Controls.Add(Me.btndeletedocument)
        Me.XtraEntryDocuments.Controls.Add(Me.btnsavedocument)
        Me.XtraEntryDocuments.Controls.Add(Me.btnadddocument)
        Me.XtraEntryDocuments.Controls.Add(Me.attachmentpanel)
        Me.XtraEntryDocuments.Controls.Add(Me.GroupControl2)
        Me.XtraEntryDocuments.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraEntryDocuments.Name = "XtraEntryDocuments"
        Me.XtraEntryDocuments.Size = New System.Drawing.Size(987, 674)
        Me.XtraEntryDocuments.Text = "Documents Attached to Entry"
        '
        'btnbuildlist
        '
        Me.btnbuildlist.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnbuildlist.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbuildlist.Appearance.Options.UseFont = True
        Me.btnbuildlist.Location = New System.Drawing.Point(845, 618)
        Me.btnbuildlist.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnbuildlist.Name = "btnbuildlist"
        Me.btnbuildlist.Size = New System.Drawing.Size(130, 37)
        Me.btnbuildlist.TabIndex = 231
        Me.btnbuildlist.Text = "Build List"
        '
        'btnprintdocuments
        '
        Me.btnprintdocuments.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnprintdocuments.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprintdocuments.Appearance.Options.UseFont = True
        Me.btnprintdocuments.Location = New System.Drawing.Point(419, 618)
        Me.btnprintdocuments.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnprintdocuments.Name = "btnprintdocuments"
        Me.btnprintdocuments.Size = New System.Drawing.Size(130, 37)
        Me.btnprintdocuments.TabIndex = 230
        Me.btnprintdocuments.Text = "Print List"
        '
        'btndeletedocument
        '
        Me.btndeletedocument.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btndeletedocument.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndeletedocument.Appearance.Options.UseFont = True
        Me.btndeletedocument.Enabled = False
        Me.btndeletedocument.Location = New System.Drawing.Point(283, 618)
        Me.btndeletedocument.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btndeletedocument.Name = "btndeletedocument"
        Me.btndeletedocument.Size = New System.Drawing.Size(130, 37)
        Me.btndeletedocument.TabIndex = 229
        Me.btndeletedocument.Text = "Delete Document"
        '
        'btnsavedocument
        '
        Me.btnsavedocument.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnsavedocument.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsavedocument.Appearance.Options.UseFont = True
        Me.btnsavedocument.Enabled = False
        Me.btnsavedocument.Location = New System.Drawing.Point(147, 618)
        Me.btnsavedocument.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsavedocument.Name = "btnsavedocument"
        Me.btnsavedocument.Size = New System.Drawing.Size(130, 37)
        Me.btnsavedocument.TabIndex = 228
        Me.btnsavedocument.Text = "Save Document"
        '
        'btnadddocument
        '
        Me.btnadddocument.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnadddocument.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadddocument.Appearance.Options.UseFont = True
        Me.btnadddocument.Location = New System.Drawing.Point(9, 618)
        Me.btnadddocument.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnadddocument.Name = "btnadddocument"
        Me.btnadddocument.Size = New System.Drawing.Size(130, 37)
        Me.btnadddocument.TabIndex = 227
        Me.btnadddocument.Text = "Add Document"
        '
        'attachmentpanel
        '
        Me.attachmentpanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.attachmentpanel.Controls.Add(Me.dateAttacheddocumentdate)
        Me.attachmentpanel.Controls.Add(Me.textattacheddocument)
        Me.attachmentpanel.Controls.Add(Me.LabelControl162)
        Me.attachmentpanel.Controls.Add(Me.LabelControl161)
        Me.attachmentpanel.Controls.Add(Me.lookupattachmenttypes)
        Me.attachmentpanel.Controls.Add(Me.LabelControl160)
        Me.attachmentpanel.Enabled = False
        Me.attachmentpanel.Location = New System.Drawing.Point(6, 484)
        Me.attachmentpanel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.attachmentpanel.Name = "attachmentpanel"
        Me.attachmentpanel.Size = New System.Drawing.Size(969, 119)
        Me.attachmentpanel.TabIndex = 1
        '
        'dateAttacheddocumentdate
        '
        Me.dateAttacheddocumentdate.EditValue = Nothing
        Me.dateAttacheddocumentdate.Location = New System.Drawing.Point(141, 79)
        Me.dateAttacheddocumentdate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dateAttacheddocumentdate.Name = "dateAttacheddocumentdate"
        Me.dateAttacheddocumentdate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateAttacheddocumentdate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateAttacheddocumentdate.Size = New System.Drawing.Size(206, 22)
        Me.dateAttacheddocumentdate.TabIndex = 276
        ConditionValidationRule66.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule66.ErrorText = "This value is not valid"
        Me.DxValidationProvider4.SetValidationRule(Me.dateAttacheddocumentdate, ConditionValidationRule66)
        '
        'textattacheddocument
        '
        Me.textattacheddocument.Location = New System.Drawing.Point(141, 47)
        Me.textattacheddocument.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textattacheddocument.Name = "textattacheddocument"
        Me.textattacheddocument.Size = New System.Drawing.Size(206, 22)
        Me.textattacheddocument.TabIndex = 275
        ConditionValidationRule67.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule67.ErrorText = "This value is not valid"
        Me.DxValidationProvider4.SetValidationRule(Me.textattacheddocument, ConditionValidationRule67)
        '
        'LabelControl162
        '
        Me.LabelControl162.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl162.Appearance.Options.UseFont = True
        Me.LabelControl162.Location = New System.Drawing.Point(15, 82)
        Me.LabelControl162.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl162.Name = "LabelControl162"
        Me.LabelControl162.Size = New System.Drawing.Size(107, 17)
        Me.LabelControl162.TabIndex = 273
        Me.LabelControl162.Text = "Document Date"
        '
        'LabelControl161
        '
        Me.LabelControl161.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl161.Appearance.Options.UseFont = True
        Me.LabelControl161.Location = New System.Drawing.Point(15, 50)
        Me.LabelControl161.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl161.Name = "LabelControl161"
        Me.LabelControl161.Size = New System.Drawing.Size(86, 17)
        Me.LabelControl161.TabIndex = 272
        Me.LabelControl161.Text = "Document #"
        '
        'lookupattachmenttypes
        '
        Me.lookupattachmenttypes.Location = New System.Drawing.Point(141, 18)
        Me.lookupattachmenttypes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupattachmenttypes.Name = "lookupattachmenttypes"
        Me.lookupattachmenttypes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupattachmenttypes.Properties.Appearance.Options.UseFont = True
        Me.lookupattachmenttypes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupattachmenttypes.Properties.NullText = "Enter Document Type"
        Me.lookupattachmenttypes.Size = New System.Drawing.Size(430, 23)
        Me.lookupattachmenttypes.TabIndex = 271
        ConditionValidationRule68.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule68.ErrorText = "This value is not valid"
        ConditionValidationRule68.Value1 = "Enter Document Type"
        Me.DxValidationProvider4.SetValidationRule(Me.lookupattachmenttypes, ConditionValidationRule68)
        '
        'LabelControl160
        '
        Me.LabelControl160.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl160.Appearance.Options.UseFont = True
        Me.LabelControl160.Location = New System.Drawing.Point(15, 18)
        Me.LabelControl160.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl160.Name = "LabelControl160"
        Me.LabelControl160.Size = New System.Drawing.Size(109, 17)
        Me.LabelControl160.TabIndex = 270
        Me.LabelControl160.Text = "Document Type"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.GridControl5)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 11)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(979, 465)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Documents already attached"
        '
        'GridControl5
        '
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl5.Location = New System.Drawing.Point(2, 22)
        Me.GridControl5.MainView = Me.GridView8
        Me.GridControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(975, 441)
        Me.GridControl5.TabIndex = 0
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        '
        'GridView8
        '
        Me.GridView8.Appearance.Empty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView8.Appearance.Empty.Options.UseBackColor = True
        Me.GridView8.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView8.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView8.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView8.Appearance.Row.Options.UseFont = True
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn74, Me.GridColumn75, Me.GridColumn79, Me.GridColumn76, Me.GridColumn77, Me.GridColumn78})
        Me.GridView8.GridControl = Me.GridControl5
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsBehavior.Editable = False
        Me.GridView8.OptionsView.EnableAppearanceEvenRow = True
        '
        'GridColumn74
        '
        Me.GridColumn74.Caption = "Item Code"
        Me.GridColumn74.FieldName = "code"
        Me.GridColumn74.Name = "GridColumn74"
        Me.GridColumn74.Visible = True
        Me.GridColumn74.VisibleIndex = 0
        Me.GridColumn74.Width = 150
        '
        'GridColumn75
        '
        Me.GridColumn75.Caption = "Document Type"
        Me.GridColumn75.FieldName = "description"
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.Visible = True
        Me.GridColumn75.VisibleIndex = 1
        Me.GridColumn75.Width = 551
        '
        'GridColumn79
        '
        Me.GridColumn79.Caption = "Document #"
        Me.GridColumn79.FieldName = "reference"
        Me.GridColumn79.Name = "GridColumn79"
        Me.GridColumn79.Visible = True
        Me.GridColumn79.VisibleIndex = 2
        Me.GridColumn79.Width = 191
        '
        'GridColumn76
        '
        Me.GridColumn76.Caption = "Document Date"
        Me.GridColumn76.FieldName = "document_date"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.Visible = True
        Me.GridColumn76.VisibleIndex = 3
        Me.GridColumn76.Width = 196
        '
        'GridColumn77
        '
        Me.GridColumn77.Caption = "Row ID"
        Me.GridColumn77.FieldName = "attachment_id"
        Me.GridColumn77.Name = "GridColumn77"
        '
        'GridColumn78
        '
        Me.GridColumn78.Caption = "GridColumn78"
        Me.GridColumn78.FieldName = "attach_all"
        Me.GridColumn78.Name = "GridColumn78"
        '
        'XtraEntryCertificates
        '
        Me.XtraEntryCertificates.Controls.Add(Me.btncombinecerts)
        Me.XtraEntryCertificates.Controls.Add(Me.btnprintcertificate)
    End Sub


End Class
