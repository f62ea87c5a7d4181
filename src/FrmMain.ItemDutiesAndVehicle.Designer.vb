Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Me.LabelControl60.Location = New System.Drawing.Point(246, 25)
        Me.LabelControl60.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(91, 17)
        Me.LabelControl60.TabIndex = 129
        Me.LabelControl60.Text = "Import Duty "
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl63.Appearance.Options.UseFont = True
        Me.LabelControl63.Location = New System.Drawing.Point(246, 48)
        Me.LabelControl63.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(91, 17)
        Me.LabelControl63.TabIndex = 132
        Me.LabelControl63.Text = "Rev. Replace."
        Me.textidrate.Location = New System.Drawing.Point(574, 18)
        Me.textidrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textidrate.Name = "textidrate"
        Me.textidrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textidrate.Properties.Appearance.Options.UseFont = True
        Me.textidrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textidrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textidrate.Properties.ReadOnly = True
        Me.textidrate.Size = New System.Drawing.Size(152, 25)
        Me.textidrate.StyleController = Me.StyleController1
        Me.textidrate.TabIndex = 133
        Me.textidrate.TabStop = False
        Me.textrrdrate.Location = New System.Drawing.Point(1029, 48)
        Me.textrrdrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrrdrate.Name = "textrrdrate"
        Me.textrrdrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrrdrate.Properties.Appearance.Options.UseFont = True
        Me.textrrdrate.Properties.ReadOnly = True
        Me.textrrdrate.Size = New System.Drawing.Size(27, 25)
        Me.textrrdrate.StyleController = Me.StyleController1
        Me.textrrdrate.TabIndex = 136
        Me.textrrdrate.TabStop = False
        Me.textrrdrate.Visible = False
        Me.LabelControl75.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl75.Appearance.Options.UseFont = True
        Me.LabelControl75.Location = New System.Drawing.Point(475, 2)
        Me.LabelControl75.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(91, 17)
        Me.LabelControl75.TabIndex = 143
        Me.LabelControl75.Text = "%Exemption"
        Me.textrrdexemptrate.EnterMoveNextControl = True
        Me.textrrdexemptrate.Location = New System.Drawing.Point(469, 43)
        Me.textrrdexemptrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrrdexemptrate.Name = "textrrdexemptrate"
        Me.textrrdexemptrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrrdexemptrate.Properties.Appearance.Options.UseFont = True
        Me.textrrdexemptrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textrrdexemptrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textrrdexemptrate.Properties.Mask.EditMask = "P"
        Me.textrrdexemptrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textrrdexemptrate.Size = New System.Drawing.Size(100, 25)
        Me.textrrdexemptrate.StyleController = Me.StyleController1
        Me.textrrdexemptrate.TabIndex = 31
        Me.LabelControl91.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl91.Appearance.Options.UseFont = True
        Me.LabelControl91.Location = New System.Drawing.Point(353, 2)
        Me.LabelControl91.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(100, 17)
        Me.LabelControl91.TabIndex = 9
        Me.LabelControl91.Text = "Duties Payable"
        Me.textcifBase.Location = New System.Drawing.Point(115, 127)
        Me.textcifBase.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcifBase.Name = "textcifBase"
        Me.textcifBase.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcifBase.Properties.Appearance.Options.UseFont = True
        Me.textcifBase.Properties.Appearance.Options.UseTextOptions = True
        Me.textcifBase.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textcifBase.Properties.Mask.EditMask = "c2"
        Me.textcifBase.Properties.ReadOnly = True
        Me.textcifBase.Size = New System.Drawing.Size(106, 25)
        Me.textcifBase.StyleController = Me.StyleController1
        Me.textcifBase.TabIndex = 4
        Me.textcifBase.TabStop = False
        Me.textenvironmental.Location = New System.Drawing.Point(348, 92)
        Me.textenvironmental.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textenvironmental.Name = "textenvironmental"
        Me.textenvironmental.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textenvironmental.Properties.Appearance.Options.UseFont = True
        Me.textenvironmental.Properties.Appearance.Options.UseTextOptions = True
        Me.textenvironmental.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textenvironmental.Properties.Mask.EditMask = "P"
        Me.textenvironmental.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textenvironmental.Properties.ReadOnly = True
        Me.textenvironmental.Size = New System.Drawing.Size(114, 25)
        Me.textenvironmental.StyleController = Me.StyleController1
        Me.textenvironmental.TabIndex = 12
        Me.textenvironmental.TabStop = False
        Me.textimport.Location = New System.Drawing.Point(348, 18)
        Me.textimport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textimport.Name = "textimport"
        Me.textimport.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textimport.Properties.Appearance.Options.UseFont = True
        Me.textimport.Properties.Appearance.Options.UseTextOptions = True
        Me.textimport.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textimport.Properties.Mask.EditMask = "c"
        Me.textimport.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textimport.Properties.ReadOnly = True
        Me.textimport.Size = New System.Drawing.Size(114, 25)
        Me.textimport.StyleController = Me.StyleController1
        Me.textimport.TabIndex = 10
        Me.textimport.TabStop = False
        Me.textgst.Location = New System.Drawing.Point(348, 117)
        Me.textgst.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgst.Name = "textgst"
        Me.textgst.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgst.Properties.Appearance.Options.UseFont = True
        Me.textgst.Properties.Appearance.Options.UseTextOptions = True
        Me.textgst.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textgst.Properties.Mask.EditMask = "P"
        Me.textgst.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textgst.Properties.ReadOnly = True
        Me.textgst.Size = New System.Drawing.Size(114, 25)
        Me.textgst.StyleController = Me.StyleController1
        Me.textgst.TabIndex = 13
        Me.textgst.TabStop = False
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Location = New System.Drawing.Point(7, 133)
        Me.LabelControl41.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(103, 17)
        Me.LabelControl41.TabIndex = 171
        Me.LabelControl41.Text = "Tax Base (CIF)"
        Me.textetexemptrate.EnterMoveNextControl = True
        Me.textetexemptrate.Location = New System.Drawing.Point(469, 92)
        Me.textetexemptrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textetexemptrate.Name = "textetexemptrate"
        Me.textetexemptrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textetexemptrate.Properties.Appearance.Options.UseFont = True
        Me.textetexemptrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textetexemptrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textetexemptrate.Properties.Mask.EditMask = "P"
        Me.textetexemptrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textetexemptrate.Size = New System.Drawing.Size(100, 25)
        Me.textetexemptrate.StyleController = Me.StyleController1
        Me.textetexemptrate.TabIndex = 30
        Me.textrrd.Location = New System.Drawing.Point(348, 43)
        Me.textrrd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrrd.Name = "textrrd"
        Me.textrrd.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrrd.Properties.Appearance.Options.UseFont = True
        Me.textrrd.Properties.Appearance.Options.UseTextOptions = True
        Me.textrrd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textrrd.Properties.Mask.EditMask = "P"
        Me.textrrd.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textrrd.Properties.ReadOnly = True
        Me.textrrd.Size = New System.Drawing.Size(114, 25)
        Me.textrrd.StyleController = Me.StyleController1
        Me.textrrd.TabIndex = 11
        Me.textrrd.TabStop = False
        Me.textgstexemptrate.EnterMoveNextControl = True
        Me.textgstexemptrate.Location = New System.Drawing.Point(469, 117)
        Me.textgstexemptrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgstexemptrate.Name = "textgstexemptrate"
        Me.textgstexemptrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgstexemptrate.Properties.Appearance.Options.UseFont = True
        Me.textgstexemptrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textgstexemptrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textgstexemptrate.Properties.Mask.EditMask = "P"
        Me.textgstexemptrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textgstexemptrate.Size = New System.Drawing.Size(100, 25)
        Me.textgstexemptrate.StyleController = Me.StyleController1
        Me.textgstexemptrate.TabIndex = 29
        Me.textetrate.Location = New System.Drawing.Point(574, 92)
        Me.textetrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textetrate.Name = "textetrate"
        Me.textetrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textetrate.Properties.Appearance.Options.UseFont = True
        Me.textetrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textetrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textetrate.Properties.ReadOnly = True
        Me.textetrate.Size = New System.Drawing.Size(152, 25)
        Me.textetrate.StyleController = Me.StyleController1
        Me.textetrate.TabIndex = 135
        Me.textetrate.TabStop = False
        Me.LabelControl74.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl74.Appearance.Options.UseFont = True
        Me.LabelControl74.Location = New System.Drawing.Point(759, 44)
        Me.LabelControl74.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(151, 17)
        Me.LabelControl74.TabIndex = 142
        Me.LabelControl74.Text = "RRD Calculation Mode"
        Me.textgstrate.Location = New System.Drawing.Point(574, 117)
        Me.textgstrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textgstrate.Name = "textgstrate"
        Me.textgstrate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textgstrate.Properties.Appearance.Options.UseFont = True
        Me.textgstrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textgstrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textgstrate.Properties.ReadOnly = True
        Me.textgstrate.Size = New System.Drawing.Size(152, 25)
        Me.textgstrate.StyleController = Me.StyleController1
        Me.textgstrate.TabIndex = 134
        Me.textgstrate.TabStop = False
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl65.Appearance.Options.UseFont = True
        Me.LabelControl65.Location = New System.Drawing.Point(759, 20)
        Me.LabelControl65.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(191, 17)
        Me.LabelControl65.TabIndex = 137
        Me.LabelControl65.Text = "Imp. Duty Calculation Mode"
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.Appearance.Options.UseFont = True
        Me.LabelControl62.Location = New System.Drawing.Point(246, 100)
        Me.LabelControl62.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(63, 17)
        Me.LabelControl62.TabIndex = 6
        Me.LabelControl62.Text = "Env.  Tax"
        Me.textrrdcalculationMode.Location = New System.Drawing.Point(969, 43)
        Me.textrrdcalculationMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrrdcalculationMode.Name = "textrrdcalculationMode"
        Me.textrrdcalculationMode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrrdcalculationMode.Properties.Appearance.Options.UseFont = True
        Me.textrrdcalculationMode.Properties.Appearance.Options.UseTextOptions = True
        Me.textrrdcalculationMode.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textrrdcalculationMode.Properties.ReadOnly = True
        Me.textrrdcalculationMode.Size = New System.Drawing.Size(52, 25)
        Me.textrrdcalculationMode.StyleController = Me.StyleController1
        Me.textrrdcalculationMode.TabIndex = 141
        Me.textrrdcalculationMode.TabStop = False
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Location = New System.Drawing.Point(246, 123)
        Me.LabelControl61.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(28, 17)
        Me.LabelControl61.TabIndex = 7
        Me.LabelControl61.Text = "GST"
        Me.textcalculationMode.Location = New System.Drawing.Point(969, 18)
        Me.textcalculationMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcalculationMode.Name = "textcalculationMode"
        Me.textcalculationMode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcalculationMode.Properties.Appearance.Options.UseFont = True
        Me.textcalculationMode.Properties.Appearance.Options.UseTextOptions = True
        Me.textcalculationMode.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textcalculationMode.Properties.ReadOnly = True
        Me.textcalculationMode.Size = New System.Drawing.Size(52, 25)
        Me.textcalculationMode.StyleController = Me.StyleController1
        Me.textcalculationMode.TabIndex = 138
        Me.textcalculationMode.TabStop = False
        Me.textunit.Location = New System.Drawing.Point(969, 68)
        Me.textunit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textunit.Name = "textunit"
        Me.textunit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textunit.Properties.Appearance.Options.UseFont = True
        Me.textunit.Properties.Appearance.Options.UseTextOptions = True
        Me.textunit.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.textunit.Properties.ReadOnly = True
        Me.textunit.Size = New System.Drawing.Size(52, 25)
        Me.textunit.StyleController = Me.StyleController1
        Me.textunit.TabIndex = 140
        Me.textunit.TabStop = False
        Me.LabelControl70.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl70.Appearance.Options.UseFont = True
        Me.LabelControl70.Location = New System.Drawing.Point(759, 69)
        Me.LabelControl70.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(202, 17)
        Me.LabelControl70.TabIndex = 139
        Me.LabelControl70.Text = "Base Unit for RRD Calculation"
        Me.textothercost.Location = New System.Drawing.Point(115, 97)
        Me.textothercost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textothercost.Name = "textothercost"
        Me.textothercost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textothercost.Properties.Appearance.Options.UseFont = True
        Me.textothercost.Properties.Appearance.Options.UseTextOptions = True
        Me.textothercost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.textothercost.Properties.Mask.EditMask = "c2"
        Me.textothercost.Properties.ReadOnly = True
        Me.textothercost.Size = New System.Drawing.Size(107, 25)
        Me.textothercost.StyleController = Me.StyleController1
        Me.textothercost.TabIndex = 3
        Me.textothercost.TabStop = False
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl57.Appearance.Options.UseFont = True
        Me.LabelControl57.Location = New System.Drawing.Point(13, 98)
        Me.LabelControl57.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(83, 17)
        Me.LabelControl57.TabIndex = 124
        Me.LabelControl57.Text = "Other Costs"
        Me.XtraVehicleTab.Controls.Add(Me.btnVehicleGrid)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl186)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl185)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl181)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl180)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl179)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl178)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl172)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl171)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl170)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl58)
        Me.XtraVehicleTab.Controls.Add(Me.textvehiclebill)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl85)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl87)
        Me.XtraVehicleTab.Controls.Add(Me.textvehicleprice)
        Me.XtraVehicleTab.Controls.Add(Me.cbo_cat_vehicletype)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl86)
        Me.XtraVehicleTab.Controls.Add(Me.textvehiclevin)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl66)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl68)
        Me.XtraVehicleTab.Controls.Add(Me.textvehiclemake)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl67)
        Me.XtraVehicleTab.Controls.Add(Me.textvehiclecolor)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl84)
        Me.XtraVehicleTab.Controls.Add(Me.textvehicleLicense)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl69)
        Me.XtraVehicleTab.Controls.Add(Me.textvehicleyear)
        Me.XtraVehicleTab.Controls.Add(Me.textvehiclepaxCapacity)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl83)
        Me.XtraVehicleTab.Controls.Add(Me.textvehicleengine)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl77)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl82)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl73)
        Me.XtraVehicleTab.Controls.Add(Me.textvehicleClass)
        Me.XtraVehicleTab.Controls.Add(Me.textvehiclemileage)
        Me.XtraVehicleTab.Controls.Add(Me.textvehicleEngCapacity)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl72)
        Me.XtraVehicleTab.Controls.Add(Me.LabelControl71)
        Me.XtraVehicleTab.Controls.Add(Me.textvehiclegvw)
        Me.XtraVehicleTab.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraVehicleTab.Name = "XtraVehicleTab"
        Me.XtraVehicleTab.Size = New System.Drawing.Size(1354, 671)
        Me.XtraVehicleTab.Text = "Motor Vehicle Information"
        Me.btnVehicleGrid.Location = New System.Drawing.Point(31, 596)
        Me.btnVehicleGrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnVehicleGrid.Name = "btnVehicleGrid"
        Me.btnVehicleGrid.Size = New System.Drawing.Size(138, 39)
        Me.btnVehicleGrid.TabIndex = 91
        Me.btnVehicleGrid.Text = "Grid Editor"
        Me.LabelControl186.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl186.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl186.Appearance.Options.UseFont = True
        Me.LabelControl186.Appearance.Options.UseForeColor = True
        Me.LabelControl186.Location = New System.Drawing.Point(31, 521)
        Me.LabelControl186.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl186.Name = "LabelControl186"
        Me.LabelControl186.Size = New System.Drawing.Size(108, 18)
        Me.LabelControl186.TabIndex = 90
        Me.LabelControl186.Text = "License Plate #"
        Me.LabelControl185.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl185.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl185.Appearance.Options.UseFont = True
        Me.LabelControl185.Appearance.Options.UseForeColor = True
        Me.LabelControl185.Location = New System.Drawing.Point(31, 484)
        Me.LabelControl185.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl185.Name = "LabelControl185"
        Me.LabelControl185.Size = New System.Drawing.Size(135, 18)
        Me.LabelControl185.TabIndex = 89
        Me.LabelControl185.Text = "Bill-of-Sale Number"
        Me.LabelControl181.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl181.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl181.Appearance.Options.UseFont = True
        Me.LabelControl181.Appearance.Options.UseForeColor = True
        Me.LabelControl181.Location = New System.Drawing.Point(31, 447)
        Me.LabelControl181.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl181.Name = "LabelControl181"
        Me.LabelControl181.Size = New System.Drawing.Size(117, 18)
        Me.LabelControl181.TabIndex = 88
        Me.LabelControl181.Text = "Class of  Vehicle"
        Me.LabelControl180.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl180.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl180.Appearance.Options.UseFont = True
        Me.LabelControl180.Appearance.Options.UseForeColor = True
        Me.LabelControl180.Location = New System.Drawing.Point(31, 410)
        Me.LabelControl180.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl180.Name = "LabelControl180"
        Me.LabelControl180.Size = New System.Drawing.Size(107, 18)
        Me.LabelControl180.TabIndex = 87
        Me.LabelControl180.Text = "Type of Vehicle"
        Me.LabelControl179.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl179.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl179.Appearance.Options.UseFont = True
        Me.LabelControl179.Appearance.Options.UseForeColor = True
        Me.LabelControl179.Location = New System.Drawing.Point(29, 142)
        Me.LabelControl179.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl179.Name = "LabelControl179"
        Me.LabelControl179.Size = New System.Drawing.Size(130, 18)
        Me.LabelControl179.TabIndex = 86
        Me.LabelControl179.Text = "Year Manufactured"
        Me.LabelControl178.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl178.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl178.Appearance.Options.UseFont = True
        Me.LabelControl178.Appearance.Options.UseForeColor = True
        Me.LabelControl178.Location = New System.Drawing.Point(31, 69)
        Me.LabelControl178.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl178.Name = "LabelControl178"
        Me.LabelControl178.Size = New System.Drawing.Size(112, 18)
        Me.LabelControl178.TabIndex = 85
        Me.LabelControl178.Text = "Make of Vehicle"
        Me.LabelControl172.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl172.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl172.Appearance.Options.UseFont = True
        Me.LabelControl172.Appearance.Options.UseForeColor = True
        Me.LabelControl172.Location = New System.Drawing.Point(31, 31)
        Me.LabelControl172.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl172.Name = "LabelControl172"
        Me.LabelControl172.Size = New System.Drawing.Size(124, 18)
        Me.LabelControl172.TabIndex = 84
        Me.LabelControl172.Text = "Vin Number (ID #)"
        Me.LabelControl171.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl171.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl171.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl171.Appearance.Options.UseFont = True
        Me.LabelControl171.Appearance.Options.UseForeColor = True
        Me.LabelControl171.Location = New System.Drawing.Point(31, -1750)
        Me.LabelControl171.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl171.Name = "LabelControl171"
        Me.LabelControl171.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl171.TabIndex = 83
        Me.LabelControl171.Text = "Make"
        Me.LabelControl170.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl170.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl170.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl170.Appearance.Options.UseFont = True
        Me.LabelControl170.Appearance.Options.UseForeColor = True
        Me.LabelControl170.Location = New System.Drawing.Point(31, -1718)
        Me.LabelControl170.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl170.Name = "LabelControl170"
        Me.LabelControl170.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl170.TabIndex = 82
        Me.LabelControl170.Text = "Color"
        Me.LabelControl58.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl58.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl58.Appearance.Options.UseFont = True
        Me.LabelControl58.Appearance.Options.UseForeColor = True
        Me.LabelControl58.Location = New System.Drawing.Point(20, -1922)
        Me.LabelControl58.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl58.TabIndex = 81
        Me.LabelControl58.Text = "Vehicle ID (Vin)"
        Me.textvehiclebill.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.textvehiclebill.Location = New System.Drawing.Point(187, 479)
        Me.textvehiclebill.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textvehiclebill.Name = "textvehiclebill"
        Me.textvehiclebill.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textvehiclebill.Properties.Appearance.Options.UseFont = True
        Me.textvehiclebill.Size = New System.Drawing.Size(261, 26)
        Me.textvehiclebill.StyleController = Me.StyleController1
        Me.textvehiclebill.TabIndex = 12
        Me.textvehiclebill.ToolTip = " "
        Me.LabelControl85.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl85.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl85.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl85.Appearance.Options.UseFont = True
        Me.LabelControl85.Appearance.Options.UseForeColor = True
        Me.LabelControl85.Location = New System.Drawing.Point(497, -1713)
        Me.LabelControl85.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl85.Name = "LabelControl85"
        Me.LabelControl85.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl85.TabIndex = 78
        Me.LabelControl85.Text = "Bill of Sale"
        Me.LabelControl87.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl87.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl87.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl87.Appearance.Options.UseFont = True
        Me.LabelControl87.Appearance.Options.UseForeColor = True
        Me.LabelControl87.Location = New System.Drawing.Point(498, -1782)
        Me.LabelControl87.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl87.Name = "LabelControl87"
        Me.LabelControl87.Size = New System.Drawing.Size(88, 16)
    End Sub
End Class
