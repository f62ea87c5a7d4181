Partial Class FormWarehouseManager
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule8 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(13, 14)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl1.TabIndex = 173
        Me.LabelControl1.Text = "Item Name"
        '
        'textitemname
        '
        Me.textitemname.EnterMoveNextControl = True
        Me.textitemname.Location = New System.Drawing.Point(170, 9)
        Me.textitemname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textitemname.Name = "textitemname"
        Me.textitemname.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textitemname.Properties.Appearance.Options.UseFont = True
        Me.textitemname.Properties.MaxLength = 25
        Me.textitemname.Properties.ReadOnly = True
        Me.textitemname.Size = New System.Drawing.Size(502, 26)
        Me.textitemname.StyleController = Me.StyleController1
        Me.textitemname.TabIndex = 14
        Me.textitemname.TabStop = False
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "Name of this item is missing"
        Me.DxValidationProvider1.SetValidationRule(Me.textitemname, ConditionValidationRule6)
        '
        'textrrd
        '
        Me.textrrd.Location = New System.Drawing.Point(574, 496)
        Me.textrrd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrrd.Name = "textrrd"
        Me.textrrd.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrrd.Properties.Appearance.Options.UseFont = True
        Me.textrrd.Properties.Appearance.Options.UseTextOptions = True
        Me.textrrd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textrrd.Properties.Mask.EditMask = "c"
        Me.textrrd.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textrrd.Properties.ReadOnly = True
        Me.textrrd.Size = New System.Drawing.Size(96, 25)
        Me.textrrd.StyleController = Me.StyleController1
        Me.textrrd.TabIndex = 46
        Me.textrrd.TabStop = False
        '
        'textenvironmental
        '
        Me.textenvironmental.Location = New System.Drawing.Point(573, 458)
        Me.textenvironmental.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textenvironmental.Name = "textenvironmental"
        Me.textenvironmental.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textenvironmental.Properties.Appearance.Options.UseFont = True
        Me.textenvironmental.Properties.Appearance.Options.UseTextOptions = True
        Me.textenvironmental.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textenvironmental.Properties.Mask.EditMask = "c"
        Me.textenvironmental.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textenvironmental.Properties.ReadOnly = True
        Me.textenvironmental.Size = New System.Drawing.Size(96, 25)
        Me.textenvironmental.StyleController = Me.StyleController1
        Me.textenvironmental.TabIndex = 45
        Me.textenvironmental.TabStop = False
        '
        'textgst
        '
        Me.textgst.Location = New System.Drawing.Point(573, 427)
        Me.textgst.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgst.Name = "textgst"
        Me.textgst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgst.Properties.Appearance.Options.UseFont = True
        Me.textgst.Properties.Appearance.Options.UseTextOptions = True
        Me.textgst.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textgst.Properties.Mask.EditMask = "c"
        Me.textgst.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textgst.Properties.ReadOnly = True
        Me.textgst.Size = New System.Drawing.Size(96, 25)
        Me.textgst.StyleController = Me.StyleController1
        Me.textgst.TabIndex = 44
        Me.textgst.TabStop = False
        '
        'textimport
        '
        Me.textimport.Location = New System.Drawing.Point(573, 396)
        Me.textimport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textimport.Name = "textimport"
        Me.textimport.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textimport.Properties.Appearance.Options.UseFont = True
        Me.textimport.Properties.Appearance.Options.UseTextOptions = True
        Me.textimport.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textimport.Properties.Mask.EditMask = "c"
        Me.textimport.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textimport.Properties.ReadOnly = True
        Me.textimport.Size = New System.Drawing.Size(96, 25)
        Me.textimport.StyleController = Me.StyleController1
        Me.textimport.TabIndex = 43
        Me.textimport.TabStop = False
        '
        'LabelControl91
        '
        Me.LabelControl91.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl91.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl91.Appearance.Options.UseFont = True
        Me.LabelControl91.Appearance.Options.UseForeColor = True
        Me.LabelControl91.Location = New System.Drawing.Point(573, 374)
        Me.LabelControl91.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl91.TabIndex = 167
        Me.LabelControl91.Text = "Duties Payable"
        '
        'textrrdexemptrate
        '
        Me.textrrdexemptrate.EnterMoveNextControl = True
        Me.textrrdexemptrate.Location = New System.Drawing.Point(490, 496)
        Me.textrrdexemptrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrrdexemptrate.Name = "textrrdexemptrate"
        Me.textrrdexemptrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrrdexemptrate.Properties.Appearance.Options.UseFont = True
        Me.textrrdexemptrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textrrdexemptrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textrrdexemptrate.Properties.Mask.EditMask = "P"
        Me.textrrdexemptrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textrrdexemptrate.Properties.ReadOnly = True
        Me.textrrdexemptrate.Size = New System.Drawing.Size(77, 25)
        Me.textrrdexemptrate.StyleController = Me.StyleController1
        Me.textrrdexemptrate.TabIndex = 42
        Me.textrrdexemptrate.TabStop = False
        '
        'textetexemptrate
        '
        Me.textetexemptrate.EnterMoveNextControl = True
        Me.textetexemptrate.Location = New System.Drawing.Point(489, 458)
        Me.textetexemptrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textetexemptrate.Name = "textetexemptrate"
        Me.textetexemptrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textetexemptrate.Properties.Appearance.Options.UseFont = True
        Me.textetexemptrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textetexemptrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textetexemptrate.Properties.Mask.EditMask = "P"
        Me.textetexemptrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textetexemptrate.Properties.ReadOnly = True
        Me.textetexemptrate.Size = New System.Drawing.Size(77, 25)
        Me.textetexemptrate.StyleController = Me.StyleController1
        Me.textetexemptrate.TabIndex = 41
        Me.textetexemptrate.TabStop = False
        '
        'textgstexemptrate
        '
        Me.textgstexemptrate.EnterMoveNextControl = True
        Me.textgstexemptrate.Location = New System.Drawing.Point(489, 427)
        Me.textgstexemptrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgstexemptrate.Name = "textgstexemptrate"
        Me.textgstexemptrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgstexemptrate.Properties.Appearance.Options.UseFont = True
        Me.textgstexemptrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textgstexemptrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textgstexemptrate.Properties.Mask.EditMask = "P"
        Me.textgstexemptrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textgstexemptrate.Properties.ReadOnly = True
        Me.textgstexemptrate.Size = New System.Drawing.Size(77, 25)
        Me.textgstexemptrate.StyleController = Me.StyleController1
        Me.textgstexemptrate.TabIndex = 40
        Me.textgstexemptrate.TabStop = False
        '
        'textidexemptrate
        '
        Me.textidexemptrate.EnterMoveNextControl = True
        Me.textidexemptrate.Location = New System.Drawing.Point(489, 396)
        Me.textidexemptrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textidexemptrate.Name = "textidexemptrate"
        Me.textidexemptrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textidexemptrate.Properties.Appearance.Options.UseFont = True
        Me.textidexemptrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textidexemptrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textidexemptrate.Properties.Mask.EditMask = "P"
        Me.textidexemptrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textidexemptrate.Properties.ReadOnly = True
        Me.textidexemptrate.Size = New System.Drawing.Size(77, 25)
        Me.textidexemptrate.StyleController = Me.StyleController1
        Me.textidexemptrate.TabIndex = 39
        Me.textidexemptrate.TabStop = False
        '
        'LabelControl75
        '
        Me.LabelControl75.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl75.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl75.Appearance.Options.UseFont = True
        Me.LabelControl75.Appearance.Options.UseForeColor = True
        Me.LabelControl75.Location = New System.Drawing.Point(489, 374)
        Me.LabelControl75.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl75.TabIndex = 166
        Me.LabelControl75.Text = "%Exmp."
        '
        'textrrdrate
        '
        Me.textrrdrate.Location = New System.Drawing.Point(430, 497)
        Me.textrrdrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrrdrate.Name = "textrrdrate"
        Me.textrrdrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrrdrate.Properties.Appearance.Options.UseFont = True
        Me.textrrdrate.Properties.ReadOnly = True
        Me.textrrdrate.Size = New System.Drawing.Size(52, 25)
        Me.textrrdrate.StyleController = Me.StyleController1
        Me.textrrdrate.TabIndex = 38
        Me.textrrdrate.TabStop = False
        '
        'textetrate
        '
        Me.textetrate.Location = New System.Drawing.Point(429, 459)
        Me.textetrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textetrate.Name = "textetrate"
        Me.textetrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textetrate.Properties.Appearance.Options.UseFont = True
        Me.textetrate.Properties.ReadOnly = True
        Me.textetrate.Size = New System.Drawing.Size(52, 25)
        Me.textetrate.StyleController = Me.StyleController1
        Me.textetrate.TabIndex = 37
        Me.textetrate.TabStop = False
        '
        'textgstrate
        '
        Me.textgstrate.Location = New System.Drawing.Point(429, 428)
        Me.textgstrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgstrate.Name = "textgstrate"
        Me.textgstrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgstrate.Properties.Appearance.Options.UseFont = True
        Me.textgstrate.Properties.ReadOnly = True
        Me.textgstrate.Size = New System.Drawing.Size(52, 25)
        Me.textgstrate.StyleController = Me.StyleController1
        Me.textgstrate.TabIndex = 36
        Me.textgstrate.TabStop = False
        '
        'textidrate
        '
        Me.textidrate.Location = New System.Drawing.Point(429, 398)
        Me.textidrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textidrate.Name = "textidrate"
        Me.textidrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textidrate.Properties.Appearance.Options.UseFont = True
        Me.textidrate.Properties.ReadOnly = True
        Me.textidrate.Size = New System.Drawing.Size(52, 25)
        Me.textidrate.StyleController = Me.StyleController1
        Me.textidrate.TabIndex = 34
        Me.textidrate.TabStop = False
        '
        'LabelControl63
        '
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl63.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl63.Appearance.Options.UseFont = True
        Me.LabelControl63.Appearance.Options.UseForeColor = True
        Me.LabelControl63.Location = New System.Drawing.Point(395, 500)
        Me.LabelControl63.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl63.TabIndex = 161
        Me.LabelControl63.Text = "RRD"
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl62.Appearance.Options.UseFont = True
        Me.LabelControl62.Appearance.Options.UseForeColor = True
        Me.LabelControl62.Location = New System.Drawing.Point(398, 464)
        Me.LabelControl62.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(18, 16)
        Me.LabelControl62.TabIndex = 160
        Me.LabelControl62.Text = "ET"
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Appearance.Options.UseForeColor = True
        Me.LabelControl61.Location = New System.Drawing.Point(394, 431)
        Me.LabelControl61.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(29, 16)
        Me.LabelControl61.TabIndex = 159
        Me.LabelControl61.Text = "GST"
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl60.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl60.Appearance.Options.UseFont = True
        Me.LabelControl60.Appearance.Options.UseForeColor = True
        Me.LabelControl60.Location = New System.Drawing.Point(394, 400)
        Me.LabelControl60.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(14, 16)
        Me.LabelControl60.TabIndex = 158
        Me.LabelControl60.Text = "ID"
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl59.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl59.Appearance.Options.UseFont = True
        Me.LabelControl59.Appearance.Options.UseForeColor = True
        Me.LabelControl59.Location = New System.Drawing.Point(430, 375)
        Me.LabelControl59.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl59.TabIndex = 157
        Me.LabelControl59.Text = "Tax %"
        '
        'textitemfob
        '
        Me.textitemfob.EnterMoveNextControl = True
        Me.textitemfob.Location = New System.Drawing.Point(484, 126)
        Me.textitemfob.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textitemfob.Name = "textitemfob"
        Me.textitemfob.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textitemfob.Properties.Appearance.Options.UseFont = True
        Me.textitemfob.Properties.Mask.EditMask = "c"
        Me.textitemfob.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textitemfob.Properties.ReadOnly = True
        Me.textitemfob.Size = New System.Drawing.Size(188, 23)
        Me.textitemfob.StyleController = Me.StyleController1
        Me.textitemfob.TabIndex = 23
        Me.textitemfob.TabStop = False
        Me.textitemfob.ToolTip = "This is the true FOB ( Cost + Additional Charges - Discount)"
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule5.ErrorText = "This value is not valid"
        ConditionValidationRule5.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textitemfob, ConditionValidationRule5)
        '
        'LabelControl94
        '
        Me.LabelControl94.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl94.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl94.Appearance.Options.UseFont = True
        Me.LabelControl94.Appearance.Options.UseForeColor = True
        Me.LabelControl94.Location = New System.Drawing.Point(385, 129)
        Me.LabelControl94.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl94.Name = "LabelControl94"
        Me.LabelControl94.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl94.TabIndex = 145
        Me.LabelControl94.Text = "FOB Value"
        '
        'LabelControl89
        '
        Me.LabelControl89.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl89.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl89.Appearance.Options.UseFont = True
        Me.LabelControl89.Appearance.Options.UseForeColor = True
        Me.LabelControl89.Location = New System.Drawing.Point(115, 402)
        Me.LabelControl89.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl89.TabIndex = 144
        Me.LabelControl89.Text = "/ Unit"
        '
        'LabelControl88
        '
        Me.LabelControl88.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl88.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl88.Appearance.Options.UseFont = True
        Me.LabelControl88.Appearance.Options.UseForeColor = True
        Me.LabelControl88.Location = New System.Drawing.Point(106, 373)
        Me.LabelControl88.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl88.TabIndex = 143
        Me.LabelControl88.Text = "/Descrip."
        Me.LabelControl88.ToolTip = "Supplementary Description"
        '
        'textsupplementaryqty
        '
        Me.textsupplementaryqty.EnterMoveNextControl = True
        Me.textsupplementaryqty.Location = New System.Drawing.Point(170, 399)
        Me.textsupplementaryqty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsupplementaryqty.Name = "textsupplementaryqty"
        Me.textsupplementaryqty.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsupplementaryqty.Properties.Appearance.Options.UseFont = True
        Me.textsupplementaryqty.Properties.Mask.EditMask = "n2"
        Me.textsupplementaryqty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textsupplementaryqty.Properties.ReadOnly = True
        Me.textsupplementaryqty.Size = New System.Drawing.Size(99, 23)
        Me.textsupplementaryqty.StyleController = Me.StyleController1
        Me.textsupplementaryqty.TabIndex = 7
        Me.textsupplementaryqty.ToolTip = "Supplementary quantity if required by the tariff"
        '
        'textsuppl_weight_unit
        '
        Me.textsuppl_weight_unit.EnterMoveNextControl = True
        Me.textsuppl_weight_unit.Location = New System.Drawing.Point(282, 369)
        Me.textsuppl_weight_unit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsuppl_weight_unit.Name = "textsuppl_weight_unit"
        Me.textsuppl_weight_unit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsuppl_weight_unit.Properties.Appearance.Options.UseFont = True
        Me.textsuppl_weight_unit.Properties.ReadOnly = True
        Me.textsuppl_weight_unit.Size = New System.Drawing.Size(83, 23)
        Me.textsuppl_weight_unit.StyleController = Me.StyleController1
        Me.textsuppl_weight_unit.TabIndex = 6
        Me.textsuppl_weight_unit.ToolTip = "Supplementary unit if required by the tariff"
        '
        'textsupplDescription
        '
        Me.textsupplDescription.EnterMoveNextControl = True
        Me.textsupplDescription.Location = New System.Drawing.Point(281, 399)
        Me.textsupplDescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsupplDescription.Name = "textsupplDescription"
        Me.textsupplDescription.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsupplDescription.Properties.Appearance.Options.UseFont = True
        Me.textsupplDescription.Properties.ReadOnly = True
        Me.textsupplDescription.Size = New System.Drawing.Size(83, 23)
        Me.textsupplDescription.StyleController = Me.StyleController1
        Me.textsupplDescription.TabIndex = 8
        Me.textsupplDescription.ToolTip = "Supplementary description if required by the tariff"
        '
        'textsupplWeight
        '
        Me.textsupplWeight.EnterMoveNextControl = True
        Me.textsupplWeight.Location = New System.Drawing.Point(170, 369)
        Me.textsupplWeight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsupplWeight.Name = "textsupplWeight"
        Me.textsupplWeight.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsupplWeight.Properties.Appearance.Options.UseFont = True
        Me.textsupplWeight.Properties.Mask.EditMask = "f2"
        Me.textsupplWeight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textsupplWeight.Properties.ReadOnly = True
        Me.textsupplWeight.Size = New System.Drawing.Size(99, 23)
        Me.textsupplWeight.StyleController = Me.StyleController1
        Me.textsupplWeight.TabIndex = 5
        Me.textsupplWeight.ToolTip = "Supplementary weight if required by the tariff"
        '
        'textnetweight
        '
        Me.textnetweight.EnterMoveNextControl = True
        Me.textnetweight.Location = New System.Drawing.Point(282, 340)
        Me.textnetweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textnetweight.Name = "textnetweight"
        Me.textnetweight.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textnetweight.Properties.Appearance.Options.UseFont = True
        Me.textnetweight.Properties.Mask.EditMask = "n3"
        Me.textnetweight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textnetweight.Properties.ReadOnly = True
        Me.textnetweight.Size = New System.Drawing.Size(83, 23)
        Me.textnetweight.StyleController = Me.StyleController1
        Me.textnetweight.TabIndex = 4
        Me.textnetweight.ToolTip = "Net weight of the items"
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "The Net Weight is a required field"
        Me.DxValidationProvider1.SetValidationRule(Me.textnetweight, ConditionValidationRule4)
        '
        'textgrossweight
        '
        Me.textgrossweight.EnterMoveNextControl = True
        Me.textgrossweight.Location = New System.Drawing.Point(170, 340)
        Me.textgrossweight.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgrossweight.Name = "textgrossweight"
        Me.textgrossweight.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgrossweight.Properties.Appearance.Options.UseFont = True
        Me.textgrossweight.Properties.Mask.EditMask = "n3"
        Me.textgrossweight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textgrossweight.Properties.ReadOnly = True
        Me.textgrossweight.Size = New System.Drawing.Size(98, 23)
        Me.textgrossweight.StyleController = Me.StyleController1
        Me.textgrossweight.TabIndex = 3
        Me.textgrossweight.ToolTip = "Gross weight of the items"
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "The Gross Weight is a required field"
        Me.DxValidationProvider1.SetValidationRule(Me.textgrossweight, ConditionValidationRule3)
        '
        'textitemcost
        '
        Me.textitemcost.EnterMoveNextControl = True
        Me.textitemcost.Location = New System.Drawing.Point(484, 298)
        Me.textitemcost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textitemcost.Name = "textitemcost"
        Me.textitemcost.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textitemcost.Properties.Appearance.Options.UseFont = True
        Me.textitemcost.Properties.Mask.EditMask = "c"
        Me.textitemcost.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textitemcost.Properties.ReadOnly = True
        Me.textitemcost.Size = New System.Drawing.Size(188, 23)
        Me.textitemcost.StyleController = Me.StyleController1
        Me.textitemcost.TabIndex = 22
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule2.ErrorText = "This value is not valid"
        ConditionValidationRule2.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textitemcost, ConditionValidationRule2)
        '
        'textExchangeRate
        '
        Me.textExchangeRate.EnterMoveNextControl = True
        Me.textExchangeRate.Location = New System.Drawing.Point(484, 241)
        Me.textExchangeRate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textExchangeRate.Name = "textExchangeRate"
        Me.textExchangeRate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textExchangeRate.Properties.Appearance.Options.UseFont = True
        Me.textExchangeRate.Properties.ReadOnly = True
        Me.textExchangeRate.Size = New System.Drawing.Size(188, 23)
        Me.textExchangeRate.StyleController = Me.StyleController1
        Me.textExchangeRate.TabIndex = 27
        Me.textExchangeRate.TabStop = False
        Me.textExchangeRate.ToolTip = "Currency exchange rate"
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule1.ErrorText = "This value is not valid"
        ConditionValidationRule1.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textExchangeRate, ConditionValidationRule1)
        '
        'lookupcurrency
        '
        Me.lookupcurrency.EnterMoveNextControl = True
        Me.lookupcurrency.Location = New System.Drawing.Point(484, 270)
        Me.lookupcurrency.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lookupcurrency.Name = "lookupcurrency"
        Me.lookupcurrency.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupcurrency.Properties.Appearance.Options.UseFont = True
        Me.lookupcurrency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lookupcurrency.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("code", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Name2", 200), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("exchange_rate", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None)})
        Me.lookupcurrency.Properties.NullText = ""
        Me.lookupcurrency.Properties.ReadOnly = True
        Me.lookupcurrency.Size = New System.Drawing.Size(188, 23)
        Me.lookupcurrency.StyleController = Me.StyleController1
        Me.lookupcurrency.TabIndex = 21
        Me.lookupcurrency.ToolTip = "Currency used to pay for the goods"
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.DxValidationProvider1.SetValidationRule(Me.lookupcurrency, ConditionValidationRule9)
        '
        'textrepacking
        '
        Me.textrepacking.EnterMoveNextControl = True
        Me.textrepacking.Location = New System.Drawing.Point(281, 428)
        Me.textrepacking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrepacking.Name = "textrepacking"
        Me.textrepacking.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrepacking.Properties.Appearance.Options.UseFont = True
        Me.textrepacking.Properties.Mask.EditMask = "n0"
        Me.textrepacking.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textrepacking.Properties.ReadOnly = True
        Me.textrepacking.Size = New System.Drawing.Size(83, 23)
        Me.textrepacking.StyleController = Me.StyleController1
        Me.textrepacking.TabIndex = 10
        Me.textrepacking.ToolTip = "Repacking Quantity"
        ConditionValidationRule8.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule8.ErrorText = "This value is not valid"
        ConditionValidationRule8.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DxValidationProvider1.SetValidationRule(Me.textrepacking, ConditionValidationRule8)
        '
        'textinvoicequantity
        '
        Me.textinvoicequantity.EnterMoveNextControl = True
        Me.textinvoicequantity.Location = New System.Drawing.Point(13, 529)
        Me.textinvoicequantity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textinvoicequantity.Name = "textinvoicequantity"
        Me.textinvoicequantity.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textinvoicequantity.Properties.Appearance.Options.UseFont = True
        Me.textinvoicequantity.Properties.Appearance.Options.UseTextOptions = True
        Me.textinvoicequantity.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textinvoicequantity.Properties.Mask.EditMask = "n0"
        Me.textinvoicequantity.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textinvoicequantity.Properties.ReadOnly = True
        Me.textinvoicequantity.Size = New System.Drawing.Size(90, 23)
        Me.textinvoicequantity.StyleController = Me.StyleController1
        Me.textinvoicequantity.TabIndex = 10
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "Quantity Bonded is a required field."
        Me.DxValidationProvider1.SetValidationRule(Me.textinvoicequantity, ConditionValidationRule7)
        '
        'textstocknumber
        '
        Me.textstocknumber.EnterMoveNextControl = True
        Me.textstocknumber.Location = New System.Drawing.Point(170, 74)
        Me.textstocknumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textstocknumber.Name = "textstocknumber"
        Me.textstocknumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
