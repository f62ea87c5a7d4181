Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim ConditionValidationRule27 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule28 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule30 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule31 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule32 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.textsupplWeight.Name = "textsupplWeight"
        Me.textsupplWeight.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsupplWeight.Properties.Appearance.Options.UseFont = True
        Me.textsupplWeight.Properties.Appearance.Options.UseTextOptions = True
        Me.textsupplWeight.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textsupplWeight.Properties.Mask.EditMask = "f2"
        Me.textsupplWeight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textsupplWeight.Size = New System.Drawing.Size(153, 23)
        Me.textsupplWeight.StyleController = Me.StyleController1
        Me.textsupplWeight.TabIndex = 7
        Me.textsupplWeight.ToolTip = "Supplementary quantity if required by the tariff"
        ConditionValidationRule27.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule27.ErrorText = "This value is not valid"
        ConditionValidationRule27.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textsupplWeight, ConditionValidationRule27)
        Me.textsupplementaryqty.EnterMoveNextControl = True
        Me.textsupplementaryqty.Location = New System.Drawing.Point(14, 302)
        Me.textsupplementaryqty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsupplementaryqty.Name = "textsupplementaryqty"
        Me.textsupplementaryqty.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsupplementaryqty.Properties.Appearance.Options.UseFont = True
        Me.textsupplementaryqty.Properties.Appearance.Options.UseTextOptions = True
        Me.textsupplementaryqty.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textsupplementaryqty.Properties.Mask.EditMask = "n2"
        Me.textsupplementaryqty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textsupplementaryqty.Size = New System.Drawing.Size(153, 23)
        Me.textsupplementaryqty.StyleController = Me.StyleController1
        Me.textsupplementaryqty.TabIndex = 9
        Me.textsupplementaryqty.ToolTip = "Supplementary weight if required by the tariff"
        ConditionValidationRule28.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule28.ErrorText = "This value is not valid"
        ConditionValidationRule28.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textsupplementaryqty, ConditionValidationRule28)
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseForeColor = True
        Me.LabelControl34.Location = New System.Drawing.Point(14, 286)
        Me.LabelControl34.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl34.TabIndex = 31
        Me.LabelControl34.Text = "Suppl. Weight"
        Me.textsupplDescription.EnterMoveNextControl = True
        Me.textsupplDescription.Location = New System.Drawing.Point(183, 303)
        Me.textsupplDescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsupplDescription.Name = "textsupplDescription"
        Me.textsupplDescription.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsupplDescription.Properties.Appearance.Options.UseFont = True
        Me.textsupplDescription.Size = New System.Drawing.Size(251, 23)
        Me.textsupplDescription.StyleController = Me.StyleController1
        Me.textsupplDescription.TabIndex = 8
        Me.textsupplDescription.ToolTip = "Supplementary description if required by the tariff"
        Me.textsuppl_weight_unit.EnterMoveNextControl = True
        Me.textsuppl_weight_unit.Location = New System.Drawing.Point(183, 261)
        Me.textsuppl_weight_unit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsuppl_weight_unit.Name = "textsuppl_weight_unit"
        Me.textsuppl_weight_unit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsuppl_weight_unit.Properties.Appearance.Options.UseFont = True
        Me.textsuppl_weight_unit.Size = New System.Drawing.Size(251, 23)
        Me.textsuppl_weight_unit.StyleController = Me.StyleController1
        Me.textsuppl_weight_unit.TabIndex = 10
        Me.textsuppl_weight_unit.ToolTip = "Supplementary Description if required by the tariff"
        Me.LabelControl88.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl88.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl88.Appearance.Options.UseFont = True
        Me.LabelControl88.Appearance.Options.UseForeColor = True
        Me.LabelControl88.Location = New System.Drawing.Point(183, 286)
        Me.LabelControl88.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(110, 16)
        Me.LabelControl88.TabIndex = 109
        Me.LabelControl88.Text = "Suppl. Wgt. Unit"
        Me.LabelControl88.ToolTip = "Supplementary Weight Unit"
        Me.LabelControl89.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl89.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl89.Appearance.Options.UseFont = True
        Me.LabelControl89.Appearance.Options.UseForeColor = True
        Me.LabelControl89.Location = New System.Drawing.Point(184, 242)
        Me.LabelControl89.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl89.TabIndex = 110
        Me.LabelControl89.Text = "Suppl. Descrip."
        Me.cboagreementB.EnterMoveNextControl = True
        Me.cboagreementB.Location = New System.Drawing.Point(101, 363)
        Me.cboagreementB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboagreementB.Name = "cboagreementB"
        Me.cboagreementB.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboagreementB.Properties.Appearance.Options.UseFont = True
        Me.cboagreementB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboagreementB.Properties.NullText = ""
        Me.cboagreementB.Size = New System.Drawing.Size(332, 23)
        Me.cboagreementB.StyleController = Me.StyleController1
        Me.cboagreementB.TabIndex = 12
        Me.cboagreementB.ToolTip = "Trade Agreement Type"
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseForeColor = True
        Me.LabelControl36.Location = New System.Drawing.Point(14, 363)
        Me.LabelControl36.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl36.TabIndex = 106
        Me.LabelControl36.Text = "Agreement"
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.LabelControl204)
        Me.Panel3.Controls.Add(Me.LabelControl203)
        Me.Panel3.Controls.Add(Me.btnRepack)
        Me.Panel3.Controls.Add(Me.LabelTbookWarning)
        Me.Panel3.Controls.Add(Me.LabelControl190)
        Me.Panel3.Controls.Add(Me.LabelControl245)
        Me.Panel3.Controls.Add(Me.LabelControl122)
        Me.Panel3.Controls.Add(Me.texttariffnumber)
        Me.Panel3.Controls.Add(Me.LabelControl43)
        Me.Panel3.Controls.Add(Me.LabelControl37)
        Me.Panel3.Controls.Add(Me.cbocountryofOrigin)
        Me.Panel3.Controls.Add(Me.textcpc)
        Me.Panel3.Controls.Add(Me.LabelControl49)
        Me.Panel3.Controls.Add(Me.lblBankNo)
        Me.Panel3.Controls.Add(Me.textregime)
        Me.Panel3.Controls.Add(Me.textprocedure)
        Me.Panel3.Controls.Add(Me.LabelControl48)
        Me.Panel3.Controls.Add(Me.textpreceeding)
        Me.Panel3.Controls.Add(Me.LabelControl50)
        Me.Panel3.Controls.Add(Me.LabelControl31)
        Me.Panel3.Controls.Add(Me.chkBond)
        Me.Panel3.Controls.Add(Me.textgrossweight)
        Me.Panel3.Controls.Add(Me.LabelControl32)
        Me.Panel3.Controls.Add(Me.textnetweight)
        Me.Panel3.Controls.Add(Me.textrptunits)
        Me.Panel3.Controls.Add(Me.LabelControl53)
        Me.Panel3.Controls.Add(Me.textpackages)
        Me.Panel3.Controls.Add(Me.LabelControl38)
        Me.Panel3.Controls.Add(Me.textpackinglist)
        Me.Panel3.Controls.Add(Me.LabelControl39)
        Me.Panel3.Controls.Add(Me.LabelControl24)
        Me.Panel3.Controls.Add(Me.textrepacking)
        Me.Panel3.Controls.Add(Me.textcifvalue)
        Me.Panel3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Panel3.Location = New System.Drawing.Point(456, 32)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(425, 408)
        Me.Panel3.TabIndex = 3
        Me.LabelControl204.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl204.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.LabelControl204.Appearance.Options.UseFont = True
        Me.LabelControl204.Appearance.Options.UseForeColor = True
        Me.LabelControl204.Appearance.Options.UseTextOptions = True
        Me.LabelControl204.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl204.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl204.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl204.LineLocation = DevExpress.XtraEditors.LineLocation.Top
        Me.LabelControl204.Location = New System.Drawing.Point(10, 388)
        Me.LabelControl204.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl204.Name = "LabelControl204"
        Me.LabelControl204.Size = New System.Drawing.Size(389, 16)
        Me.LabelControl204.TabIndex = 185
        Me.LabelControl204.Text = "You must enter quantity in box 41 in Asycuda after upload"
        Me.LabelControl204.Visible = False
        Me.LabelControl203.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl203.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.LabelControl203.Appearance.Options.UseFont = True
        Me.LabelControl203.Appearance.Options.UseForeColor = True
        Me.LabelControl203.Appearance.Options.UseTextOptions = True
        Me.LabelControl203.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl203.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl203.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl203.LineLocation = DevExpress.XtraEditors.LineLocation.Top
        Me.LabelControl203.Location = New System.Drawing.Point(10, 370)
        Me.LabelControl203.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl203.Name = "LabelControl203"
        Me.LabelControl203.Size = New System.Drawing.Size(310, 16)
        Me.LabelControl203.TabIndex = 184
        Me.LabelControl203.Text = "Package type will be BO(ttles) upon approval."
        Me.LabelControl203.Visible = False
        Me.btnRepack.Location = New System.Drawing.Point(97, 306)
        Me.btnRepack.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnRepack.Name = "btnRepack"
        Me.btnRepack.Size = New System.Drawing.Size(23, 23)
        Me.btnRepack.TabIndex = 183
        Me.btnRepack.Text = "..."
        Me.btnRepack.ToolTip = "Use Conversion Utilitity to calculate Supplementary Units"
        Me.LabelTbookWarning.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTbookWarning.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelTbookWarning.Appearance.Options.UseFont = True
        Me.LabelTbookWarning.Appearance.Options.UseForeColor = True
        Me.LabelTbookWarning.Appearance.Options.UseTextOptions = True
        Me.LabelTbookWarning.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelTbookWarning.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelTbookWarning.Location = New System.Drawing.Point(260, 18)
        Me.LabelTbookWarning.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelTbookWarning.MaximumSize = New System.Drawing.Size(117, 37)
        Me.LabelTbookWarning.Name = "LabelTbookWarning"
        Me.LabelTbookWarning.Size = New System.Drawing.Size(117, 36)
        Me.LabelTbookWarning.TabIndex = 182
        Me.LabelTbookWarning.Text = "<Discontinued Tariff !!"
        Me.LabelTbookWarning.Visible = False
        Me.LabelControl190.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl190.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl190.Appearance.Options.UseFont = True
        Me.LabelControl190.Appearance.Options.UseForeColor = True
        Me.LabelControl190.Location = New System.Drawing.Point(394, 294)
        Me.LabelControl190.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl190.Name = "LabelControl190"
        Me.LabelControl190.Size = New System.Drawing.Size(11, 30)
        Me.LabelControl190.TabIndex = 181
        Me.LabelControl190.Text = "*"
        Me.LabelControl245.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl245.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl245.Appearance.Options.UseFont = True
        Me.LabelControl245.Appearance.Options.UseForeColor = True
        Me.LabelControl245.Location = New System.Drawing.Point(76, 132)
        Me.LabelControl245.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl245.Name = "LabelControl245"
        Me.LabelControl245.Size = New System.Drawing.Size(29, 16)
        Me.LabelControl245.TabIndex = 180
        Me.LabelControl245.Text = "CPC"
        Me.LabelControl122.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl122.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl122.Appearance.Options.UseFont = True
        Me.LabelControl122.Appearance.Options.UseForeColor = True
        Me.LabelControl122.Location = New System.Drawing.Point(261, 288)
        Me.LabelControl122.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl122.Name = "LabelControl122"
        Me.LabelControl122.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl122.TabIndex = 179
        Me.LabelControl122.Text = "CIF Value"
        Me.texttariffnumber.EnterMoveNextControl = True
        Me.texttariffnumber.Location = New System.Drawing.Point(14, 31)
        Me.texttariffnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttariffnumber.Name = "texttariffnumber"
        Me.texttariffnumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttariffnumber.Properties.Appearance.Options.UseFont = True
        Me.texttariffnumber.Properties.ReadOnly = True
        Me.texttariffnumber.Size = New System.Drawing.Size(239, 26)
        Me.texttariffnumber.StyleController = Me.StyleController1
        Me.texttariffnumber.TabIndex = 1
        Me.texttariffnumber.TabStop = False
        Me.texttariffnumber.ToolTip = "Harmonized Tariff Number"
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl43.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Appearance.Options.UseForeColor = True
        Me.LabelControl43.Location = New System.Drawing.Point(14, 9)
        Me.LabelControl43.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(145, 16)
        Me.LabelControl43.TabIndex = 0
        Me.LabelControl43.Text = "Commodity Code (F5)"
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseForeColor = True
        Me.LabelControl37.Location = New System.Drawing.Point(14, 68)
        Me.LabelControl37.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(116, 16)
        Me.LabelControl37.TabIndex = 34
        Me.LabelControl37.Text = "Country of Origin"
        Me.cbocountryofOrigin.EnterMoveNextControl = True
        Me.cbocountryofOrigin.Location = New System.Drawing.Point(14, 92)
        Me.cbocountryofOrigin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbocountryofOrigin.Name = "cbocountryofOrigin"
        Me.cbocountryofOrigin.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbocountryofOrigin.Properties.Appearance.Options.UseFont = True
        Me.cbocountryofOrigin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbocountryofOrigin.Properties.NullText = ""
        Me.cbocountryofOrigin.Size = New System.Drawing.Size(239, 23)
        Me.cbocountryofOrigin.StyleController = Me.StyleController1
        Me.cbocountryofOrigin.TabIndex = 0
        Me.cbocountryofOrigin.ToolTip = "Country where the goods were manufactured"
        ConditionValidationRule30.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule30.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.cbocountryofOrigin, ConditionValidationRule30)
        Me.textcpc.EnterMoveNextControl = True
        Me.textcpc.Location = New System.Drawing.Point(75, 150)
        Me.textcpc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcpc.Name = "textcpc"
        Me.textcpc.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcpc.Properties.Appearance.Options.UseFont = True
        Me.textcpc.Properties.ReadOnly = True
        Me.textcpc.Size = New System.Drawing.Size(59, 23)
        Me.textcpc.StyleController = Me.StyleController1
        Me.textcpc.TabIndex = 4
        Me.textcpc.ToolTip = "Double Click or Page Down to load the List"
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl49.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Appearance.Options.UseForeColor = True
        Me.LabelControl49.Location = New System.Drawing.Point(140, 132)
        Me.LabelControl49.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(109, 16)
        Me.LabelControl49.TabIndex = 73
        Me.LabelControl49.Text = "Exemption Code"
        Me.lblBankNo.Location = New System.Drawing.Point(258, 260)
        Me.lblBankNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblBankNo.Name = "lblBankNo"
        Me.lblBankNo.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBankNo.Properties.Appearance.Options.UseFont = True
        Me.lblBankNo.Properties.Appearance.Options.UseTextOptions = True
        Me.lblBankNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblBankNo.Properties.Mask.EditMask = "c"
        Me.lblBankNo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.lblBankNo.Properties.ReadOnly = True
        Me.lblBankNo.Size = New System.Drawing.Size(41, 23)
        Me.lblBankNo.StyleController = Me.StyleController1
        Me.lblBankNo.TabIndex = 149
        Me.lblBankNo.TabStop = False
        Me.lblBankNo.Visible = False
        Me.textregime.EnterMoveNextControl = True
        Me.textregime.Location = New System.Drawing.Point(12, 150)
        Me.textregime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textregime.Name = "textregime"
        Me.textregime.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textregime.Properties.Appearance.Options.UseFont = True
        Me.textregime.Properties.ReadOnly = True
        Me.textregime.Size = New System.Drawing.Size(56, 23)
        Me.textregime.StyleController = Me.StyleController1
        Me.textregime.TabIndex = 23
        Me.textregime.ToolTip = "Double Click or PG Down to load the List"
        Me.textprocedure.EnterMoveNextControl = True
        Me.textprocedure.Location = New System.Drawing.Point(140, 150)
        Me.textprocedure.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textprocedure.Name = "textprocedure"
        Me.textprocedure.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textprocedure.Properties.Appearance.Options.UseFont = True
        Me.textprocedure.Properties.ReadOnly = True
        Me.textprocedure.Size = New System.Drawing.Size(113, 23)
        Me.textprocedure.StyleController = Me.StyleController1
        Me.textprocedure.TabIndex = 25
        Me.textprocedure.ToolTip = "Double click or Page Down to load the list of exemption codes"
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl48.Appearance.Options.UseFont = True
        Me.LabelControl48.Appearance.Options.UseForeColor = True
        Me.LabelControl48.Location = New System.Drawing.Point(12, 132)
        Me.LabelControl48.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl48.TabIndex = 165
        Me.LabelControl48.Text = "Regime "
        Me.textpreceeding.EnterMoveNextControl = True
        Me.textpreceeding.Location = New System.Drawing.Point(10, 208)
        Me.textpreceeding.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textpreceeding.Name = "textpreceeding"
        Me.textpreceeding.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textpreceeding.Properties.Appearance.Options.UseFont = True
        Me.textpreceeding.Size = New System.Drawing.Size(383, 23)
        Me.textpreceeding.StyleController = Me.StyleController1
        Me.textpreceeding.TabIndex = 3
        Me.textpreceeding.ToolTip = "Preceeding Customs Declaration for this item"
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl50.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.Appearance.Options.UseForeColor = True
        Me.LabelControl50.Location = New System.Drawing.Point(10, 186)
        Me.LabelControl50.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(111, 16)
        Me.LabelControl50.TabIndex = 74
        Me.LabelControl50.Text = "Preceeding Doc."
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseForeColor = True
        Me.LabelControl31.Location = New System.Drawing.Point(262, 68)
        Me.LabelControl31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(116, 16)
        Me.LabelControl31.TabIndex = 28
        Me.LabelControl31.Text = "Gross Mass (lbs)"
        Me.chkBond.Location = New System.Drawing.Point(10, 340)
        Me.chkBond.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkBond.Name = "chkBond"
        Me.chkBond.Properties.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBond.Properties.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.chkBond.Properties.Appearance.Options.UseFont = True
        Me.chkBond.Properties.Appearance.Options.UseForeColor = True
        Me.chkBond.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkBond.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Red
        Me.chkBond.Properties.AppearanceFocused.Options.UseFont = True
        Me.chkBond.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.chkBond.Properties.Caption = "Place this item in bond after approval"
        Me.chkBond.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkBond.Size = New System.Drawing.Size(299, 21)
        Me.chkBond.TabIndex = 10
        Me.chkBond.TabStop = False
        Me.chkBond.ToolTip = "Check here if items are to be bonded after approval"
        Me.textgrossweight.EnterMoveNextControl = True
        Me.textgrossweight.Location = New System.Drawing.Point(260, 91)
        Me.textgrossweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgrossweight.Name = "textgrossweight"
        Me.textgrossweight.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgrossweight.Properties.Appearance.Options.UseFont = True
        Me.textgrossweight.Properties.Appearance.Options.UseTextOptions = True
        Me.textgrossweight.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textgrossweight.Properties.DisplayFormat.FormatString = "n2"
        Me.textgrossweight.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.textgrossweight.Properties.Mask.EditMask = "n2"
        Me.textgrossweight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textgrossweight.Size = New System.Drawing.Size(133, 23)
        Me.textgrossweight.StyleController = Me.StyleController1
        Me.textgrossweight.TabIndex = 1
        Me.textgrossweight.ToolTip = "Gross weight of the items"
        ConditionValidationRule31.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule31.ErrorText = "This value is not valid"
        ConditionValidationRule31.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textgrossweight, ConditionValidationRule31)
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseForeColor = True
        Me.LabelControl32.Location = New System.Drawing.Point(260, 132)
        Me.LabelControl32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(99, 16)
        Me.LabelControl32.TabIndex = 29
        Me.LabelControl32.Text = "Net Mass (lbs)"
        Me.textnetweight.EnterMoveNextControl = True
        Me.textnetweight.Location = New System.Drawing.Point(260, 150)
        Me.textnetweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textnetweight.Name = "textnetweight"
        Me.textnetweight.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textnetweight.Properties.Appearance.Options.UseFont = True
        Me.textnetweight.Properties.Appearance.Options.UseTextOptions = True
        Me.textnetweight.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textnetweight.Properties.DisplayFormat.FormatString = "n2"
        Me.textnetweight.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.textnetweight.Properties.Mask.EditMask = "n2"
        Me.textnetweight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textnetweight.Size = New System.Drawing.Size(133, 23)
        Me.textnetweight.StyleController = Me.StyleController1
        Me.textnetweight.TabIndex = 2
        Me.textnetweight.ToolTip = "Net weight of the items"
        ConditionValidationRule32.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule32.ErrorText = "This value is not valid"
        ConditionValidationRule32.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textnetweight, ConditionValidationRule32)
        Me.textrptunits.EnterMoveNextControl = True
        Me.textrptunits.Location = New System.Drawing.Point(10, 261)
        Me.textrptunits.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrptunits.Name = "textrptunits"
        Me.textrptunits.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrptunits.Properties.Appearance.Options.UseFont = True
        Me.textrptunits.Properties.Appearance.Options.UseTextOptions = True
        Me.textrptunits.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textrptunits.Properties.ReadOnly = True
        Me.textrptunits.Size = New System.Drawing.Size(83, 23)
        Me.textrptunits.StyleController = Me.StyleController1
        Me.textrptunits.TabIndex = 7
        Me.textrptunits.TabStop = False
        Me.textrptunits.ToolTip = "Reporting Units"
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl53.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.Appearance.Options.UseForeColor = True
        Me.LabelControl53.Location = New System.Drawing.Point(10, 245)
        Me.LabelControl53.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl53.TabIndex = 85
        Me.LabelControl53.Text = "Report Units"
        Me.textpackages.EnterMoveNextControl = True
        Me.textpackages.Location = New System.Drawing.Point(122, 261)
        Me.textpackages.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textpackages.Name = "textpackages"
    End Sub

End Class
