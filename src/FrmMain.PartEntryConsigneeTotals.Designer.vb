Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'LabelControl125
        '
        Me.LabelControl125.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl125.Appearance.Options.UseFont = True
        Me.LabelControl125.Appearance.Options.UseForeColor = True
        Me.LabelControl125.Location = New System.Drawing.Point(9, 102)
        Me.LabelControl125.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl125.Name = "LabelControl125"
        Me.LabelControl125.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl125.TabIndex = 254
        Me.LabelControl125.Text = "City / Country"
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.White
        Me.GroupBox13.Controls.Add(Me.LabelControl163)
        Me.GroupBox13.Controls.Add(Me.textmarks1)
        Me.GroupBox13.Controls.Add(Me.LabelControl164)
        Me.GroupBox13.Controls.Add(Me.Textmarks2)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox13.Location = New System.Drawing.Point(2, 257)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox13.Size = New System.Drawing.Size(506, 111)
        Me.GroupBox13.TabIndex = 304
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Marks and Numbers"
        '
        'LabelControl163
        '
        Me.LabelControl163.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl163.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl163.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl163.Appearance.Options.UseBackColor = True
        Me.LabelControl163.Appearance.Options.UseFont = True
        Me.LabelControl163.Appearance.Options.UseForeColor = True
        Me.LabelControl163.Location = New System.Drawing.Point(7, 33)
        Me.LabelControl163.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl163.Name = "LabelControl163"
        Me.LabelControl163.Size = New System.Drawing.Size(107, 17)
        Me.LabelControl163.TabIndex = 279
        Me.LabelControl163.Text = "Marks / No. # 1"
        '
        'textmarks1
        '
        Me.textmarks1.Location = New System.Drawing.Point(131, 32)
        Me.textmarks1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textmarks1.Name = "textmarks1"
        Me.textmarks1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textmarks1.Properties.Appearance.Options.UseFont = True
        Me.textmarks1.Properties.MaxLength = 45
        Me.textmarks1.Size = New System.Drawing.Size(366, 26)
        Me.textmarks1.StyleController = Me.StyleController1
        Me.textmarks1.TabIndex = 278
        Me.textmarks1.ToolTip = "Where will these goods be discharged"
        '
        'LabelControl164
        '
        Me.LabelControl164.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl164.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl164.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl164.Appearance.Options.UseBackColor = True
        Me.LabelControl164.Appearance.Options.UseFont = True
        Me.LabelControl164.Appearance.Options.UseForeColor = True
        Me.LabelControl164.Location = New System.Drawing.Point(7, 74)
        Me.LabelControl164.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl164.Name = "LabelControl164"
        Me.LabelControl164.Size = New System.Drawing.Size(107, 17)
        Me.LabelControl164.TabIndex = 281
        Me.LabelControl164.Text = "Marks / No. # 2"
        '
        'Textmarks2
        '
        Me.Textmarks2.Location = New System.Drawing.Point(131, 70)
        Me.Textmarks2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Textmarks2.Name = "Textmarks2"
        Me.Textmarks2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textmarks2.Properties.Appearance.Options.UseFont = True
        Me.Textmarks2.Properties.MaxLength = 45
        Me.Textmarks2.Size = New System.Drawing.Size(366, 26)
        Me.Textmarks2.StyleController = Me.StyleController1
        Me.Textmarks2.TabIndex = 280
        Me.Textmarks2.ToolTip = "Where will these goods be discharged"
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.White
        Me.GroupBox15.Controls.Add(Me.LabelControl129)
        Me.GroupBox15.Controls.Add(Me.GroupControl10)
        Me.GroupBox15.Controls.Add(Me.LabelControl130)
        Me.GroupBox15.Controls.Add(Me.textconsigneename)
        Me.GroupBox15.Controls.Add(Me.textconsigneeCity)
        Me.GroupBox15.Controls.Add(Me.LabelControl128)
        Me.GroupBox15.Controls.Add(Me.textconsigneeStreet)
        Me.GroupBox15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox15.Location = New System.Drawing.Point(2, 130)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox15.Size = New System.Drawing.Size(506, 126)
        Me.GroupBox15.TabIndex = 305
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Consignee"
        '
        'LabelControl129
        '
        Me.LabelControl129.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl129.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl129.Appearance.Options.UseFont = True
        Me.LabelControl129.Appearance.Options.UseForeColor = True
        Me.LabelControl129.Location = New System.Drawing.Point(14, 62)
        Me.LabelControl129.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl129.Name = "LabelControl129"
        Me.LabelControl129.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl129.TabIndex = 256
        Me.LabelControl129.Text = "Street"
        '
        'GroupControl10
        '
        Me.GroupControl10.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl10.Appearance.Options.UseBackColor = True
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Location = New System.Drawing.Point(62, 63)
        Me.GroupControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(49, 25)
        Me.GroupControl10.TabIndex = 301
        Me.GroupControl10.Text = "Consignee / Marks and  Numbers"
        Me.GroupControl10.Visible = False
        '
        'LabelControl130
        '
        Me.LabelControl130.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl130.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl130.Appearance.Options.UseFont = True
        Me.LabelControl130.Appearance.Options.UseForeColor = True
        Me.LabelControl130.Location = New System.Drawing.Point(9, 25)
        Me.LabelControl130.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl130.Name = "LabelControl130"
        Me.LabelControl130.Size = New System.Drawing.Size(46, 17)
        Me.LabelControl130.TabIndex = 255
        Me.LabelControl130.Text = " Name"
        '
        'textconsigneename
        '
        Me.textconsigneename.Location = New System.Drawing.Point(131, 15)
        Me.textconsigneename.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textconsigneename.Name = "textconsigneename"
        Me.textconsigneename.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textconsigneename.Properties.Appearance.Options.UseFont = True
        Me.textconsigneename.Properties.MaxLength = 75
        Me.textconsigneename.Size = New System.Drawing.Size(366, 26)
        Me.textconsigneename.StyleController = Me.StyleController1
        Me.textconsigneename.TabIndex = 252
        Me.textconsigneename.ToolTip = "Where will these goods be discharged"
        '
        'textconsigneeCity
        '
        Me.textconsigneeCity.Location = New System.Drawing.Point(131, 89)
        Me.textconsigneeCity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textconsigneeCity.Name = "textconsigneeCity"
        Me.textconsigneeCity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textconsigneeCity.Properties.Appearance.Options.UseFont = True
        Me.textconsigneeCity.Properties.MaxLength = 45
        Me.textconsigneeCity.Size = New System.Drawing.Size(366, 26)
        Me.textconsigneeCity.StyleController = Me.StyleController1
        Me.textconsigneeCity.TabIndex = 254
        Me.textconsigneeCity.ToolTip = "Where will these goods be discharged"
        '
        'LabelControl128
        '
        Me.LabelControl128.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl128.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl128.Appearance.Options.UseFont = True
        Me.LabelControl128.Appearance.Options.UseForeColor = True
        Me.LabelControl128.Location = New System.Drawing.Point(13, 95)
        Me.LabelControl128.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl128.Name = "LabelControl128"
        Me.LabelControl128.Size = New System.Drawing.Size(79, 17)
        Me.LabelControl128.TabIndex = 257
        Me.LabelControl128.Text = "City / Town"
        '
        'textconsigneeStreet
        '
        Me.textconsigneeStreet.Location = New System.Drawing.Point(131, 52)
        Me.textconsigneeStreet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textconsigneeStreet.Name = "textconsigneeStreet"
        Me.textconsigneeStreet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textconsigneeStreet.Properties.Appearance.Options.UseFont = True
        Me.textconsigneeStreet.Properties.MaxLength = 45
        Me.textconsigneeStreet.Size = New System.Drawing.Size(366, 26)
        Me.textconsigneeStreet.StyleController = Me.StyleController1
        Me.textconsigneeStreet.TabIndex = 253
        Me.textconsigneeStreet.ToolTip = "Where will these goods be discharged"
        '
        'GroupControl13
        '
        Me.GroupControl13.Controls.Add(Me.btnprint)
        Me.GroupControl13.Controls.Add(Me.chkLockHeader)
        Me.GroupControl13.Controls.Add(Me.btnexportxml)
        Me.GroupControl13.Controls.Add(Me.btnmodifyentryheader)
        Me.GroupControl13.Location = New System.Drawing.Point(757, 459)
        Me.GroupControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.ShowCaption = False
        Me.GroupControl13.Size = New System.Drawing.Size(225, 222)
        Me.GroupControl13.TabIndex = 249
        Me.GroupControl13.Text = "Financial Information / Documents"
        '
        'btnprint
        '
        Me.btnprint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnprint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprint.Appearance.Options.UseFont = True
        Me.btnprint.Enabled = False
        Me.btnprint.Location = New System.Drawing.Point(57, 111)
        Me.btnprint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnprint.Name = "btnprint"
        Me.btnprint.Size = New System.Drawing.Size(105, 37)
        Me.btnprint.TabIndex = 254
        Me.btnprint.Text = "Print W/sheet"
        Me.btnprint.ToolTip = "Generate the worksheet for the selected Part Entry"
        '
        'chkLockHeader
        '
        Me.chkLockHeader.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkLockHeader.EditValue = True
        Me.chkLockHeader.Location = New System.Drawing.Point(67, 16)
        Me.chkLockHeader.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkLockHeader.Name = "chkLockHeader"
        Me.chkLockHeader.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLockHeader.Properties.Appearance.Options.UseFont = True
        Me.chkLockHeader.Properties.Appearance.Options.UseTextOptions = True
        Me.chkLockHeader.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chkLockHeader.Properties.Caption = "Lock Page on Selection"
        Me.chkLockHeader.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkLockHeader.Size = New System.Drawing.Size(79, 44)
        Me.chkLockHeader.TabIndex = 253
        Me.chkLockHeader.TabStop = False
        '
        'btnexportxml
        '
        Me.btnexportxml.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnexportxml.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexportxml.Appearance.Options.UseFont = True
        Me.btnexportxml.Enabled = False
        Me.btnexportxml.Location = New System.Drawing.Point(57, 68)
        Me.btnexportxml.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexportxml.Name = "btnexportxml"
        Me.btnexportxml.Size = New System.Drawing.Size(105, 37)
        Me.btnexportxml.TabIndex = 252
        Me.btnexportxml.Text = "Export to XML"
        Me.btnexportxml.ToolTip = "Export this part entry to XML for Asycuda"
        '
        'btnmodifyentryheader
        '
        Me.btnmodifyentryheader.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnmodifyentryheader.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmodifyentryheader.Appearance.Options.UseFont = True
        Me.btnmodifyentryheader.Enabled = False
        Me.btnmodifyentryheader.Location = New System.Drawing.Point(57, 158)
        Me.btnmodifyentryheader.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnmodifyentryheader.Name = "btnmodifyentryheader"
        Me.btnmodifyentryheader.Size = New System.Drawing.Size(108, 37)
        Me.btnmodifyentryheader.TabIndex = 251
        Me.btnmodifyentryheader.Text = "Save Changes"
        '
        'GroupControl8
        '
        Me.GroupControl8.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.GroupControl8.Appearance.Options.UseBackColor = True
        Me.GroupControl8.AppearanceCaption.BackColor = System.Drawing.Color.LemonChiffon
        Me.GroupControl8.AppearanceCaption.BackColor2 = System.Drawing.Color.PaleGoldenrod
        Me.GroupControl8.AppearanceCaption.BorderColor = System.Drawing.Color.SeaGreen
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl8.AppearanceCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GroupControl8.AppearanceCaption.Options.UseBackColor = True
        Me.GroupControl8.AppearanceCaption.Options.UseBorderColor = True
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl8.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl8.CaptionLocation = DevExpress.Utils.Locations.Right
        Me.GroupControl8.Controls.Add(Me.TexthExcise)
        Me.GroupControl8.Controls.Add(Me.LabelControl177)
        Me.GroupControl8.Controls.Add(Me.TextEdit25)
        Me.GroupControl8.Controls.Add(Me.LabelControl270)
        Me.GroupControl8.Controls.Add(Me.texthadminfee)
        Me.GroupControl8.Controls.Add(Me.LabelControl269)
        Me.GroupControl8.Controls.Add(Me.texthsocialfee)
        Me.GroupControl8.Controls.Add(Me.LabelControl268)
        Me.GroupControl8.Controls.Add(Me.texthfreight)
        Me.GroupControl8.Controls.Add(Me.LabelControl267)
        Me.GroupControl8.Controls.Add(Me.texthcifvalue)
        Me.GroupControl8.Controls.Add(Me.LabelControl266)
        Me.GroupControl8.Controls.Add(Me.texthet)
        Me.GroupControl8.Controls.Add(Me.LabelControl265)
        Me.GroupControl8.Controls.Add(Me.texthrrd)
        Me.GroupControl8.Controls.Add(Me.LabelControl264)
        Me.GroupControl8.Controls.Add(Me.texthgst)
        Me.GroupControl8.Controls.Add(Me.LabelControl263)
        Me.GroupControl8.Controls.Add(Me.texthimportduty)
        Me.GroupControl8.Controls.Add(Me.LabelControl262)
        Me.GroupControl8.Controls.Add(Me.texthdiscount)
        Me.GroupControl8.Controls.Add(Me.LabelControl259)
        Me.GroupControl8.Controls.Add(Me.texthadditional)
        Me.GroupControl8.Controls.Add(Me.LabelControl258)
        Me.GroupControl8.Controls.Add(Me.texthinvoiceamount)
        Me.GroupControl8.Controls.Add(Me.LabelControl257)
        Me.GroupControl8.Location = New System.Drawing.Point(3, 455)
        Me.GroupControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(747, 225)
        Me.GroupControl8.TabIndex = 302
        Me.GroupControl8.Text = "Entry Summary"
        '
        'TexthExcise
        '
        Me.TexthExcise.Location = New System.Drawing.Point(334, 113)
        Me.TexthExcise.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TexthExcise.Name = "TexthExcise"
        Me.TexthExcise.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexthExcise.Properties.Appearance.Options.UseFont = True
        Me.TexthExcise.Properties.Appearance.Options.UseTextOptions = True
        Me.TexthExcise.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TexthExcise.Properties.ReadOnly = True
        Me.TexthExcise.Size = New System.Drawing.Size(113, 26)
        Me.TexthExcise.StyleController = Me.StyleController1
        Me.TexthExcise.TabIndex = 317
        Me.TexthExcise.TabStop = False
        Me.TexthExcise.ToolTip = " "
        '
        'LabelControl177
        '
        Me.LabelControl177.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl177.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl177.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl177.Appearance.Options.UseBackColor = True
        Me.LabelControl177.Appearance.Options.UseFont = True
        Me.LabelControl177.Appearance.Options.UseForeColor = True
        Me.LabelControl177.Location = New System.Drawing.Point(251, 117)
        Me.LabelControl177.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl177.Name = "LabelControl177"
        Me.LabelControl177.Size = New System.Drawing.Size(48, 17)
        Me.LabelControl177.TabIndex = 316
        Me.LabelControl177.Text = "Excise"
        '
        'TextEdit25
        '
        Me.TextEdit25.Location = New System.Drawing.Point(566, 76)
        Me.TextEdit25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit25.Name = "TextEdit25"
        Me.TextEdit25.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit25.Properties.Appearance.Options.UseFont = True
        Me.TextEdit25.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit25.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit25.Properties.ReadOnly = True
        Me.TextEdit25.Size = New System.Drawing.Size(113, 26)
        Me.TextEdit25.StyleController = Me.StyleController1
        Me.TextEdit25.TabIndex = 315
        Me.TextEdit25.TabStop = False
        Me.TextEdit25.ToolTip = " "
        '
        'LabelControl270
        '
        Me.LabelControl270.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl270.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl270.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl270.Appearance.Options.UseBackColor = True
        Me.LabelControl270.Appearance.Options.UseFont = True
        Me.LabelControl270.Appearance.Options.UseForeColor = True
        Me.LabelControl270.Location = New System.Drawing.Point(486, 80)
        Me.LabelControl270.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl270.Name = "LabelControl270"
        Me.LabelControl270.Size = New System.Drawing.Size(58, 17)
        Me.LabelControl270.TabIndex = 314
        Me.LabelControl270.Text = "Landing"
        '
        'texthadminfee
        '
        Me.texthadminfee.Location = New System.Drawing.Point(566, 112)
        Me.texthadminfee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthadminfee.Name = "texthadminfee"
        Me.texthadminfee.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthadminfee.Properties.Appearance.Options.UseFont = True
        Me.texthadminfee.Properties.Appearance.Options.UseTextOptions = True
        Me.texthadminfee.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texthadminfee.Properties.ReadOnly = True
        Me.texthadminfee.Size = New System.Drawing.Size(113, 26)
        Me.texthadminfee.StyleController = Me.StyleController1
        Me.texthadminfee.TabIndex = 313
        Me.texthadminfee.TabStop = False
        Me.texthadminfee.ToolTip = " "
        '
        'LabelControl269
        '
        Me.LabelControl269.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl269.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl269.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl269.Appearance.Options.UseBackColor = True
        Me.LabelControl269.Appearance.Options.UseFont = True
        Me.LabelControl269.Appearance.Options.UseForeColor = True
        Me.LabelControl269.Location = New System.Drawing.Point(486, 116)
        Me.LabelControl269.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl269.Name = "LabelControl269"
        Me.LabelControl269.Size = New System.Drawing.Size(77, 17)
        Me.LabelControl269.TabIndex = 312
        Me.LabelControl269.Text = "Admin Fee"
        '
        'texthsocialfee
        '
        Me.texthsocialfee.Location = New System.Drawing.Point(566, 151)
        Me.texthsocialfee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthsocialfee.Name = "texthsocialfee"
        Me.texthsocialfee.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthsocialfee.Properties.Appearance.Options.UseFont = True
        Me.texthsocialfee.Properties.Appearance.Options.UseTextOptions = True
        Me.texthsocialfee.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texthsocialfee.Properties.ReadOnly = True
        Me.texthsocialfee.Size = New System.Drawing.Size(113, 26)
        Me.texthsocialfee.StyleController = Me.StyleController1
        Me.texthsocialfee.TabIndex = 311
        Me.texthsocialfee.TabStop = False
        Me.texthsocialfee.ToolTip = " "
        '
        'LabelControl268
        '
        Me.LabelControl268.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl268.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl268.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl268.Appearance.Options.UseBackColor = True
        Me.LabelControl268.Appearance.Options.UseFont = True
        Me.LabelControl268.Appearance.Options.UseForeColor = True
        Me.LabelControl268.Location = New System.Drawing.Point(489, 160)
        Me.LabelControl268.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl268.Name = "LabelControl268"
        Me.LabelControl268.Size = New System.Drawing.Size(76, 17)
        Me.LabelControl268.TabIndex = 310
        Me.LabelControl268.Text = "Social Fee"
        '
        'texthfreight
        '
        Me.texthfreight.Location = New System.Drawing.Point(117, 102)
        Me.texthfreight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthfreight.Name = "texthfreight"
        Me.texthfreight.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthfreight.Properties.Appearance.Options.UseFont = True
        Me.texthfreight.Properties.Appearance.Options.UseTextOptions = True
        Me.texthfreight.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texthfreight.Properties.ReadOnly = True
        Me.texthfreight.Size = New System.Drawing.Size(113, 26)
        Me.texthfreight.StyleController = Me.StyleController1
        Me.texthfreight.TabIndex = 309
        Me.texthfreight.TabStop = False
        Me.texthfreight.ToolTip = " "
        '
        'LabelControl267
        '
        Me.LabelControl267.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl267.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl267.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl267.Appearance.Options.UseBackColor = True
        Me.LabelControl267.Appearance.Options.UseFont = True
        Me.LabelControl267.Appearance.Options.UseForeColor = True
        Me.LabelControl267.Location = New System.Drawing.Point(8, 108)
        Me.LabelControl267.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl267.Name = "LabelControl267"
        Me.LabelControl267.Size = New System.Drawing.Size(52, 17)
        Me.LabelControl267.TabIndex = 308
        Me.LabelControl267.Text = "Freight"
        '
        'texthcifvalue
        '
        Me.texthcifvalue.Location = New System.Drawing.Point(117, 170)
        Me.texthcifvalue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthcifvalue.Name = "texthcifvalue"
        Me.texthcifvalue.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthcifvalue.Properties.Appearance.Options.UseFont = True
        Me.texthcifvalue.Properties.Appearance.Options.UseTextOptions = True
        Me.texthcifvalue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texthcifvalue.Properties.ReadOnly = True
        Me.texthcifvalue.Size = New System.Drawing.Size(113, 26)
        Me.texthcifvalue.StyleController = Me.StyleController1
        Me.texthcifvalue.TabIndex = 307
        Me.texthcifvalue.TabStop = False
        Me.texthcifvalue.ToolTip = " "
        '
        'LabelControl266
        '
        Me.LabelControl266.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl266.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl266.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl266.Appearance.Options.UseBackColor = True
        Me.LabelControl266.Appearance.Options.UseFont = True
        Me.LabelControl266.Appearance.Options.UseForeColor = True
        Me.LabelControl266.Location = New System.Drawing.Point(9, 174)
        Me.LabelControl266.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl266.Name = "LabelControl266"
        Me.LabelControl266.Size = New System.Drawing.Size(70, 17)
        Me.LabelControl266.TabIndex = 306
        Me.LabelControl266.Text = "CIF Value"
        '
        'texthet
        '
        Me.texthet.Location = New System.Drawing.Point(334, 148)
        Me.texthet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthet.Name = "texthet"
        Me.texthet.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthet.Properties.Appearance.Options.UseFont = True
        Me.texthet.Properties.Appearance.Options.UseTextOptions = True
        Me.texthet.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texthet.Properties.ReadOnly = True
        Me.texthet.Size = New System.Drawing.Size(113, 26)
        Me.texthet.StyleController = Me.StyleController1
        Me.texthet.TabIndex = 305
        Me.texthet.TabStop = False
        Me.texthet.ToolTip = " "
        '
        'LabelControl265
        '
        Me.LabelControl265.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl265.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl265.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl265.Appearance.Options.UseBackColor = True
        Me.LabelControl265.Appearance.Options.UseFont = True
        Me.LabelControl265.Appearance.Options.UseForeColor = True
        Me.LabelControl265.Location = New System.Drawing.Point(251, 151)
        Me.LabelControl265.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl265.Name = "LabelControl265"
        Me.LabelControl265.Size = New System.Drawing.Size(62, 17)
        Me.LabelControl265.TabIndex = 304
        Me.LabelControl265.Text = "Env. Tax"
        '
        'texthrrd
        '
        Me.texthrrd.Location = New System.Drawing.Point(334, 76)
        Me.texthrrd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthrrd.Name = "texthrrd"
        Me.texthrrd.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthrrd.Properties.Appearance.Options.UseFont = True
        Me.texthrrd.Properties.Appearance.Options.UseTextOptions = True
        Me.texthrrd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texthrrd.Properties.ReadOnly = True
        Me.texthrrd.Size = New System.Drawing.Size(113, 26)
        Me.texthrrd.StyleController = Me.StyleController1
        Me.texthrrd.TabIndex = 303
        Me.texthrrd.TabStop = False
        Me.texthrrd.ToolTip = " "
        '
        'LabelControl264
        '
        Me.LabelControl264.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl264.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl264.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl264.Appearance.Options.UseBackColor = True
        Me.LabelControl264.Appearance.Options.UseFont = True
        Me.LabelControl264.Appearance.Options.UseForeColor = True
        Me.LabelControl264.Location = New System.Drawing.Point(251, 84)
        Me.LabelControl264.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl264.Name = "LabelControl264"
        Me.LabelControl264.Size = New System.Drawing.Size(33, 17)
        Me.LabelControl264.TabIndex = 302
        Me.LabelControl264.Text = "RRD"
        '
        'texthgst
        '
        Me.texthgst.Location = New System.Drawing.Point(566, 38)
        Me.texthgst.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthgst.Name = "texthgst"
        Me.texthgst.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthgst.Properties.Appearance.Options.UseFont = True
        Me.texthgst.Properties.Appearance.Options.UseTextOptions = True
        Me.texthgst.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texthgst.Properties.ReadOnly = True
        Me.texthgst.Size = New System.Drawing.Size(113, 26)
        Me.texthgst.StyleController = Me.StyleController1
        Me.texthgst.TabIndex = 301
        Me.texthgst.TabStop = False
        Me.texthgst.ToolTip = " "
        '
        'LabelControl263
        '
        Me.LabelControl263.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl263.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl263.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl263.Appearance.Options.UseBackColor = True
        Me.LabelControl263.Appearance.Options.UseFont = True
        Me.LabelControl263.Appearance.Options.UseForeColor = True
        Me.LabelControl263.Location = New System.Drawing.Point(489, 44)
        Me.LabelControl263.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl263.Name = "LabelControl263"
        Me.LabelControl263.Size = New System.Drawing.Size(31, 17)
        Me.LabelControl263.TabIndex = 300
        Me.LabelControl263.Text = "GST"
        '
        'texthimportduty
        '
        Me.texthimportduty.Location = New System.Drawing.Point(334, 42)
        Me.texthimportduty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texthimportduty.Name = "texthimportduty"
        Me.texthimportduty.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texthimportduty.Properties.Appearance.Options.UseFont = True
        Me.texthimportduty.Properties.Appearance.Options.UseTextOptions = True
    End Sub

End Class
