Imports System.Drawing.Drawing2D
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.LookAndFeel
Imports System.ComponentModel


Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        '
        'textpackages
        '
        Me.textpackages.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textpackages.Properties.Appearance.Options.UseFont = True
        Me.textpackages.Properties.Appearance.Options.UseTextOptions = True
        Me.textpackages.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textpackages.Properties.Mask.EditMask = "n0"
        Me.textpackages.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textpackages.Properties.MaxLength = 2
        Me.textpackages.Size = New System.Drawing.Size(111, 23)
        Me.textpackages.StyleController = Me.StyleController1
        Me.textpackages.TabIndex = 4
        Me.textpackages.ToolTip = "Number of packages as per shipment document. Box  31 and 6"
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseForeColor = True
        Me.LabelControl38.Location = New System.Drawing.Point(124, 245)
        Me.LabelControl38.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(122, 16)
        Me.LabelControl38.TabIndex = 35
        Me.LabelControl38.Text = "Nbr Pkgs; B/L Qty"
        '
        'textpackinglist
        '
        Me.textpackinglist.EnterMoveNextControl = True
        Me.textpackinglist.Location = New System.Drawing.Point(122, 306)
        Me.textpackinglist.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textpackinglist.Name = "textpackinglist"
        Me.textpackinglist.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textpackinglist.Properties.Appearance.Options.UseFont = True
        Me.textpackinglist.Properties.Appearance.Options.UseTextOptions = True
        Me.textpackinglist.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textpackinglist.Properties.Mask.EditMask = "n"
        Me.textpackinglist.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textpackinglist.Properties.MaxLength = 2
        Me.textpackinglist.Size = New System.Drawing.Size(111, 23)
        Me.textpackinglist.StyleController = Me.StyleController1
        Me.textpackinglist.TabIndex = 5
        Me.textpackinglist.ToolTip = "Double Click to copy invoice quantity."
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule8.ErrorText = "This value is not valid"
        ConditionValidationRule8.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textpackinglist, ConditionValidationRule8)
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseForeColor = True
        Me.LabelControl39.Location = New System.Drawing.Point(122, 288)
        Me.LabelControl39.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl39.TabIndex = 36
        Me.LabelControl39.Text = "Repack to Bond"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(10, 288)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl24.TabIndex = 21
        Me.LabelControl24.Text = "Repack Factor"
        '
        'textrepacking
        '
        Me.textrepacking.EnterMoveNextControl = True
        Me.textrepacking.Location = New System.Drawing.Point(10, 306)
        Me.textrepacking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrepacking.Name = "textrepacking"
        Me.textrepacking.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrepacking.Properties.Appearance.Options.UseFont = True
        Me.textrepacking.Properties.Appearance.Options.UseTextOptions = True
        Me.textrepacking.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textrepacking.Properties.Mask.EditMask = "n3"
        Me.textrepacking.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textrepacking.Properties.ReadOnly = True
        Me.textrepacking.Size = New System.Drawing.Size(83, 23)
        Me.textrepacking.StyleController = Me.StyleController1
        Me.textrepacking.TabIndex = 9
        Me.textrepacking.ToolTip = "Case Quantity as indicated in Inventory "
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule9.ErrorText = "This value is not valid"
        ConditionValidationRule9.Value1 = 0
        Me.DxValidationProvider1.SetValidationRule(Me.textrepacking, ConditionValidationRule9)
        '
        'textcifvalue
        '
        Me.textcifvalue.Location = New System.Drawing.Point(258, 306)
        Me.textcifvalue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcifvalue.Name = "textcifvalue"
        Me.textcifvalue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcifvalue.Properties.Appearance.Options.UseFont = True
        Me.textcifvalue.Properties.Appearance.Options.UseTextOptions = True
        Me.textcifvalue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textcifvalue.Properties.Mask.EditMask = "c2"
        Me.textcifvalue.Properties.ReadOnly = True
        Me.textcifvalue.Size = New System.Drawing.Size(133, 25)
        Me.textcifvalue.StyleController = Me.StyleController1
        Me.textcifvalue.TabIndex = 11
        Me.textcifvalue.TabStop = False
        Me.textcifvalue.ToolTip = "CIF Value"
        '
        'PanelControl7
        '
        Me.PanelControl7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl7.Appearance.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PanelControl7.Appearance.BackColor2 = System.Drawing.Color.WhiteSmoke
        Me.PanelControl7.Appearance.ForeColor = System.Drawing.Color.DodgerBlue
        Me.PanelControl7.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.PanelControl7.Appearance.Options.UseBackColor = True
        Me.PanelControl7.Appearance.Options.UseForeColor = True
        Me.PanelControl7.Controls.Add(Me.btncheckadmin)
        Me.PanelControl7.Controls.Add(Me.btncheckSocial)
        Me.PanelControl7.Controls.Add(Me.textadminfeecode)
        Me.PanelControl7.Controls.Add(Me.textsocialfeecode)
        Me.PanelControl7.Controls.Add(Me.LabelControl282)
        Me.PanelControl7.Controls.Add(Me.chkPkgDefault)
        Me.PanelControl7.Controls.Add(Me.textexcise_divisor)
        Me.PanelControl7.Controls.Add(Me.LabelControl191)
        Me.PanelControl7.Controls.Add(Me.textex_symbol)
        Me.PanelControl7.Controls.Add(Me.chkautolookup)
        Me.PanelControl7.Controls.Add(Me.checkrefresh)
        Me.PanelControl7.Controls.Add(Me.btnrefreshrates)
        Me.PanelControl7.Controls.Add(Me.lookuprrdtax)
        Me.PanelControl7.Controls.Add(Me.lookupexcisetax)
        Me.PanelControl7.Controls.Add(Me.textexcise)
        Me.PanelControl7.Controls.Add(Me.textexciseexemption)
        Me.PanelControl7.Controls.Add(Me.textexrate)
        Me.PanelControl7.Controls.Add(Me.LabelControl175)
        Me.PanelControl7.Controls.Add(Me.textcostings)
        Me.PanelControl7.Controls.Add(Me.LabelControl165)
        Me.PanelControl7.Controls.Add(Me.textinsurance)
        Me.PanelControl7.Controls.Add(Me.LabelControl54)
        Me.PanelControl7.Controls.Add(Me.textfobvalue)
        Me.PanelControl7.Controls.Add(Me.LabelControl55)
        Me.PanelControl7.Controls.Add(Me.textfreight)
        Me.PanelControl7.Controls.Add(Me.LabelControl56)
        Me.PanelControl7.Controls.Add(Me.textidexemptrate)
        Me.PanelControl7.Controls.Add(Me.LabelControl59)
        Me.PanelControl7.Controls.Add(Me.LabelControl60)
        Me.PanelControl7.Controls.Add(Me.LabelControl63)
        Me.PanelControl7.Controls.Add(Me.textidrate)
        Me.PanelControl7.Controls.Add(Me.textrrdrate)
        Me.PanelControl7.Controls.Add(Me.LabelControl75)
        Me.PanelControl7.Controls.Add(Me.textrrdexemptrate)
        Me.PanelControl7.Controls.Add(Me.LabelControl91)
        Me.PanelControl7.Controls.Add(Me.textcifBase)
        Me.PanelControl7.Controls.Add(Me.textenvironmental)
        Me.PanelControl7.Controls.Add(Me.textimport)
        Me.PanelControl7.Controls.Add(Me.textgst)
        Me.PanelControl7.Controls.Add(Me.LabelControl41)
        Me.PanelControl7.Controls.Add(Me.textetexemptrate)
        Me.PanelControl7.Controls.Add(Me.textrrd)
        Me.PanelControl7.Controls.Add(Me.textgstexemptrate)
        Me.PanelControl7.Controls.Add(Me.textetrate)
        Me.PanelControl7.Controls.Add(Me.LabelControl74)
        Me.PanelControl7.Controls.Add(Me.textgstrate)
        Me.PanelControl7.Controls.Add(Me.LabelControl65)
        Me.PanelControl7.Controls.Add(Me.LabelControl62)
        Me.PanelControl7.Controls.Add(Me.textrrdcalculationMode)
        Me.PanelControl7.Controls.Add(Me.LabelControl61)
        Me.PanelControl7.Controls.Add(Me.textcalculationMode)
        Me.PanelControl7.Controls.Add(Me.textunit)
        Me.PanelControl7.Controls.Add(Me.LabelControl70)
        Me.PanelControl7.Controls.Add(Me.textothercost)
        Me.PanelControl7.Controls.Add(Me.LabelControl57)
        Me.PanelControl7.Location = New System.Drawing.Point(2, 449)
        Me.PanelControl7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(1347, 166)
        Me.PanelControl7.TabIndex = 116
        '
        'btncheckadmin
        '
        Me.btncheckadmin.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncheckadmin.Appearance.Options.UseFont = True
        Me.btncheckadmin.Location = New System.Drawing.Point(1304, 45)
        Me.btncheckadmin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncheckadmin.Name = "btncheckadmin"
        Me.btncheckadmin.Size = New System.Drawing.Size(29, 22)
        Me.btncheckadmin.TabIndex = 192
        Me.btncheckadmin.Text = "..."
        Me.btncheckadmin.ToolTip = "Manage Admin Fee"
        '
        'btncheckSocial
        '
        Me.btncheckSocial.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncheckSocial.Appearance.Options.UseFont = True
        Me.btncheckSocial.Location = New System.Drawing.Point(1220, 45)
        Me.btncheckSocial.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncheckSocial.Name = "btncheckSocial"
        Me.btncheckSocial.Size = New System.Drawing.Size(29, 22)
        Me.btncheckSocial.TabIndex = 191
        Me.btncheckSocial.Text = "..."
        Me.btncheckSocial.ToolTip = "Manage Social Fee"
        '
        'textadminfeecode
        '
        Me.textadminfeecode.EnterMoveNextControl = True
        Me.textadminfeecode.Location = New System.Drawing.Point(1252, 45)
        Me.textadminfeecode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textadminfeecode.Name = "textadminfeecode"
        Me.textadminfeecode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textadminfeecode.Properties.Appearance.Options.UseFont = True
        Me.textadminfeecode.Properties.Appearance.Options.UseTextOptions = True
        Me.textadminfeecode.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textadminfeecode.Properties.ReadOnly = True
        Me.textadminfeecode.Size = New System.Drawing.Size(45, 23)
        Me.textadminfeecode.StyleController = Me.StyleController1
        Me.textadminfeecode.TabIndex = 190
        Me.textadminfeecode.TabStop = False
        Me.textadminfeecode.ToolTip = "Admin Fee (If Applicable)"
        '
        'textsocialfeecode
        '
        Me.textsocialfeecode.EnterMoveNextControl = True
        Me.textsocialfeecode.Location = New System.Drawing.Point(1170, 45)
        Me.textsocialfeecode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsocialfeecode.Name = "textsocialfeecode"
        Me.textsocialfeecode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsocialfeecode.Properties.Appearance.Options.UseFont = True
        Me.textsocialfeecode.Properties.Appearance.Options.UseTextOptions = True
        Me.textsocialfeecode.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textsocialfeecode.Properties.ReadOnly = True
        Me.textsocialfeecode.Size = New System.Drawing.Size(45, 23)
        Me.textsocialfeecode.StyleController = Me.StyleController1
        Me.textsocialfeecode.TabIndex = 189
        Me.textsocialfeecode.TabStop = False
        Me.textsocialfeecode.ToolTip = "Social Fee (If Applicable)"
        '
        'LabelControl282
        '
        Me.LabelControl282.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl282.Appearance.Options.UseFont = True
        Me.LabelControl282.Location = New System.Drawing.Point(1073, 45)
        Me.LabelControl282.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl282.Name = "LabelControl282"
        Me.LabelControl282.Size = New System.Drawing.Size(91, 17)
        Me.LabelControl282.TabIndex = 188
        Me.LabelControl282.Text = "Social/Admin"
        '
        'chkPkgDefault
        '
        Me.chkPkgDefault.EditValue = True
        Me.chkPkgDefault.Location = New System.Drawing.Point(1070, 124)
        Me.chkPkgDefault.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkPkgDefault.Name = "chkPkgDefault"
        Me.chkPkgDefault.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPkgDefault.Properties.Appearance.Options.UseFont = True
        Me.chkPkgDefault.Properties.Caption = "Default B/L Packages to Qty"
        Me.chkPkgDefault.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPkgDefault.Size = New System.Drawing.Size(215, 22)
        Me.chkPkgDefault.TabIndex = 187
        Me.chkPkgDefault.TabStop = False
        Me.chkPkgDefault.ToolTip = "Uncheck to set to Zero; Check to equal invoiced quantity"
        '
        'textexcise_divisor
        '
        Me.textexcise_divisor.Location = New System.Drawing.Point(912, 123)
        Me.textexcise_divisor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textexcise_divisor.Name = "textexcise_divisor"
        Me.textexcise_divisor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textexcise_divisor.Properties.Appearance.Options.UseFont = True
        Me.textexcise_divisor.Properties.ReadOnly = True
        Me.textexcise_divisor.Size = New System.Drawing.Size(52, 25)
        Me.textexcise_divisor.StyleController = Me.StyleController1
        Me.textexcise_divisor.TabIndex = 186
        Me.textexcise_divisor.TabStop = False
        Me.textexcise_divisor.Visible = False
        '
        'LabelControl191
        '
        Me.LabelControl191.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl191.Appearance.Options.UseFont = True
        Me.LabelControl191.Location = New System.Drawing.Point(759, 96)
        Me.LabelControl191.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl191.Name = "LabelControl191"
        Me.LabelControl191.Size = New System.Drawing.Size(200, 17)
        Me.LabelControl191.TabIndex = 185
        Me.LabelControl191.Text = "Excise Duty Calculation Mode"
        '
        'textex_symbol
        '
        Me.textex_symbol.Location = New System.Drawing.Point(969, 94)
        Me.textex_symbol.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textex_symbol.Name = "textex_symbol"
        Me.textex_symbol.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textex_symbol.Properties.Appearance.Options.UseFont = True
        Me.textex_symbol.Properties.Appearance.Options.UseTextOptions = True
        Me.textex_symbol.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textex_symbol.Properties.ReadOnly = True
        Me.textex_symbol.Size = New System.Drawing.Size(52, 25)
        Me.textex_symbol.StyleController = Me.StyleController1
        Me.textex_symbol.TabIndex = 184
        Me.textex_symbol.TabStop = False
        '
        'chkautolookup
        '
        Me.chkautolookup.Location = New System.Drawing.Point(1070, 74)
        Me.chkautolookup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkautolookup.Name = "chkautolookup"
        Me.chkautolookup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkautolookup.Properties.Appearance.Options.UseFont = True
        Me.chkautolookup.Properties.Caption = "Display Lookup after save"
        Me.chkautolookup.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkautolookup.Size = New System.Drawing.Size(215, 22)
        Me.chkautolookup.TabIndex = 182
        Me.chkautolookup.TabStop = False
        Me.chkautolookup.Visible = False
        '
        'checkrefresh
        '
        Me.checkrefresh.EditValue = True
        Me.checkrefresh.Location = New System.Drawing.Point(1070, 100)
        Me.checkrefresh.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkrefresh.Name = "checkrefresh"
        Me.checkrefresh.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkrefresh.Properties.Appearance.Options.UseFont = True
        Me.checkrefresh.Properties.Caption = "Refresh List after save"
        Me.checkrefresh.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkrefresh.Size = New System.Drawing.Size(215, 22)
        Me.checkrefresh.TabIndex = 183
        Me.checkrefresh.TabStop = False
        '
        'btnrefreshrates
        '
        Me.btnrefreshrates.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnrefreshrates.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrefreshrates.Appearance.Options.UseFont = True
        Me.btnrefreshrates.Enabled = False
        Me.btnrefreshrates.Location = New System.Drawing.Point(759, 118)
        Me.btnrefreshrates.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnrefreshrates.Name = "btnrefreshrates"
        Me.btnrefreshrates.Size = New System.Drawing.Size(131, 28)
        Me.btnrefreshrates.TabIndex = 181
        Me.btnrefreshrates.Text = "Refresh Rates"
        Me.btnrefreshrates.ToolTip = "Refresh/Save the tariff rates based on the Stock Number."
        '
        'lookuprrdtax
        '
        Me.lookuprrdtax.Location = New System.Drawing.Point(574, 43)
        Me.lookuprrdtax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookuprrdtax.Name = "lookuprrdtax"
        Me.lookuprrdtax.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lookuprrdtax.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookuprrdtax.Properties.Appearance.Options.UseBackColor = True
        Me.lookuprrdtax.Properties.Appearance.Options.UseFont = True
        Me.lookuprrdtax.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookuprrdtax.Properties.NullText = ""
        Me.lookuprrdtax.Properties.ReadOnly = True
        Me.lookuprrdtax.Size = New System.Drawing.Size(152, 23)
        Me.lookuprrdtax.StyleController = Me.StyleController1
        Me.lookuprrdtax.TabIndex = 5
        '
        'lookupexcisetax
        '
        Me.lookupexcisetax.Location = New System.Drawing.Point(574, 68)
        Me.lookupexcisetax.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupexcisetax.Name = "lookupexcisetax"
        Me.lookupexcisetax.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lookupexcisetax.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupexcisetax.Properties.Appearance.Options.UseBackColor = True
        Me.lookupexcisetax.Properties.Appearance.Options.UseFont = True
        Me.lookupexcisetax.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupexcisetax.Properties.NullText = ""
        Me.lookupexcisetax.Properties.ReadOnly = True
        Me.lookupexcisetax.Size = New System.Drawing.Size(152, 23)
        Me.lookupexcisetax.StyleController = Me.StyleController1
        Me.lookupexcisetax.TabIndex = 8
        '
        'textexcise
        '
        Me.textexcise.Location = New System.Drawing.Point(348, 68)
        Me.textexcise.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textexcise.Name = "textexcise"
        Me.textexcise.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textexcise.Properties.Appearance.Options.UseFont = True
        Me.textexcise.Properties.Appearance.Options.UseTextOptions = True
        Me.textexcise.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textexcise.Properties.Mask.EditMask = "P"
        Me.textexcise.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textexcise.Properties.ReadOnly = True
        Me.textexcise.Size = New System.Drawing.Size(114, 25)
        Me.textexcise.StyleController = Me.StyleController1
        Me.textexcise.TabIndex = 14
        Me.textexcise.TabStop = False
        '
        'textexciseexemption
        '
        Me.textexciseexemption.EnterMoveNextControl = True
        Me.textexciseexemption.Location = New System.Drawing.Point(469, 68)
        Me.textexciseexemption.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textexciseexemption.Name = "textexciseexemption"
        Me.textexciseexemption.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textexciseexemption.Properties.Appearance.Options.UseFont = True
        Me.textexciseexemption.Properties.Appearance.Options.UseTextOptions = True
        Me.textexciseexemption.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textexciseexemption.Properties.Mask.EditMask = "P"
        Me.textexciseexemption.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textexciseexemption.Size = New System.Drawing.Size(100, 25)
        Me.textexciseexemption.StyleController = Me.StyleController1
        Me.textexciseexemption.TabIndex = 176
        '
        'textexrate
        '
        Me.textexrate.Location = New System.Drawing.Point(969, 123)
        Me.textexrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textexrate.Name = "textexrate"
        Me.textexrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textexrate.Properties.Appearance.Options.UseFont = True
        Me.textexrate.Properties.ReadOnly = True
        Me.textexrate.Size = New System.Drawing.Size(52, 25)
        Me.textexrate.StyleController = Me.StyleController1
        Me.textexrate.TabIndex = 177
        Me.textexrate.TabStop = False
        Me.textexrate.Visible = False
        '
        'LabelControl175
        '
        Me.LabelControl175.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl175.Appearance.Options.UseFont = True
        Me.LabelControl175.Location = New System.Drawing.Point(246, 74)
        Me.LabelControl175.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl175.Name = "LabelControl175"
        Me.LabelControl175.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl175.TabIndex = 175
        Me.LabelControl175.Text = "Excise Tax"
        '
        'textcostings
        '
        Me.textcostings.EnterMoveNextControl = True
        Me.textcostings.Location = New System.Drawing.Point(1168, 18)
        Me.textcostings.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcostings.Name = "textcostings"
        Me.textcostings.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcostings.Properties.Appearance.Options.UseFont = True
        Me.textcostings.Properties.Appearance.Options.UseTextOptions = True
        Me.textcostings.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textcostings.Properties.ReadOnly = True
        Me.textcostings.Size = New System.Drawing.Size(166, 23)
        Me.textcostings.StyleController = Me.StyleController1
        Me.textcostings.TabIndex = 174
        Me.textcostings.TabStop = False
        Me.textcostings.ToolTip = "Cost to be used in Final Costings"
        '
        'LabelControl165
        '
        Me.LabelControl165.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl165.Appearance.Options.UseFont = True
        Me.LabelControl165.Location = New System.Drawing.Point(1073, 22)
        Me.LabelControl165.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl165.Name = "LabelControl165"
        Me.LabelControl165.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl165.TabIndex = 173
        Me.LabelControl165.Text = "Addl. Cost"
        '
        'textinsurance
        '
        Me.textinsurance.Location = New System.Drawing.Point(115, 73)
        Me.textinsurance.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textinsurance.Name = "textinsurance"
        Me.textinsurance.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textinsurance.Properties.Appearance.Options.UseFont = True
        Me.textinsurance.Properties.Appearance.Options.UseTextOptions = True
        Me.textinsurance.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textinsurance.Properties.Mask.EditMask = "c2"
        Me.textinsurance.Properties.ReadOnly = True
        Me.textinsurance.Size = New System.Drawing.Size(107, 25)
        Me.textinsurance.StyleController = Me.StyleController1
        Me.textinsurance.TabIndex = 2
        Me.textinsurance.TabStop = False
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl54.Appearance.Options.UseFont = True
        Me.LabelControl54.Location = New System.Drawing.Point(13, 25)
        Me.LabelControl54.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(71, 17)
        Me.LabelControl54.TabIndex = 118
        Me.LabelControl54.Text = "FOB Value"
        '
        'textfobvalue
        '
        Me.textfobvalue.Location = New System.Drawing.Point(115, 23)
        Me.textfobvalue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textfobvalue.Name = "textfobvalue"
        Me.textfobvalue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textfobvalue.Properties.Appearance.Options.UseFont = True
        Me.textfobvalue.Properties.Appearance.Options.UseTextOptions = True
        Me.textfobvalue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textfobvalue.Properties.Mask.EditMask = "c2"
        Me.textfobvalue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textfobvalue.Properties.ReadOnly = True
        Me.textfobvalue.Size = New System.Drawing.Size(107, 25)
        Me.textfobvalue.StyleController = Me.StyleController1
        Me.textfobvalue.TabIndex = 0
        Me.textfobvalue.TabStop = False
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl55.Appearance.Options.UseFont = True
        Me.LabelControl55.Location = New System.Drawing.Point(14, 49)
        Me.LabelControl55.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(76, 17)
        Me.LabelControl55.TabIndex = 120
        Me.LabelControl55.Text = "Freight Ch."
        '
        'textfreight
        '
        Me.textfreight.Location = New System.Drawing.Point(115, 48)
        Me.textfreight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textfreight.Name = "textfreight"
        Me.textfreight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textfreight.Properties.Appearance.Options.UseFont = True
        Me.textfreight.Properties.Appearance.Options.UseTextOptions = True
        Me.textfreight.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textfreight.Properties.Mask.EditMask = "c2"
        Me.textfreight.Properties.ReadOnly = True
        Me.textfreight.Size = New System.Drawing.Size(107, 25)
        Me.textfreight.StyleController = Me.StyleController1
        Me.textfreight.TabIndex = 1
        Me.textfreight.TabStop = False
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl56.Appearance.Options.UseFont = True
        Me.LabelControl56.Location = New System.Drawing.Point(14, 74)
        Me.LabelControl56.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(70, 17)
        Me.LabelControl56.TabIndex = 122
        Me.LabelControl56.Text = "Insurance"
        '
        'textidexemptrate
        '
        Me.textidexemptrate.EnterMoveNextControl = True
        Me.textidexemptrate.Location = New System.Drawing.Point(469, 18)
        Me.textidexemptrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textidexemptrate.Name = "textidexemptrate"
        Me.textidexemptrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textidexemptrate.Properties.Appearance.Options.UseFont = True
        Me.textidexemptrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textidexemptrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textidexemptrate.Properties.Mask.EditMask = "P"
        Me.textidexemptrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textidexemptrate.Size = New System.Drawing.Size(100, 25)
        Me.textidexemptrate.StyleController = Me.StyleController1
        Me.textidexemptrate.TabIndex = 28
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl59.Appearance.Options.UseFont = True
        Me.LabelControl59.Location = New System.Drawing.Point(619, 1)
        Me.LabelControl59.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(46, 17)
        Me.LabelControl59.TabIndex = 128
        Me.LabelControl59.Text = "Tax %"
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl60.Appearance.Options.UseFont = True
    End Sub

End Class
