Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim ConditionValidationRule29 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule30 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule31 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule32 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule33 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
        Me.textTotalsocialfee.Location = New System.Drawing.Point(152, 186)
        Me.textTotalsocialfee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textTotalsocialfee.Name = "textTotalsocialfee"
        Me.textTotalsocialfee.Properties.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.textTotalsocialfee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textTotalsocialfee.Properties.Appearance.Options.UseBackColor = True
        Me.textTotalsocialfee.Properties.Appearance.Options.UseFont = True
        Me.textTotalsocialfee.Properties.Appearance.Options.UseTextOptions = True
        Me.textTotalsocialfee.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textTotalsocialfee.Properties.DisplayFormat.FormatString = "n2"
        Me.textTotalsocialfee.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.textTotalsocialfee.Properties.Mask.EditMask = "c"
        Me.textTotalsocialfee.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textTotalsocialfee.Properties.ReadOnly = True
        Me.textTotalsocialfee.Size = New System.Drawing.Size(146, 25)
        Me.textTotalsocialfee.TabIndex = 135
        Me.textTotalsocialfee.TabStop = False
        '
        'LabelControl135
        '
        Me.LabelControl135.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl135.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl135.Appearance.Options.UseFont = True
        Me.LabelControl135.Appearance.Options.UseForeColor = True
        Me.LabelControl135.Location = New System.Drawing.Point(19, 215)
        Me.LabelControl135.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl135.Name = "LabelControl135"
        Me.LabelControl135.Size = New System.Drawing.Size(127, 16)
        Me.LabelControl135.TabIndex = 134
        Me.LabelControl135.Text = "Administration Fee"
        '
        'TextTotalAdminfee
        '
        Me.TextTotalAdminfee.Location = New System.Drawing.Point(152, 215)
        Me.TextTotalAdminfee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextTotalAdminfee.Name = "TextTotalAdminfee"
        Me.TextTotalAdminfee.Properties.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.TextTotalAdminfee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTotalAdminfee.Properties.Appearance.Options.UseBackColor = True
        Me.TextTotalAdminfee.Properties.Appearance.Options.UseFont = True
        Me.TextTotalAdminfee.Properties.Appearance.Options.UseTextOptions = True
        Me.TextTotalAdminfee.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextTotalAdminfee.Properties.DisplayFormat.FormatString = "n2"
        Me.TextTotalAdminfee.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.TextTotalAdminfee.Properties.Mask.EditMask = "c"
        Me.TextTotalAdminfee.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextTotalAdminfee.Properties.ReadOnly = True
        Me.TextTotalAdminfee.Size = New System.Drawing.Size(146, 25)
        Me.TextTotalAdminfee.TabIndex = 136
        Me.TextTotalAdminfee.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.textentryratio)
        Me.GroupBox9.Controls.Add(Me.LabelControl99)
        Me.GroupBox9.Controls.Add(Me.LabelControl100)
        Me.GroupBox9.Controls.Add(Me.textbzratio)
        Me.GroupBox9.Controls.Add(Me.LabelControl210)
        Me.GroupBox9.Controls.Add(Me.texttotalcif)
        Me.GroupBox9.Controls.Add(Me.texttotalweight)
        Me.GroupBox9.Controls.Add(Me.LabelControl211)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Black
        Me.GroupBox9.Location = New System.Drawing.Point(5, 213)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox9.Size = New System.Drawing.Size(308, 135)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Worksheet Values"
        '
        'textentryratio
        '
        Me.textentryratio.Location = New System.Drawing.Point(152, 25)
        Me.textentryratio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentryratio.Name = "textentryratio"
        Me.textentryratio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentryratio.Properties.Appearance.Options.UseFont = True
        Me.textentryratio.Properties.Appearance.Options.UseTextOptions = True
        Me.textentryratio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textentryratio.Properties.ReadOnly = True
        Me.textentryratio.Size = New System.Drawing.Size(150, 23)
        Me.textentryratio.StyleController = Me.StyleController1
        Me.textentryratio.TabIndex = 118
        Me.textentryratio.TabStop = False
        Me.textentryratio.ToolTip = "Name of the list port before arrival into this country - double Click to load Sea" & _
            "rch Grid"
        '
        'LabelControl99
        '
        Me.LabelControl99.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl99.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl99.Appearance.Options.UseFont = True
        Me.LabelControl99.Appearance.Options.UseForeColor = True
        Me.LabelControl99.Enabled = False
        Me.LabelControl99.Location = New System.Drawing.Point(19, 25)
        Me.LabelControl99.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl99.Name = "LabelControl99"
        Me.LabelControl99.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl99.TabIndex = 117
        Me.LabelControl99.Text = "Entry Ratio"
        '
        'LabelControl100
        '
        Me.LabelControl100.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl100.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl100.Appearance.Options.UseFont = True
        Me.LabelControl100.Appearance.Options.UseForeColor = True
        Me.LabelControl100.Enabled = False
        Me.LabelControl100.Location = New System.Drawing.Point(19, 50)
        Me.LabelControl100.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl100.Name = "LabelControl100"
        Me.LabelControl100.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl100.TabIndex = 119
        Me.LabelControl100.Text = "Local Ratio"
        '
        'textbzratio
        '
        Me.textbzratio.Location = New System.Drawing.Point(152, 50)
        Me.textbzratio.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textbzratio.Name = "textbzratio"
        Me.textbzratio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbzratio.Properties.Appearance.Options.UseFont = True
        Me.textbzratio.Properties.Appearance.Options.UseTextOptions = True
        Me.textbzratio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textbzratio.Properties.ReadOnly = True
        Me.textbzratio.Size = New System.Drawing.Size(150, 23)
        Me.textbzratio.StyleController = Me.StyleController1
        Me.textbzratio.TabIndex = 120
        Me.textbzratio.TabStop = False
        Me.textbzratio.ToolTip = "Name of the list port before arrival into this country - double Click to load Sea" & _
            "rch Grid"
        '
        'LabelControl210
        '
        Me.LabelControl210.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl210.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl210.Appearance.Options.UseFont = True
        Me.LabelControl210.Appearance.Options.UseForeColor = True
        Me.LabelControl210.Enabled = False
        Me.LabelControl210.Location = New System.Drawing.Point(19, 75)
        Me.LabelControl210.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl210.Name = "LabelControl210"
        Me.LabelControl210.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl210.TabIndex = 151
        Me.LabelControl210.Text = "CIF Value"
        '
        'texttotalcif
        '
        Me.texttotalcif.Location = New System.Drawing.Point(152, 75)
        Me.texttotalcif.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotalcif.Name = "texttotalcif"
        Me.texttotalcif.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttotalcif.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.texttotalcif.Properties.Appearance.Options.UseFont = True
        Me.texttotalcif.Properties.Appearance.Options.UseForeColor = True
        Me.texttotalcif.Properties.Appearance.Options.UseTextOptions = True
        Me.texttotalcif.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texttotalcif.Properties.DisplayFormat.FormatString = "n2"
        Me.texttotalcif.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.texttotalcif.Properties.Mask.EditMask = "c"
        Me.texttotalcif.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texttotalcif.Properties.ReadOnly = True
        Me.texttotalcif.Size = New System.Drawing.Size(150, 25)
        Me.texttotalcif.StyleController = Me.StyleController1
        Me.texttotalcif.TabIndex = 150
        Me.texttotalcif.TabStop = False
        '
        'texttotalweight
        '
        Me.texttotalweight.EditValue = "0"
        Me.texttotalweight.Location = New System.Drawing.Point(152, 102)
        Me.texttotalweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotalweight.Name = "texttotalweight"
        Me.texttotalweight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttotalweight.Properties.Appearance.Options.UseFont = True
        Me.texttotalweight.Properties.Appearance.Options.UseTextOptions = True
        Me.texttotalweight.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.texttotalweight.Properties.DisplayFormat.FormatString = "n2"
        Me.texttotalweight.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.texttotalweight.Properties.Mask.EditMask = "n2"
        Me.texttotalweight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texttotalweight.Properties.ReadOnly = True
        Me.texttotalweight.Size = New System.Drawing.Size(150, 25)
        Me.texttotalweight.StyleController = Me.StyleController1
        Me.texttotalweight.TabIndex = 152
        Me.texttotalweight.TabStop = False
        '
        'LabelControl211
        '
        Me.LabelControl211.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl211.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl211.Appearance.Options.UseFont = True
        Me.LabelControl211.Appearance.Options.UseForeColor = True
        Me.LabelControl211.Enabled = False
        Me.LabelControl211.Location = New System.Drawing.Point(19, 102)
        Me.LabelControl211.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl211.Name = "LabelControl211"
        Me.LabelControl211.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl211.TabIndex = 153
        Me.LabelControl211.Text = "Gross Wt."
        '
        'GroupBox14
        '
        Me.GroupBox14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox14.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GroupBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GroupBox14.Controls.Add(Me.texttotal_weight)
        Me.GroupBox14.Controls.Add(Me.textcontainercount)
        Me.GroupBox14.Controls.Add(Me.LabelControl278)
        Me.GroupBox14.Controls.Add(Me.texttotal_packages)
        Me.GroupBox14.Controls.Add(Me.LabelControl277)
        Me.GroupBox14.Controls.Add(Me.LabelControl276)
        Me.GroupBox14.Controls.Add(Me.LabelControl275)
        Me.GroupBox14.Controls.Add(Me.lookupfreights)
        Me.GroupBox14.Controls.Add(Me.LabelControl274)
        Me.GroupBox14.Controls.Add(Me.lookuptypes)
        Me.GroupBox14.Controls.Add(Me.LabelControl273)
        Me.GroupBox14.Controls.Add(Me.lookupnatures)
        Me.GroupBox14.Controls.Add(Me.textprefix_sequence)
        Me.GroupBox14.Controls.Add(Me.textprefix)
        Me.GroupBox14.Controls.Add(Me.LabelControl272)
        Me.GroupBox14.Controls.Add(Me.DateDeparted)
        Me.GroupBox14.Controls.Add(Me.LabelControl271)
        Me.GroupBox14.Controls.Add(Me.textvoyage)
        Me.GroupBox14.Controls.Add(Me.LabelControl208)
        Me.GroupBox14.Controls.Add(Me.dateactualdropoff)
        Me.GroupBox14.Controls.Add(Me.LabelControl207)
        Me.GroupBox14.Controls.Add(Me.LabelControl202)
        Me.GroupBox14.Controls.Add(Me.TextConsignment)
        Me.GroupBox14.Controls.Add(Me.LabelControl98)
        Me.GroupBox14.Controls.Add(Me.textstatus)
        Me.GroupBox14.Controls.Add(Me.textdescription)
        Me.GroupBox14.Controls.Add(Me.textlossrate)
        Me.GroupBox14.Controls.Add(Me.LabelControl102)
        Me.GroupBox14.Controls.Add(Me.textInvoice_number)
        Me.GroupBox14.Controls.Add(Me.dtDocument_received)
        Me.GroupBox14.Controls.Add(Me.LabelControl9)
        Me.GroupBox14.Controls.Add(Me.LabelControl7)
        Me.GroupBox14.Controls.Add(Me.LabelControl78)
        Me.GroupBox14.Controls.Add(Me.dt_duedate)
        Me.GroupBox14.Controls.Add(Me.textdocumentnumber)
        Me.GroupBox14.Controls.Add(Me.LabelControl81)
        Me.GroupBox14.Controls.Add(Me.btnviewlist)
        Me.GroupBox14.Controls.Add(Me.textreference_number)
        Me.GroupBox14.Controls.Add(Me.LabelControl80)
        Me.GroupBox14.Controls.Add(Me.cbo_cat_documenttype)
        Me.GroupBox14.Controls.Add(Me.dtInvoice_date)
        Me.GroupBox14.Controls.Add(Me.LabelControl79)
        Me.GroupBox14.Controls.Add(Me.LabelControl5)
        Me.GroupBox14.Controls.Add(Me.textcontainer)
        Me.GroupBox14.Controls.Add(Me.LabelControl8)
        Me.GroupBox14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.Black
        Me.GroupBox14.Location = New System.Drawing.Point(3, 439)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox14.Size = New System.Drawing.Size(1023, 456)
        Me.GroupBox14.TabIndex = 2
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "In House Tracking Information and Documentation"
        '
        'texttotal_weight
        '
        Me.texttotal_weight.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.texttotal_weight.Location = New System.Drawing.Point(745, 123)
        Me.texttotal_weight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotal_weight.Name = "texttotal_weight"
        Me.texttotal_weight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttotal_weight.Properties.Appearance.Options.UseFont = True
        Me.texttotal_weight.Properties.Mask.EditMask = "f"
        Me.texttotal_weight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texttotal_weight.Size = New System.Drawing.Size(99, 25)
        Me.texttotal_weight.StyleController = Me.StyleController1
        Me.texttotal_weight.TabIndex = 17
        ConditionValidationRule29.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule29.ErrorText = "This value is not valid"
        Me.DxValidationProvider3.SetValidationRule(Me.texttotal_weight, ConditionValidationRule29)
        '
        'textcontainercount
        '
        Me.textcontainercount.EnterMoveNextControl = True
        Me.textcontainercount.Location = New System.Drawing.Point(745, 175)
        Me.textcontainercount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcontainercount.Name = "textcontainercount"
        Me.textcontainercount.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.textcontainercount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcontainercount.Properties.Appearance.Options.UseBackColor = True
        Me.textcontainercount.Properties.Appearance.Options.UseFont = True
        Me.textcontainercount.Properties.Mask.EditMask = "n0"
        Me.textcontainercount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textcontainercount.Properties.MaxLength = 2
        Me.textcontainercount.Size = New System.Drawing.Size(99, 23)
        Me.textcontainercount.StyleController = Me.StyleController1
        Me.textcontainercount.TabIndex = 19
        Me.textcontainercount.ToolTip = "Container Count"
        '
        'LabelControl278
        '
        Me.LabelControl278.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl278.Appearance.Options.UseFont = True
        Me.LabelControl278.Location = New System.Drawing.Point(639, 172)
        Me.LabelControl278.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl278.Name = "LabelControl278"
        Me.LabelControl278.Size = New System.Drawing.Size(102, 16)
        Me.LabelControl278.TabIndex = 229
        Me.LabelControl278.Text = "# of Containers"
        '
        'texttotal_packages
        '
        Me.texttotal_packages.EnterMoveNextControl = True
        Me.texttotal_packages.Location = New System.Drawing.Point(745, 150)
        Me.texttotal_packages.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttotal_packages.Name = "texttotal_packages"
        Me.texttotal_packages.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.texttotal_packages.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttotal_packages.Properties.Appearance.Options.UseBackColor = True
        Me.texttotal_packages.Properties.Appearance.Options.UseFont = True
        Me.texttotal_packages.Properties.Mask.EditMask = "f"
        Me.texttotal_packages.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texttotal_packages.Properties.MaxLength = 6
        Me.texttotal_packages.Size = New System.Drawing.Size(99, 23)
        Me.texttotal_packages.StyleController = Me.StyleController1
        Me.texttotal_packages.TabIndex = 18
        Me.texttotal_packages.ToolTip = "Total packages declared on shipment document"
        ConditionValidationRule30.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.Greater
        ConditionValidationRule30.ErrorText = "This value is not valid"
        ConditionValidationRule30.Value1 = "0"
        Me.DxValidationProvider2.SetValidationRule(Me.texttotal_packages, ConditionValidationRule30)
        '
        'LabelControl277
        '
        Me.LabelControl277.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl277.Appearance.Options.UseFont = True
        Me.LabelControl277.Location = New System.Drawing.Point(639, 150)
        Me.LabelControl277.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl277.Name = "LabelControl277"
        Me.LabelControl277.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl277.TabIndex = 227
        Me.LabelControl277.Text = "Ttl Pkgs"
        '
        'LabelControl276
        '
        Me.LabelControl276.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl276.Appearance.Options.UseFont = True
        Me.LabelControl276.Location = New System.Drawing.Point(639, 126)
        Me.LabelControl276.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl276.Name = "LabelControl276"
        Me.LabelControl276.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl276.TabIndex = 225
        Me.LabelControl276.Text = "Ttl Wgt (Lbs)"
        '
        'LabelControl275
        '
        Me.LabelControl275.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl275.Appearance.Options.UseFont = True
        Me.LabelControl275.Location = New System.Drawing.Point(255, 175)
        Me.LabelControl275.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl275.Name = "LabelControl275"
        Me.LabelControl275.Size = New System.Drawing.Size(112, 16)
        Me.LabelControl275.TabIndex = 224
        Me.LabelControl275.Text = "Freight Indicator"
        '
        'lookupfreights
        '
        Me.lookupfreights.EnterMoveNextControl = True
        Me.lookupfreights.Location = New System.Drawing.Point(377, 175)
        Me.lookupfreights.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupfreights.Name = "lookupfreights"
        Me.lookupfreights.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupfreights.Properties.Appearance.Options.UseFont = True
        Me.lookupfreights.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupfreights.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("freight_code", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Freight Indicator", 200)})
        Me.lookupfreights.Properties.NullText = ""
        Me.lookupfreights.Size = New System.Drawing.Size(231, 23)
        Me.lookupfreights.StyleController = Me.StyleController1
        Me.lookupfreights.TabIndex = 13
        Me.lookupfreights.ToolTip = "Freight Indicator"
        ConditionValidationRule31.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule31.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.lookupfreights, ConditionValidationRule31)
        '
        'LabelControl274
        '
        Me.LabelControl274.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl274.Appearance.Options.UseFont = True
        Me.LabelControl274.Location = New System.Drawing.Point(639, 50)
        Me.LabelControl274.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl274.Name = "LabelControl274"
        Me.LabelControl274.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl274.TabIndex = 222
        Me.LabelControl274.Text = "Waybill Type"
        '
        'lookuptypes
        '
        Me.lookuptypes.EnterMoveNextControl = True
        Me.lookuptypes.Location = New System.Drawing.Point(745, 50)
        Me.lookuptypes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookuptypes.Name = "lookuptypes"
        Me.lookuptypes.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookuptypes.Properties.Appearance.Options.UseFont = True
        Me.lookuptypes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookuptypes.Properties.NullText = ""
        Me.lookuptypes.Size = New System.Drawing.Size(264, 23)
        Me.lookuptypes.StyleController = Me.StyleController1
        Me.lookuptypes.TabIndex = 15
        Me.lookuptypes.ToolTip = "Type  of Waybill"
        ConditionValidationRule32.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule32.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.lookuptypes, ConditionValidationRule32)
        '
        'LabelControl273
        '
        Me.LabelControl273.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl273.Appearance.Options.UseFont = True
        Me.LabelControl273.Location = New System.Drawing.Point(639, 25)
        Me.LabelControl273.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl273.Name = "LabelControl273"
        Me.LabelControl273.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl273.TabIndex = 220
        Me.LabelControl273.Text = "Waybill Nat."
        '
        'lookupnatures
        '
        Me.lookupnatures.EnterMoveNextControl = True
        Me.lookupnatures.Location = New System.Drawing.Point(745, 25)
        Me.lookupnatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupnatures.Name = "lookupnatures"
        Me.lookupnatures.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupnatures.Properties.Appearance.Options.UseFont = True
        Me.lookupnatures.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupnatures.Properties.NullText = ""
        Me.lookupnatures.Size = New System.Drawing.Size(264, 23)
        Me.lookupnatures.StyleController = Me.StyleController1
        Me.lookupnatures.TabIndex = 14
        Me.lookupnatures.ToolTip = "Nature of Waybill"
        ConditionValidationRule33.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule33.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.lookupnatures, ConditionValidationRule33)
        '
        'textprefix_sequence
        '
        Me.textprefix_sequence.EnterMoveNextControl = True
        Me.textprefix_sequence.Location = New System.Drawing.Point(845, 75)
        Me.textprefix_sequence.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textprefix_sequence.Name = "textprefix_sequence"
        Me.textprefix_sequence.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.textprefix_sequence.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textprefix_sequence.Properties.Appearance.Options.UseBackColor = True
        Me.textprefix_sequence.Properties.Appearance.Options.UseFont = True
        Me.textprefix_sequence.Properties.Mask.EditMask = "n0"
        Me.textprefix_sequence.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textprefix_sequence.Properties.MaxLength = 100
        Me.textprefix_sequence.Size = New System.Drawing.Size(42, 23)
        Me.textprefix_sequence.StyleController = Me.StyleController1
        Me.textprefix_sequence.TabIndex = 17
        Me.textprefix_sequence.ToolTip = "Starting sequence of Waybills"
        '
        'textprefix
        '
        Me.textprefix.EnterMoveNextControl = True
        Me.textprefix.Location = New System.Drawing.Point(745, 75)
        Me.textprefix.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textprefix.Name = "textprefix"
        Me.textprefix.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.textprefix.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textprefix.Properties.Appearance.Options.UseBackColor = True
        Me.textprefix.Properties.Appearance.Options.UseFont = True
        Me.textprefix.Properties.MaxLength = 100
        Me.textprefix.Size = New System.Drawing.Size(99, 23)
        Me.textprefix.StyleController = Me.StyleController1
        Me.textprefix.TabIndex = 16
        Me.textprefix.ToolTip = "Predefined Waybill Prefix"
        '
        'LabelControl272
        '
        Me.LabelControl272.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl272.Appearance.Options.UseFont = True
        Me.LabelControl272.Location = New System.Drawing.Point(639, 75)
        Me.LabelControl272.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl272.Name = "LabelControl272"
        Me.LabelControl272.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl272.TabIndex = 216
        Me.LabelControl272.Text = "Prefix / #"
        '
        'DateDeparted
        '
        Me.DateDeparted.EditValue = Nothing
        Me.DateDeparted.EnterMoveNextControl = True
        Me.DateDeparted.Location = New System.Drawing.Point(97, 126)
        Me.DateDeparted.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateDeparted.Name = "DateDeparted"
        Me.DateDeparted.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateDeparted.Properties.Appearance.Options.UseFont = True
        Me.DateDeparted.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateDeparted.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateDeparted.Size = New System.Drawing.Size(132, 23)
        Me.DateDeparted.StyleController = Me.StyleController1
        Me.DateDeparted.TabIndex = 4
        Me.DateDeparted.ToolTip = "Date of Departure of Vessel from last port"
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.DateDeparted, ConditionValidationRule1)
        '
        'LabelControl271
        '
        Me.LabelControl271.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl271.Appearance.Options.UseFont = True
        Me.LabelControl271.Location = New System.Drawing.Point(20, 126)
        Me.LabelControl271.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl271.Name = "LabelControl271"
        Me.LabelControl271.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl271.TabIndex = 215
        Me.LabelControl271.Text = "Date Dept."
        '
        'textvoyage
        '
        Me.textvoyage.EnterMoveNextControl = True
        Me.textvoyage.Location = New System.Drawing.Point(377, 25)
        Me.textvoyage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvoyage.Name = "textvoyage"
        Me.textvoyage.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.textvoyage.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvoyage.Properties.Appearance.Options.UseBackColor = True
        Me.textvoyage.Properties.Appearance.Options.UseFont = True
        Me.textvoyage.Properties.MaxLength = 25
        Me.textvoyage.Size = New System.Drawing.Size(174, 23)
        Me.textvoyage.StyleController = Me.StyleController1
        Me.textvoyage.TabIndex = 7
        Me.textvoyage.ToolTip = "Voyage Number"
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.textvoyage, ConditionValidationRule2)
        '
        'LabelControl208
        '
        Me.LabelControl208.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl208.Appearance.Options.UseFont = True
        Me.LabelControl208.Location = New System.Drawing.Point(255, 25)
        Me.LabelControl208.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl208.Name = "LabelControl208"
        Me.LabelControl208.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl208.TabIndex = 212
        Me.LabelControl208.Text = "Voyage #"
        '
        'dateactualdropoff
        '
        Me.dateactualdropoff.EditValue = Nothing
        Me.dateactualdropoff.EnterMoveNextControl = True
        Me.dateactualdropoff.Location = New System.Drawing.Point(97, 175)
        Me.dateactualdropoff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dateactualdropoff.Name = "dateactualdropoff"
        Me.dateactualdropoff.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateactualdropoff.Properties.Appearance.Options.UseFont = True
        Me.dateactualdropoff.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateactualdropoff.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateactualdropoff.Size = New System.Drawing.Size(132, 23)
        Me.dateactualdropoff.StyleController = Me.StyleController1
        Me.dateactualdropoff.TabIndex = 6
        Me.dateactualdropoff.ToolTip = "Date when entry was submitted to Customs"
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.dateactualdropoff, ConditionValidationRule3)
    End Sub

End Class
