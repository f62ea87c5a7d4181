Partial Class FormWarehouseManager
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim ConditionValidationRule17 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule18 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule10 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule12 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule13 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule14 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule15 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule16 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule22 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule23 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        '
        'LabelControl19
        '
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl19.TabIndex = 213
        Me.LabelControl19.Text = "Inv. Date"
        '
        'texteccode
        '
        Me.texteccode.EnterMoveNextControl = True
        Me.texteccode.Location = New System.Drawing.Point(619, 331)
        Me.texteccode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texteccode.Name = "texteccode"
        Me.texteccode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texteccode.Properties.Appearance.Options.UseFont = True
        Me.texteccode.Properties.Mask.EditMask = "n3"
        Me.texteccode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.texteccode.Properties.ReadOnly = True
        Me.texteccode.Size = New System.Drawing.Size(52, 23)
        Me.texteccode.StyleController = Me.StyleController1
        Me.texteccode.TabIndex = 22
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(519, 337)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl18.TabIndex = 211
        Me.LabelControl18.Text = "Exemp. Code"
        '
        'textcalculationmode
        '
        Me.textcalculationmode.EnterMoveNextControl = True
        Me.textcalculationmode.Location = New System.Drawing.Point(484, 331)
        Me.textcalculationmode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcalculationmode.Name = "textcalculationmode"
        Me.textcalculationmode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcalculationmode.Properties.Appearance.Options.UseFont = True
        Me.textcalculationmode.Properties.Mask.EditMask = "n3"
        Me.textcalculationmode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textcalculationmode.Properties.ReadOnly = True
        Me.textcalculationmode.Size = New System.Drawing.Size(27, 23)
        Me.textcalculationmode.StyleController = Me.StyleController1
        Me.textcalculationmode.TabIndex = 30
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textcalculationmode, ConditionValidationRule17)
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(386, 337)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl17.TabIndex = 209
        Me.LabelControl17.Text = "Calc. Mode"
        '
        'textfreightcharges
        '
        Me.textfreightcharges.EnterMoveNextControl = True
        Me.textfreightcharges.Location = New System.Drawing.Point(484, 210)
        Me.textfreightcharges.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textfreightcharges.Name = "textfreightcharges"
        Me.textfreightcharges.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textfreightcharges.Properties.Appearance.Options.UseFont = True
        Me.textfreightcharges.Properties.Mask.EditMask = "c"
        Me.textfreightcharges.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textfreightcharges.Properties.ReadOnly = True
        Me.textfreightcharges.Size = New System.Drawing.Size(188, 23)
        Me.textfreightcharges.StyleController = Me.StyleController1
        Me.textfreightcharges.TabIndex = 26
        Me.textfreightcharges.TabStop = False
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule18.ErrorText = "This value is not valid"
        ConditionValidationRule18.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textfreightcharges, ConditionValidationRule18)
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(386, 219)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl16.TabIndex = 208
        Me.LabelControl16.Text = "Freight"
        '
        'textlicencenumber
        '
        Me.textlicencenumber.EnterMoveNextControl = True
        Me.textlicencenumber.Location = New System.Drawing.Point(170, 310)
        Me.textlicencenumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textlicencenumber.Name = "textlicencenumber"
        Me.textlicencenumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textlicencenumber.Properties.Appearance.Options.UseFont = True
        Me.textlicencenumber.Properties.Mask.EditMask = "n3"
        Me.textlicencenumber.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textlicencenumber.Properties.ReadOnly = True
        Me.textlicencenumber.Size = New System.Drawing.Size(196, 23)
        Me.textlicencenumber.StyleController = Me.StyleController1
        Me.textlicencenumber.TabIndex = 29
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(13, 314)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl15.TabIndex = 206
        Me.LabelControl15.Text = "Lic. #"
        '
        'textinvoicepage
        '
        Me.textinvoicepage.EnterMoveNextControl = True
        Me.textinvoicepage.Location = New System.Drawing.Point(323, 193)
        Me.textinvoicepage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textinvoicepage.Name = "textinvoicepage"
        Me.textinvoicepage.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textinvoicepage.Properties.Appearance.Options.UseFont = True
        Me.textinvoicepage.Properties.Mask.EditMask = "n0"
        Me.textinvoicepage.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textinvoicepage.Properties.MaxLength = 25
        Me.textinvoicepage.Properties.ReadOnly = True
        Me.textinvoicepage.Size = New System.Drawing.Size(44, 23)
        Me.textinvoicepage.StyleController = Me.StyleController1
        Me.textinvoicepage.TabIndex = 33
        Me.textinvoicepage.TabStop = False
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textinvoicepage, ConditionValidationRule4)
        '
        'textinvoicenumber
        '
        Me.textinvoicenumber.EnterMoveNextControl = True
        Me.textinvoicenumber.Location = New System.Drawing.Point(170, 192)
        Me.textinvoicenumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textinvoicenumber.Name = "textinvoicenumber"
        Me.textinvoicenumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textinvoicenumber.Properties.Appearance.Options.UseFont = True
        Me.textinvoicenumber.Properties.MaxLength = 25
        Me.textinvoicenumber.Properties.ReadOnly = True
        Me.textinvoicenumber.Size = New System.Drawing.Size(146, 23)
        Me.textinvoicenumber.StyleController = Me.StyleController1
        Me.textinvoicenumber.TabIndex = 31
        Me.textinvoicenumber.TabStop = False
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textinvoicenumber, ConditionValidationRule5)
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(13, 198)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl14.TabIndex = 203
        Me.LabelControl14.Text = "Inv. Number"
        '
        'textentrygroup
        '
        Me.textentrygroup.EnterMoveNextControl = True
        Me.textentrygroup.Location = New System.Drawing.Point(1117, 44)
        Me.textentrygroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentrygroup.Name = "textentrygroup"
        Me.textentrygroup.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentrygroup.Properties.Appearance.Options.UseFont = True
        Me.textentrygroup.Properties.Mask.EditMask = "n0"
        Me.textentrygroup.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textentrygroup.Properties.Mask.SaveLiteral = False
        Me.textentrygroup.Properties.ReadOnly = True
        Me.textentrygroup.Size = New System.Drawing.Size(61, 23)
        Me.textentrygroup.StyleController = Me.StyleController1
        Me.textentrygroup.TabIndex = 6
        Me.textentrygroup.TabStop = False
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(1008, 17)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl13.TabIndex = 201
        Me.LabelControl13.Text = "/Group"
        '
        'textentrycode
        '
        Me.textentrycode.EnterMoveNextControl = True
        Me.textentrycode.Location = New System.Drawing.Point(1060, 12)
        Me.textentrycode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentrycode.Name = "textentrycode"
        Me.textentrycode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentrycode.Properties.Appearance.Options.UseFont = True
        Me.textentrycode.Properties.Mask.EditMask = "n0"
        Me.textentrycode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textentrycode.Properties.ReadOnly = True
        Me.textentrycode.Size = New System.Drawing.Size(51, 23)
        Me.textentrycode.StyleController = Me.StyleController1
        Me.textentrycode.TabIndex = 4
        Me.textentrycode.TabStop = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(941, 17)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl12.TabIndex = 199
        Me.LabelControl12.Text = "Entry Part"
        '
        'lookupprocedures
        '
        Me.lookupprocedures.EnterMoveNextControl = True
        Me.lookupprocedures.Location = New System.Drawing.Point(588, 98)
        Me.lookupprocedures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupprocedures.Name = "lookupprocedures"
        Me.lookupprocedures.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupprocedures.Properties.Appearance.Options.UseFont = True
        Me.lookupprocedures.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupprocedures.Properties.NullText = ""
        Me.lookupprocedures.Properties.ReadOnly = True
        Me.lookupprocedures.Size = New System.Drawing.Size(84, 23)
        Me.lookupprocedures.StyleController = Me.StyleController1
        Me.lookupprocedures.TabIndex = 18
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.lookupprocedures, ConditionValidationRule9)
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(596, 79)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl11.TabIndex = 196
        Me.LabelControl11.Text = "Procedure"
        '
        'lookupcpc
        '
        Me.lookupcpc.EnterMoveNextControl = True
        Me.lookupcpc.Location = New System.Drawing.Point(484, 98)
        Me.lookupcpc.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupcpc.Name = "lookupcpc"
        Me.lookupcpc.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupcpc.Properties.Appearance.Options.UseFont = True
        Me.lookupcpc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupcpc.Properties.NullText = ""
        Me.lookupcpc.Properties.ReadOnly = True
        Me.lookupcpc.Size = New System.Drawing.Size(90, 23)
        Me.lookupcpc.StyleController = Me.StyleController1
        Me.lookupcpc.TabIndex = 17
        ConditionValidationRule10.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule10.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.lookupcpc, ConditionValidationRule10)
        '
        'lookupregimes
        '
        Me.lookupregimes.EnterMoveNextControl = True
        Me.lookupregimes.Location = New System.Drawing.Point(386, 98)
        Me.lookupregimes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupregimes.Name = "lookupregimes"
        Me.lookupregimes.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupregimes.Properties.Appearance.Options.UseFont = True
        Me.lookupregimes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupregimes.Properties.NullText = ""
        Me.lookupregimes.Properties.ReadOnly = True
        Me.lookupregimes.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.lookupregimes.Size = New System.Drawing.Size(91, 23)
        Me.lookupregimes.StyleController = Me.StyleController1
        Me.lookupregimes.TabIndex = 16
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.lookupregimes, ConditionValidationRule12)
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(387, 81)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl10.TabIndex = 194
        Me.LabelControl10.Text = "Regime"
        '
        'textdiscount
        '
        Me.textdiscount.EnterMoveNextControl = True
        Me.textdiscount.Location = New System.Drawing.Point(484, 182)
        Me.textdiscount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdiscount.Name = "textdiscount"
        Me.textdiscount.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdiscount.Properties.Appearance.Options.UseFont = True
        Me.textdiscount.Properties.Mask.EditMask = "c"
        Me.textdiscount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textdiscount.Properties.ReadOnly = True
        Me.textdiscount.Size = New System.Drawing.Size(188, 23)
        Me.textdiscount.StyleController = Me.StyleController1
        Me.textdiscount.TabIndex = 25
        Me.textdiscount.TabStop = False
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule13.ErrorText = "This value is not valid"
        ConditionValidationRule13.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textdiscount, ConditionValidationRule13)
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(386, 187)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl8.TabIndex = 192
        Me.LabelControl8.Text = "Discount"
        '
        'textadditionalcharges
        '
        Me.textadditionalcharges.EnterMoveNextControl = True
        Me.textadditionalcharges.Location = New System.Drawing.Point(484, 153)
        Me.textadditionalcharges.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textadditionalcharges.Name = "textadditionalcharges"
        Me.textadditionalcharges.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textadditionalcharges.Properties.Appearance.Options.UseFont = True
        Me.textadditionalcharges.Properties.Mask.EditMask = "c"
        Me.textadditionalcharges.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textadditionalcharges.Properties.ReadOnly = True
        Me.textadditionalcharges.Size = New System.Drawing.Size(188, 23)
        Me.textadditionalcharges.StyleController = Me.StyleController1
        Me.textadditionalcharges.TabIndex = 24
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule14.ErrorText = "This value is not valid"
        ConditionValidationRule14.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textadditionalcharges, ConditionValidationRule14)
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(386, 158)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl9.TabIndex = 191
        Me.LabelControl9.Text = "Addl. Ch."
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(13, 432)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(96, 16)
        Me.LabelControl3.TabIndex = 188
        Me.LabelControl3.Text = "Package Type"
        '
        'lookupcountry
        '
        Me.lookupcountry.EnterMoveNextControl = True
        Me.lookupcountry.Location = New System.Drawing.Point(170, 133)
        Me.lookupcountry.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupcountry.Name = "lookupcountry"
        Me.lookupcountry.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupcountry.Properties.Appearance.Options.UseFont = True
        Me.lookupcountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupcountry.Properties.NullText = ""
        Me.lookupcountry.Properties.ReadOnly = True
        Me.lookupcountry.Size = New System.Drawing.Size(195, 23)
        Me.lookupcountry.StyleController = Me.StyleController1
        Me.lookupcountry.TabIndex = 3
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "Country of Origin is required"
        Me.DxValidationProvider1.SetValidationRule(Me.lookupcountry, ConditionValidationRule15)
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(13, 142)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl7.TabIndex = 187
        Me.LabelControl7.Text = "Country / Origin"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(14, 111)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl6.TabIndex = 185
        Me.LabelControl6.Text = "Tariff No."
        '
        'texttariffnumber
        '
        Me.texttariffnumber.EnterMoveNextControl = True
        Me.texttariffnumber.Location = New System.Drawing.Point(170, 103)
        Me.texttariffnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttariffnumber.Name = "texttariffnumber"
        Me.texttariffnumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttariffnumber.Properties.Appearance.Options.UseFont = True
        Me.texttariffnumber.Properties.ReadOnly = True
        Me.texttariffnumber.Size = New System.Drawing.Size(195, 23)
        Me.texttariffnumber.StyleController = Me.StyleController1
        Me.texttariffnumber.TabIndex = 10
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "Tariff # is required for this item"
        Me.DxValidationProvider1.SetValidationRule(Me.texttariffnumber, ConditionValidationRule16)
        '
        'textassessmentdate
        '
        Me.textassessmentdate.EnterMoveNextControl = True
        Me.textassessmentdate.Location = New System.Drawing.Point(785, 70)
        Me.textassessmentdate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textassessmentdate.Name = "textassessmentdate"
        Me.textassessmentdate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textassessmentdate.Properties.Appearance.Options.UseFont = True
        Me.textassessmentdate.Properties.ReadOnly = True
        Me.textassessmentdate.Size = New System.Drawing.Size(146, 23)
        Me.textassessmentdate.StyleController = Me.StyleController1
        Me.textassessmentdate.TabIndex = 2
        Me.textassessmentdate.TabStop = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(701, 74)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(31, 16)
        Me.LabelControl5.TabIndex = 182
        Me.LabelControl5.Text = "Date"
        '
        'textassessmentnumber
        '
        Me.textassessmentnumber.EnterMoveNextControl = True
        Me.textassessmentnumber.Location = New System.Drawing.Point(785, 41)
        Me.textassessmentnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textassessmentnumber.Name = "textassessmentnumber"
        Me.textassessmentnumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textassessmentnumber.Properties.Appearance.Options.UseFont = True
        Me.textassessmentnumber.Properties.Appearance.Options.UseTextOptions = True
        Me.textassessmentnumber.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textassessmentnumber.Properties.ReadOnly = True
        Me.textassessmentnumber.Size = New System.Drawing.Size(146, 23)
        Me.textassessmentnumber.StyleController = Me.StyleController1
        Me.textassessmentnumber.TabIndex = 1
        Me.textassessmentnumber.TabStop = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(701, 47)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl4.TabIndex = 180
        Me.LabelControl4.Text = "Assmt. #"
        '
        'lookuppackages
        '
        Me.lookuppackages.EnterMoveNextControl = True
        Me.lookuppackages.Location = New System.Drawing.Point(170, 428)
        Me.lookuppackages.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookuppackages.Name = "lookuppackages"
        Me.lookuppackages.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookuppackages.Properties.Appearance.Options.UseFont = True
        Me.lookuppackages.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookuppackages.Properties.NullText = ""
        Me.lookuppackages.Properties.ReadOnly = True
        Me.lookuppackages.Size = New System.Drawing.Size(98, 23)
        Me.lookuppackages.StyleController = Me.StyleController1
        Me.lookuppackages.TabIndex = 9
        Me.lookuppackages.ToolTip = "Package Code"
        ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule22.ErrorText = "Please enter the type of Packaging"
        Me.DxValidationProvider1.SetValidationRule(Me.lookuppackages, ConditionValidationRule22)
        '
        'textentryno
        '
        Me.textentryno.EnterMoveNextControl = True
        Me.textentryno.Location = New System.Drawing.Point(785, 11)
        Me.textentryno.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentryno.Name = "textentryno"
        Me.textentryno.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentryno.Properties.Appearance.Options.UseFont = True
        Me.textentryno.Properties.Appearance.Options.UseTextOptions = True
        Me.textentryno.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textentryno.Properties.Mask.EditMask = "n0"
        Me.textentryno.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textentryno.Properties.ReadOnly = True
        Me.textentryno.Size = New System.Drawing.Size(146, 24)
        Me.textentryno.StyleController = Me.StyleController1
        Me.textentryno.TabIndex = 0
        Me.textentryno.TabStop = False
        ConditionValidationRule23.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule23.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.textentryno, ConditionValidationRule23)
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(699, 16)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl2.TabIndex = 175
        Me.LabelControl2.Text = "Entry No."
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl1.Appearance.Options.UseFont = True
    End Sub

End Class
