Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        Dim ConditionValidationRule24 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule25 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule26 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule27 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        '
        'cmdcloseheader
        '
        Me.cmdcloseheader.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdcloseheader.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcloseheader.Appearance.Options.UseFont = True
        Me.cmdcloseheader.ImageIndex = 1
        Me.cmdcloseheader.ImageList = Me.ImageCollection2
        Me.cmdcloseheader.Location = New System.Drawing.Point(1216, 2)
        Me.cmdcloseheader.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdcloseheader.Name = "cmdcloseheader"
        Me.cmdcloseheader.Size = New System.Drawing.Size(134, 43)
        Me.cmdcloseheader.TabIndex = 190
        Me.cmdcloseheader.Text = "Exit Form"
        '
        'btnrefreshcontrols
        '
        Me.btnrefreshcontrols.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrefreshcontrols.Appearance.Options.UseFont = True
        Me.btnrefreshcontrols.Appearance.Options.UseTextOptions = True
        Me.btnrefreshcontrols.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnrefreshcontrols.ImageIndex = 5
        Me.btnrefreshcontrols.ImageList = Me.ImageCollection2
        Me.btnrefreshcontrols.Location = New System.Drawing.Point(750, 2)
        Me.btnrefreshcontrols.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnrefreshcontrols.Name = "btnrefreshcontrols"
        Me.btnrefreshcontrols.Size = New System.Drawing.Size(134, 43)
        Me.btnrefreshcontrols.TabIndex = 204
        Me.btnrefreshcontrols.Text = "Refresh Controls"
        '
        'DropDownButton1
        '
        Me.DropDownButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DropDownButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DropDownButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DropDownButton1.Appearance.Options.UseFont = True
        Me.DropDownButton1.Appearance.Options.UseForeColor = True
        Me.DropDownButton1.DropDownControl = Me.PopupAdmin
        Me.DropDownButton1.ImageList = Me.ImageCollection2
        Me.DropDownButton1.Location = New System.Drawing.Point(603, 2)
        Me.DropDownButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DropDownButton1.Name = "DropDownButton1"
        Me.DropDownButton1.Size = New System.Drawing.Size(134, 43)
        Me.DropDownButton1.TabIndex = 198
        Me.DropDownButton1.Text = "Admin. Files"
        Me.DropDownButton1.ToolTip = "System Control Files"
        '
        'btnreports
        '
        Me.btnreports.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnreports.Appearance.Options.UseFont = True
        Me.btnreports.DropDownControl = Me.PopupReports
        Me.btnreports.Enabled = False
        Me.btnreports.ImageIndex = 6
        Me.btnreports.ImageList = Me.ImageCollection2
        Me.btnreports.Location = New System.Drawing.Point(456, 2)
        Me.btnreports.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnreports.Name = "btnreports"
        Me.btnreports.Size = New System.Drawing.Size(134, 43)
        Me.btnreports.TabIndex = 192
        Me.btnreports.Text = "Reports"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Location = New System.Drawing.Point(1030, 4)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(322, 894)
        Me.Panel1.TabIndex = 185
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.textprocessingstage)
        Me.GroupBox5.Controls.Add(Me.textlockedby)
        Me.GroupBox5.Controls.Add(Me.LabelControl101)
        Me.GroupBox5.Controls.Add(Me.btngetrotation)
        Me.GroupBox5.Controls.Add(Me.labelentry)
        Me.GroupBox5.Controls.Add(Me.LabelControl252)
        Me.GroupBox5.Controls.Add(Me.lblRegime)
        Me.GroupBox5.Controls.Add(Me.textmanifest_reference)
        Me.GroupBox5.Controls.Add(Me.cbo_cat_regimes)
        Me.GroupBox5.Controls.Add(Me.cbo_cat_offices)
        Me.GroupBox5.Controls.Add(Me.LabelControl19)
        Me.GroupBox5.Controls.Add(Me.LabelControl13)
        Me.GroupBox5.Controls.Add(Me.DtArrival_Date)
        Me.GroupBox5.Controls.Add(Me.LabelControl6)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(5, 4)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(308, 201)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Declaration Type and Office"
        '
        'textprocessingstage
        '
        Me.textprocessingstage.Location = New System.Drawing.Point(86, 159)
        Me.textprocessingstage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textprocessingstage.Name = "textprocessingstage"
        Me.textprocessingstage.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.textprocessingstage.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textprocessingstage.Properties.Appearance.Options.UseBackColor = True
        Me.textprocessingstage.Properties.Appearance.Options.UseFont = True
        Me.textprocessingstage.Properties.Appearance.Options.UseTextOptions = True
        Me.textprocessingstage.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.textprocessingstage.Properties.ReadOnly = True
        Me.textprocessingstage.Size = New System.Drawing.Size(208, 23)
        Me.textprocessingstage.TabIndex = 5
        Me.textprocessingstage.TabStop = False
        Me.textprocessingstage.ToolTip = "Current Status of this entry"
        '
        'textlockedby
        '
        Me.textlockedby.Location = New System.Drawing.Point(86, 128)
        Me.textlockedby.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textlockedby.Name = "textlockedby"
        Me.textlockedby.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textlockedby.Properties.Appearance.Options.UseFont = True
        Me.textlockedby.Properties.Appearance.Options.UseTextOptions = True
        Me.textlockedby.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.textlockedby.Properties.ReadOnly = True
        Me.textlockedby.Size = New System.Drawing.Size(208, 23)
        Me.textlockedby.StyleController = Me.StyleController1
        Me.textlockedby.TabIndex = 4
        Me.textlockedby.TabStop = False
        Me.textlockedby.ToolTip = "Name of person who currently has the entry locked"
        '
        'LabelControl101
        '
        Me.LabelControl101.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl101.Appearance.Options.UseFont = True
        Me.LabelControl101.Location = New System.Drawing.Point(10, 130)
        Me.LabelControl101.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl101.Name = "LabelControl101"
        Me.LabelControl101.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl101.TabIndex = 211
        Me.LabelControl101.Text = "Locked by"
        '
        'btngetrotation
        '
        Me.btngetrotation.Location = New System.Drawing.Point(10, 155)
        Me.btngetrotation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btngetrotation.Name = "btngetrotation"
        Me.btngetrotation.Size = New System.Drawing.Size(70, 27)
        Me.btngetrotation.TabIndex = 209
        Me.btngetrotation.Text = "Rot #"
        Me.btngetrotation.ToolTip = "View list of Vessel Rotation - List will be displayed from Remote Location"
        '
        'labelentry
        '
        Me.labelentry.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelentry.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.labelentry.Appearance.Options.UseFont = True
        Me.labelentry.Appearance.Options.UseForeColor = True
        Me.labelentry.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.labelentry.Location = New System.Drawing.Point(246, 12)
        Me.labelentry.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.labelentry.Name = "labelentry"
        Me.labelentry.Size = New System.Drawing.Size(0, 24)
        Me.labelentry.TabIndex = 208
        '
        'LabelControl252
        '
        Me.LabelControl252.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl252.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl252.Appearance.Options.UseFont = True
        Me.LabelControl252.Appearance.Options.UseForeColor = True
        Me.LabelControl252.Location = New System.Drawing.Point(15, 50)
        Me.LabelControl252.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl252.Name = "LabelControl252"
        Me.LabelControl252.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl252.TabIndex = 158
        Me.LabelControl252.Text = "Regime"
        '
        'lblRegime
        '
        Me.lblRegime.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegime.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblRegime.Appearance.Options.UseFont = True
        Me.lblRegime.Appearance.Options.UseForeColor = True
        Me.lblRegime.Location = New System.Drawing.Point(246, 58)
        Me.lblRegime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblRegime.Name = "lblRegime"
        Me.lblRegime.Size = New System.Drawing.Size(0, 23)
        Me.lblRegime.TabIndex = 157
        '
        'textmanifest_reference
        '
        Me.textmanifest_reference.EnterMoveNextControl = True
        Me.textmanifest_reference.Location = New System.Drawing.Point(86, 75)
        Me.textmanifest_reference.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textmanifest_reference.Name = "textmanifest_reference"
        Me.textmanifest_reference.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.textmanifest_reference.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textmanifest_reference.Properties.Appearance.Options.UseBackColor = True
        Me.textmanifest_reference.Properties.Appearance.Options.UseFont = True
        Me.textmanifest_reference.Size = New System.Drawing.Size(133, 23)
        Me.textmanifest_reference.StyleController = Me.StyleController1
        Me.textmanifest_reference.TabIndex = 2
        Me.textmanifest_reference.ToolTip = "Rotation Number (Format: Years + space + rotation number eg. 2011 234)"
        ConditionValidationRule24.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule24.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.textmanifest_reference, ConditionValidationRule24)
        '
        'cbo_cat_regimes
        '
        Me.cbo_cat_regimes.EnterMoveNextControl = True
        Me.cbo_cat_regimes.Location = New System.Drawing.Point(86, 50)
        Me.cbo_cat_regimes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_regimes.Name = "cbo_cat_regimes"
        Me.cbo_cat_regimes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_regimes.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_regimes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_regimes.Properties.NullText = ""
        Me.cbo_cat_regimes.Size = New System.Drawing.Size(135, 23)
        Me.cbo_cat_regimes.StyleController = Me.StyleController1
        Me.cbo_cat_regimes.TabIndex = 1
        Me.cbo_cat_regimes.ToolTip = "Default regime to be used"
        ConditionValidationRule25.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule25.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_cat_regimes, ConditionValidationRule25)
        '
        'cbo_cat_offices
        '
        Me.cbo_cat_offices.EnterMoveNextControl = True
        Me.cbo_cat_offices.Location = New System.Drawing.Point(86, 25)
        Me.cbo_cat_offices.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_offices.Name = "cbo_cat_offices"
        Me.cbo_cat_offices.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_offices.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_offices.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_offices.Properties.NullText = ""
        Me.cbo_cat_offices.Size = New System.Drawing.Size(135, 23)
        Me.cbo_cat_offices.StyleController = Me.StyleController1
        Me.cbo_cat_offices.TabIndex = 0
        Me.cbo_cat_offices.ToolTip = "At which Customs Office will these goods be Cleared"
        ConditionValidationRule26.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule26.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_cat_offices, ConditionValidationRule26)
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(14, 25)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(41, 16)
        Me.LabelControl19.TabIndex = 22
        Me.LabelControl19.Text = "Office"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(14, 75)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl13.TabIndex = 16
        Me.LabelControl13.Text = "Man. Ref."
        '
        'DtArrival_Date
        '
        Me.DtArrival_Date.EditValue = Nothing
        Me.DtArrival_Date.EnterMoveNextControl = True
        Me.DtArrival_Date.Location = New System.Drawing.Point(85, 100)
        Me.DtArrival_Date.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DtArrival_Date.Name = "DtArrival_Date"
        Me.DtArrival_Date.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtArrival_Date.Properties.Appearance.Options.UseFont = True
        Me.DtArrival_Date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DtArrival_Date.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DtArrival_Date.Size = New System.Drawing.Size(209, 23)
        Me.DtArrival_Date.StyleController = Me.StyleController1
        Me.DtArrival_Date.TabIndex = 3
        Me.DtArrival_Date.ToolTip = "Date when goods arrived"
        ConditionValidationRule27.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule27.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.DtArrival_Date, ConditionValidationRule27)
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(14, 100)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl6.TabIndex = 96
        Me.LabelControl6.Text = "Arr. Date"
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.LabelControl174)
        Me.GroupBox8.Controls.Add(Me.texttotalex)
        Me.GroupBox8.Controls.Add(Me.LabelControl253)
        Me.GroupBox8.Controls.Add(Me.texttotallanding)
        Me.GroupBox8.Controls.Add(Me.TextAllDuties)
        Me.GroupBox8.Controls.Add(Me.LabelControl215)
        Me.GroupBox8.Controls.Add(Me.LabelControl132)
        Me.GroupBox8.Controls.Add(Me.texttotalid)
        Me.GroupBox8.Controls.Add(Me.LabelControl131)
        Me.GroupBox8.Controls.Add(Me.texttotalgst)
        Me.GroupBox8.Controls.Add(Me.LabelControl134)
        Me.GroupBox8.Controls.Add(Me.texttotalrrd)
        Me.GroupBox8.Controls.Add(Me.LabelControl133)
        Me.GroupBox8.Controls.Add(Me.texttotalet)
        Me.GroupBox8.Controls.Add(Me.LabelControl136)
        Me.GroupBox8.Controls.Add(Me.textTotalsocialfee)
        Me.GroupBox8.Controls.Add(Me.LabelControl135)
        Me.GroupBox8.Controls.Add(Me.TextTotalAdminfee)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Black
        Me.GroupBox8.Location = New System.Drawing.Point(5, 356)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(308, 284)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Calculation of Taxes"
        '
        'LabelControl174
        '
        Me.LabelControl174.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl174.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl174.Appearance.Options.UseFont = True
        Me.LabelControl174.Appearance.Options.UseForeColor = True
        Me.LabelControl174.Location = New System.Drawing.Point(19, 75)
        Me.LabelControl174.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl174.Name = "LabelControl174"
        Me.LabelControl174.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl174.TabIndex = 141
        Me.LabelControl174.Text = "Excise Tax"
        '
        'texttotalex
        '
        Me.texttotalex.Location = New System.Drawing.Point(152, 75)
        Me.texttotalex.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotalex.Name = "texttotalex"
        Me.texttotalex.Properties.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.texttotalex.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttotalex.Properties.Appearance.Options.UseBackColor = True
        Me.texttotalex.Properties.Appearance.Options.UseFont = True
        Me.texttotalex.Properties.Appearance.Options.UseTextOptions = True
        Me.texttotalex.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texttotalex.Properties.DisplayFormat.FormatString = "n2"
        Me.texttotalex.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.texttotalex.Properties.Mask.EditMask = "c"
        Me.texttotalex.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texttotalex.Properties.ReadOnly = True
        Me.texttotalex.Size = New System.Drawing.Size(146, 25)
        Me.texttotalex.TabIndex = 142
        Me.texttotalex.TabStop = False
        '
        'LabelControl253
        '
        Me.LabelControl253.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl253.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl253.Appearance.Options.UseFont = True
        Me.LabelControl253.Appearance.Options.UseForeColor = True
        Me.LabelControl253.Location = New System.Drawing.Point(19, 158)
        Me.LabelControl253.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl253.Name = "LabelControl253"
        Me.LabelControl253.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl253.TabIndex = 140
        Me.LabelControl253.Text = "GST Landing"
        '
        'texttotallanding
        '
        Me.texttotallanding.Location = New System.Drawing.Point(152, 158)
        Me.texttotallanding.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotallanding.Name = "texttotallanding"
        Me.texttotallanding.Properties.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.texttotallanding.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttotallanding.Properties.Appearance.Options.UseBackColor = True
        Me.texttotallanding.Properties.Appearance.Options.UseFont = True
        Me.texttotallanding.Properties.Appearance.Options.UseTextOptions = True
        Me.texttotallanding.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texttotallanding.Properties.DisplayFormat.FormatString = "n2"
        Me.texttotallanding.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.texttotallanding.Properties.Mask.EditMask = "c"
        Me.texttotallanding.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texttotallanding.Properties.ReadOnly = True
        Me.texttotallanding.Size = New System.Drawing.Size(146, 25)
        Me.texttotallanding.TabIndex = 139
        Me.texttotallanding.TabStop = False
        '
        'TextAllDuties
        '
        Me.TextAllDuties.EditValue = "$ 000,000.00"
        Me.TextAllDuties.Location = New System.Drawing.Point(153, 242)
        Me.TextAllDuties.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextAllDuties.Name = "TextAllDuties"
        Me.TextAllDuties.Properties.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.TextAllDuties.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAllDuties.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.TextAllDuties.Properties.Appearance.Options.UseBackColor = True
        Me.TextAllDuties.Properties.Appearance.Options.UseFont = True
        Me.TextAllDuties.Properties.Appearance.Options.UseForeColor = True
        Me.TextAllDuties.Properties.Appearance.Options.UseTextOptions = True
        Me.TextAllDuties.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextAllDuties.Properties.DisplayFormat.FormatString = "n2"
        Me.TextAllDuties.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextAllDuties.Properties.Mask.EditMask = "c"
        Me.TextAllDuties.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextAllDuties.Properties.ReadOnly = True
        Me.TextAllDuties.Size = New System.Drawing.Size(145, 26)
        Me.TextAllDuties.TabIndex = 138
        Me.TextAllDuties.TabStop = False
        '
        'LabelControl215
        '
        Me.LabelControl215.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl215.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl215.Appearance.Options.UseFont = True
        Me.LabelControl215.Appearance.Options.UseForeColor = True
        Me.LabelControl215.Location = New System.Drawing.Point(19, 242)
        Me.LabelControl215.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl215.Name = "LabelControl215"
        Me.LabelControl215.Size = New System.Drawing.Size(109, 17)
        Me.LabelControl215.TabIndex = 137
        Me.LabelControl215.Text = "Total All Duties"
        '
        'LabelControl132
        '
        Me.LabelControl132.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl132.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl132.Appearance.Options.UseFont = True
        Me.LabelControl132.Appearance.Options.UseForeColor = True
        Me.LabelControl132.Location = New System.Drawing.Point(19, 27)
        Me.LabelControl132.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl132.Name = "LabelControl132"
        Me.LabelControl132.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl132.TabIndex = 125
        Me.LabelControl132.Text = "Import Duties"
        '
        'texttotalid
        '
        Me.texttotalid.Location = New System.Drawing.Point(152, 20)
        Me.texttotalid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotalid.Name = "texttotalid"
        Me.texttotalid.Properties.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.texttotalid.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttotalid.Properties.Appearance.Options.UseBackColor = True
        Me.texttotalid.Properties.Appearance.Options.UseFont = True
        Me.texttotalid.Properties.Appearance.Options.UseTextOptions = True
        Me.texttotalid.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texttotalid.Properties.DisplayFormat.FormatString = "n2"
        Me.texttotalid.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.texttotalid.Properties.EditFormat.FormatString = "n2"
        Me.texttotalid.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.texttotalid.Properties.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.texttotalid.Properties.Mask.EditMask = "c"
        Me.texttotalid.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texttotalid.Properties.ReadOnly = True
        Me.texttotalid.Size = New System.Drawing.Size(146, 25)
        Me.texttotalid.TabIndex = 127
        Me.texttotalid.TabStop = False
        '
        'LabelControl131
        '
        Me.LabelControl131.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl131.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl131.Appearance.Options.UseFont = True
        Me.LabelControl131.Appearance.Options.UseForeColor = True
        Me.LabelControl131.Location = New System.Drawing.Point(19, 130)
        Me.LabelControl131.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl131.Name = "LabelControl131"
        Me.LabelControl131.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl131.TabIndex = 126
        Me.LabelControl131.Text = "General  Sales Tax"
        '
        'texttotalgst
        '
        Me.texttotalgst.Location = New System.Drawing.Point(152, 130)
        Me.texttotalgst.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotalgst.Name = "texttotalgst"
        Me.texttotalgst.Properties.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.texttotalgst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttotalgst.Properties.Appearance.Options.UseBackColor = True
        Me.texttotalgst.Properties.Appearance.Options.UseFont = True
        Me.texttotalgst.Properties.Appearance.Options.UseTextOptions = True
        Me.texttotalgst.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texttotalgst.Properties.DisplayFormat.FormatString = "n2"
        Me.texttotalgst.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.texttotalgst.Properties.Mask.EditMask = "n"
        Me.texttotalgst.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texttotalgst.Properties.ReadOnly = True
        Me.texttotalgst.Size = New System.Drawing.Size(146, 25)
        Me.texttotalgst.TabIndex = 128
        Me.texttotalgst.TabStop = False
        '
        'LabelControl134
        '
        Me.LabelControl134.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl134.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl134.Appearance.Options.UseFont = True
        Me.LabelControl134.Appearance.Options.UseForeColor = True
        Me.LabelControl134.Location = New System.Drawing.Point(19, 47)
        Me.LabelControl134.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl134.Name = "LabelControl134"
        Me.LabelControl134.Size = New System.Drawing.Size(122, 16)
        Me.LabelControl134.TabIndex = 129
        Me.LabelControl134.Text = "Rev. Replacement"
        '
        'texttotalrrd
        '
        Me.texttotalrrd.Location = New System.Drawing.Point(152, 47)
        Me.texttotalrrd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotalrrd.Name = "texttotalrrd"
        Me.texttotalrrd.Properties.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.texttotalrrd.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttotalrrd.Properties.Appearance.Options.UseBackColor = True
        Me.texttotalrrd.Properties.Appearance.Options.UseFont = True
        Me.texttotalrrd.Properties.Appearance.Options.UseTextOptions = True
        Me.texttotalrrd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texttotalrrd.Properties.DisplayFormat.FormatString = "n2"
        Me.texttotalrrd.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.texttotalrrd.Properties.Mask.EditMask = "c"
        Me.texttotalrrd.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texttotalrrd.Properties.ReadOnly = True
        Me.texttotalrrd.Size = New System.Drawing.Size(146, 25)
        Me.texttotalrrd.TabIndex = 131
        Me.texttotalrrd.TabStop = False
        '
        'LabelControl133
        '
        Me.LabelControl133.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl133.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl133.Appearance.Options.UseFont = True
        Me.LabelControl133.Appearance.Options.UseForeColor = True
        Me.LabelControl133.Location = New System.Drawing.Point(19, 103)
        Me.LabelControl133.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl133.Name = "LabelControl133"
        Me.LabelControl133.Size = New System.Drawing.Size(124, 16)
        Me.LabelControl133.TabIndex = 130
        Me.LabelControl133.Text = "Environmental Tax"
        '
        'texttotalet
        '
        Me.texttotalet.Location = New System.Drawing.Point(152, 103)
        Me.texttotalet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotalet.Name = "texttotalet"
        Me.texttotalet.Properties.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.texttotalet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttotalet.Properties.Appearance.Options.UseBackColor = True
        Me.texttotalet.Properties.Appearance.Options.UseFont = True
        Me.texttotalet.Properties.Appearance.Options.UseTextOptions = True
        Me.texttotalet.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texttotalet.Properties.DisplayFormat.FormatString = "n2"
        Me.texttotalet.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.texttotalet.Properties.Mask.EditMask = "c"
        Me.texttotalet.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texttotalet.Properties.ReadOnly = True
        Me.texttotalet.Size = New System.Drawing.Size(146, 25)
        Me.texttotalet.TabIndex = 132
        Me.texttotalet.TabStop = False
        '
        'LabelControl136
        '
        Me.LabelControl136.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl136.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl136.Appearance.Options.UseFont = True
        Me.LabelControl136.Appearance.Options.UseForeColor = True
        Me.LabelControl136.Location = New System.Drawing.Point(19, 186)
        Me.LabelControl136.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl136.Name = "LabelControl136"
        Me.LabelControl136.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl136.TabIndex = 133
        Me.LabelControl136.Text = "Social Fee"

    End Sub
End Class
