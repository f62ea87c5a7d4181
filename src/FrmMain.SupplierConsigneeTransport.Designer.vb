Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim ConditionValidationRule16 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule17 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule18 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule12 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule11 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule4 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule5 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule6 As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        ' 
        ' cbo_cat_currencies.Properties.Appearance
        ' 
        cbo_cat_currencies.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbo_cat_currencies.Properties.Appearance.Options.UseFont = True
        ' 
        ' cbo_cat_currencies.Properties.Buttons
        ' 
        cbo_cat_currencies.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cbo_cat_currencies.Properties.NullText = ""
        cbo_cat_currencies.Size = New System.Drawing.Size(358, 23)
        cbo_cat_currencies.StyleController = StyleController1
        cbo_cat_currencies.TabIndex = 5
        cbo_cat_currencies.ToolTip = "Default currency to be used for declaration"
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        DxValidationProvider2.SetValidationRule(cbo_cat_currencies, ConditionValidationRule16)
        ' 
        ' textexchrate
        ' 
        textexchrate.Location = New System.Drawing.Point(380, 180)
        textexchrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        textexchrate.Name = "textexchrate"
        textexchrate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        textexchrate.Properties.Appearance.Options.UseFont = True
        textexchrate.Properties.Appearance.Options.UseTextOptions = True
        textexchrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        textexchrate.Properties.Mask.EditMask = "f4"
        textexchrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        textexchrate.Properties.ReadOnly = True
        textexchrate.Size = New System.Drawing.Size(114, 23)
        textexchrate.StyleController = StyleController1
        textexchrate.TabIndex = 148
        textexchrate.TabStop = False
        ' 
        ' LabelControl209
        ' 
        LabelControl209.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl209.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl209.Appearance.Options.UseFont = True
        LabelControl209.Appearance.Options.UseForeColor = True
        LabelControl209.Location = New System.Drawing.Point(300, 180)
        LabelControl209.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl209.Name = "LabelControl209"
        LabelControl209.Size = New System.Drawing.Size(75, 16)
        LabelControl209.TabIndex = 149
        LabelControl209.Text = "Exch.  Rate"
        ' 
        ' textPreviousPort
        ' 
        textPreviousPort.EnterMoveNextControl = True
        textPreviousPort.Location = New System.Drawing.Point(136, 50)
        textPreviousPort.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        textPreviousPort.Name = "textPreviousPort"
        textPreviousPort.Properties.Appearance.BackColor = System.Drawing.Color.White
        textPreviousPort.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        textPreviousPort.Properties.Appearance.Options.UseBackColor = True
        textPreviousPort.Properties.Appearance.Options.UseFont = True
        textPreviousPort.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LemonChiffon
        textPreviousPort.Properties.AppearanceFocused.Options.UseBackColor = True
        textPreviousPort.Properties.ReadOnly = True
        textPreviousPort.Size = New System.Drawing.Size(89, 23)
        textPreviousPort.TabIndex = 1
        textPreviousPort.ToolTip = "Name of the list port  where discharged - double Click to load Search Grid"
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        DxValidationProvider2.SetValidationRule(textPreviousPort, ConditionValidationRule17)
        ' 
        ' textpreviousname
        ' 
        textpreviousname.Location = New System.Drawing.Point(232, 50)
        textpreviousname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        textpreviousname.Name = "textpreviousname"
        textpreviousname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        textpreviousname.Properties.Appearance.Options.UseFont = True
        textpreviousname.Properties.ReadOnly = True
        textpreviousname.Size = New System.Drawing.Size(262, 23)
        textpreviousname.StyleController = StyleController1
        textpreviousname.TabIndex = 1
        textpreviousname.TabStop = False
        textpreviousname.ToolTip = "Name of port where discharged"
        ' 
        ' LabelControl14
        ' 
        LabelControl14.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl14.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl14.Appearance.Options.UseFont = True
        LabelControl14.Appearance.Options.UseForeColor = True
        LabelControl14.Location = New System.Drawing.Point(7, 50)
        LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl14.Name = "LabelControl14"
        LabelControl14.Size = New System.Drawing.Size(95, 16)
        LabelControl14.TabIndex = 17
        LabelControl14.Text = "Discharged at"
        ' 
        ' LabelControl21
        ' 
        LabelControl21.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl21.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl21.Appearance.Options.UseFont = True
        LabelControl21.Appearance.Options.UseForeColor = True
        LabelControl21.Location = New System.Drawing.Point(7, 25)
        LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl21.Name = "LabelControl21"
        LabelControl21.Size = New System.Drawing.Size(86, 16)
        LabelControl21.TabIndex = 40
        LabelControl21.Text = "Loading Port"
        ' 
        ' textloadingPort
        ' 
        textloadingPort.EnterMoveNextControl = True
        textloadingPort.Location = New System.Drawing.Point(136, 25)
        textloadingPort.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        textloadingPort.Name = "textloadingPort"
        textloadingPort.Properties.Appearance.BackColor = System.Drawing.Color.White
        textloadingPort.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        textloadingPort.Properties.Appearance.Options.UseBackColor = True
        textloadingPort.Properties.Appearance.Options.UseFont = True
        textloadingPort.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LemonChiffon
        textloadingPort.Properties.AppearanceFocused.Options.UseBackColor = True
        textloadingPort.Properties.ReadOnly = True
        textloadingPort.Size = New System.Drawing.Size(89, 23)
        textloadingPort.TabIndex = 0
        textloadingPort.ToolTip = "Name of the initial port where goods were loaded - double Click to load Search Gr" & "id"
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        DxValidationProvider2.SetValidationRule(textloadingPort, ConditionValidationRule18)
        ' 
        ' textloadingname
        ' 
        textloadingname.Location = New System.Drawing.Point(232, 25)
        textloadingname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        textloadingname.Name = "textloadingname"
        textloadingname.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        textloadingname.Properties.Appearance.Options.UseFont = True
        textloadingname.Properties.Mask.EditMask = "n2"
        textloadingname.Properties.ReadOnly = True
        textloadingname.Size = New System.Drawing.Size(262, 23)
        textloadingname.StyleController = StyleController1
        textloadingname.TabIndex = 0
        textloadingname.TabStop = False
        ' 
        ' GroupBox1
        ' 
        GroupBox1.BackColor = System.Drawing.Color.White
        GroupBox1.Controls.Add(textsupplierscity)
        GroupBox1.Controls.Add(textsupplieraddress)
        GroupBox1.Controls.Add(LabelControl248)
        GroupBox1.Controls.Add(LabelControl247)
        GroupBox1.Controls.Add(LabelControl246)
        GroupBox1.Controls.Add(lblSupCode)
        GroupBox1.Controls.Add(LabelControl216)
        GroupBox1.Controls.Add(cbo_cat_suppliers)
        GroupBox1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox1.ForeColor = System.Drawing.Color.DarkBlue
        GroupBox1.Location = New System.Drawing.Point(1, 1)
        GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupBox1.Size = New System.Drawing.Size(512, 108)
        GroupBox1.TabIndex = 0
        GroupBox1.TabStop = False
        GroupBox1.Text = "Exporter/Supplier"
        ' 
        ' textsupplierscity
        ' 
        textsupplierscity.Location = New System.Drawing.Point(115, 75)
        textsupplierscity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        textsupplierscity.Name = "textsupplierscity"
        textsupplierscity.Properties.ReadOnly = True
        textsupplierscity.Size = New System.Drawing.Size(377, 22)
        textsupplierscity.StyleController = StyleController1
        textsupplierscity.TabIndex = 2
        ' 
        ' textsupplieraddress
        ' 
        textsupplieraddress.Location = New System.Drawing.Point(115, 50)
        textsupplieraddress.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        textsupplieraddress.Name = "textsupplieraddress"
        textsupplieraddress.Properties.ReadOnly = True
        textsupplieraddress.Size = New System.Drawing.Size(377, 22)
        textsupplieraddress.StyleController = StyleController1
        textsupplieraddress.TabIndex = 1
        ' 
        ' LabelControl248
        ' 
        LabelControl248.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl248.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl248.Appearance.Options.UseFont = True
        LabelControl248.Appearance.Options.UseForeColor = True
        LabelControl248.Location = New System.Drawing.Point(9, 75)
        LabelControl248.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl248.Name = "LabelControl248"
        LabelControl248.Size = New System.Drawing.Size(92, 16)
        LabelControl248.TabIndex = 159
        LabelControl248.Text = "City / Country"
        ' 
        ' LabelControl247
        ' 
        LabelControl247.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl247.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl247.Appearance.Options.UseFont = True
        LabelControl247.Appearance.Options.UseForeColor = True
        LabelControl247.Location = New System.Drawing.Point(9, 50)
        LabelControl247.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl247.Name = "LabelControl247"
        LabelControl247.Size = New System.Drawing.Size(58, 16)
        LabelControl247.TabIndex = 158
        LabelControl247.Text = "Address"
        ' 
        ' LabelControl246
        ' 
        LabelControl246.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl246.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl246.Appearance.Options.UseFont = True
        LabelControl246.Appearance.Options.UseForeColor = True
        LabelControl246.Location = New System.Drawing.Point(9, 25)
        LabelControl246.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl246.Name = "LabelControl246"
        LabelControl246.Size = New System.Drawing.Size(39, 16)
        LabelControl246.TabIndex = 157
        LabelControl246.Text = "Name"
        ' 
        ' lblSupCode
        ' 
        lblSupCode.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblSupCode.Appearance.ForeColor = System.Drawing.Color.Maroon
        lblSupCode.Appearance.Options.UseFont = True
        lblSupCode.Appearance.Options.UseForeColor = True
        lblSupCode.Location = New System.Drawing.Point(402, 28)
        lblSupCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        lblSupCode.Name = "lblSupCode"
        lblSupCode.Size = New System.Drawing.Size(89, 18)
        lblSupCode.TabIndex = 156
        lblSupCode.Text = "D-######"
        ' 
        ' LabelControl216
        ' 
        LabelControl216.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl216.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl216.Appearance.Options.UseFont = True
        LabelControl216.Appearance.Options.UseForeColor = True
        LabelControl216.Location = New System.Drawing.Point(383, 30)
        LabelControl216.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl216.Name = "LabelControl216"
        LabelControl216.Size = New System.Drawing.Size(14, 16)
        LabelControl216.TabIndex = 33
        LabelControl216.Text = "ID"
        ' 
        ' cbo_cat_suppliers
        ' 
        cbo_cat_suppliers.EnterMoveNextControl = True
        cbo_cat_suppliers.Location = New System.Drawing.Point(115, 25)
        cbo_cat_suppliers.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        cbo_cat_suppliers.Name = "cbo_cat_suppliers"
        cbo_cat_suppliers.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbo_cat_suppliers.Properties.Appearance.Options.UseFont = True
        cbo_cat_suppliers.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cbo_cat_suppliers.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("code", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Name2", 200), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("street", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("city", "Name4", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        cbo_cat_suppliers.Properties.NullText = ""
        cbo_cat_suppliers.Size = New System.Drawing.Size(259, 23)
        cbo_cat_suppliers.StyleController = StyleController1
        cbo_cat_suppliers.TabIndex = 0
        cbo_cat_suppliers.ToolTip = "Name of the Supplier of the goods"
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        DxValidationProvider2.SetValidationRule(cbo_cat_suppliers, ConditionValidationRule12)
        ' 
        ' GroupBox2
        ' 
        GroupBox2.BackColor = System.Drawing.Color.White
        GroupBox2.Controls.Add(LabelControl12)
        GroupBox2.Controls.Add(textconsigneescity)
        GroupBox2.Controls.Add(LabelControl250)
        GroupBox2.Controls.Add(textconsigneeaddress)
        GroupBox2.Controls.Add(LabelControl249)
        GroupBox2.Controls.Add(LabelControl218)
        GroupBox2.Controls.Add(lblImporterID)
        GroupBox2.Controls.Add(lblImporterCode)
        GroupBox2.Controls.Add(LabelControl4)
        GroupBox2.Controls.Add(cbo_cat_importers)
        GroupBox2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox2.ForeColor = System.Drawing.Color.DarkBlue
        GroupBox2.Location = New System.Drawing.Point(1, 107)
        GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupBox2.Size = New System.Drawing.Size(512, 110)
        GroupBox2.TabIndex = 1
        GroupBox2.TabStop = False
        GroupBox2.Text = "Consignee"
        ' 
        ' LabelControl12
        ' 
        LabelControl12.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl12.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl12.Appearance.Options.UseFont = True
        LabelControl12.Appearance.Options.UseForeColor = True
        LabelControl12.Location = New System.Drawing.Point(9, 75)
        LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl12.Name = "LabelControl12"
        LabelControl12.Size = New System.Drawing.Size(92, 16)
        LabelControl12.TabIndex = 164
        LabelControl12.Text = "City / Country"
        ' 
        ' textconsigneescity
        ' 
        textconsigneescity.Location = New System.Drawing.Point(140, 75)
        textconsigneescity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        textconsigneescity.Name = "textconsigneescity"
        textconsigneescity.Properties.ReadOnly = True
        textconsigneescity.Size = New System.Drawing.Size(352, 22)
        textconsigneescity.StyleController = StyleController1
        textconsigneescity.TabIndex = 2
        ' 
        ' LabelControl250
        ' 
        LabelControl250.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl250.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl250.Appearance.Options.UseFont = True
        LabelControl250.Appearance.Options.UseForeColor = True
        LabelControl250.Location = New System.Drawing.Point(9, 50)
        LabelControl250.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl250.Name = "LabelControl250"
        LabelControl250.Size = New System.Drawing.Size(58, 16)
        LabelControl250.TabIndex = 162
        LabelControl250.Text = "Address"
        ' 
        ' textconsigneeaddress
        ' 
        textconsigneeaddress.Location = New System.Drawing.Point(140, 50)
        textconsigneeaddress.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        textconsigneeaddress.Name = "textconsigneeaddress"
        textconsigneeaddress.Properties.ReadOnly = True
        textconsigneeaddress.Size = New System.Drawing.Size(257, 22)
        textconsigneeaddress.StyleController = StyleController1
        textconsigneeaddress.TabIndex = 1
        ' 
        ' LabelControl249
        ' 
        LabelControl249.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl249.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl249.Appearance.Options.UseFont = True
        LabelControl249.Appearance.Options.UseForeColor = True
        LabelControl249.Location = New System.Drawing.Point(9, 25)
        LabelControl249.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl249.Name = "LabelControl249"
        LabelControl249.Size = New System.Drawing.Size(125, 16)
        LabelControl249.TabIndex = 159
        LabelControl249.Text = "Consignee's Name"
        ' 
        ' LabelControl218
        ' 
        LabelControl218.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl218.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl218.Appearance.Options.UseFont = True
        LabelControl218.Appearance.Options.UseForeColor = True
        LabelControl218.Location = New System.Drawing.Point(413, 25)
        LabelControl218.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl218.Name = "LabelControl218"
        LabelControl218.Size = New System.Drawing.Size(14, 16)
        LabelControl218.TabIndex = 158
        LabelControl218.Text = "ID"
        ' 
        ' lblImporterID
        ' 
        lblImporterID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblImporterID.Appearance.ForeColor = System.Drawing.Color.Maroon
        lblImporterID.Appearance.Options.UseFont = True
        lblImporterID.Appearance.Options.UseForeColor = True
        lblImporterID.Location = New System.Drawing.Point(444, 25)
        lblImporterID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        lblImporterID.Name = "lblImporterID"
        lblImporterID.Size = New System.Drawing.Size(49, 18)
        lblImporterID.TabIndex = 157
        lblImporterID.Text = "I-###"
        ' 
        ' lblImporterCode
        ' 
        lblImporterCode.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblImporterCode.Appearance.ForeColor = System.Drawing.Color.Maroon
        lblImporterCode.Appearance.Options.UseFont = True
        lblImporterCode.Appearance.Options.UseForeColor = True
        lblImporterCode.Location = New System.Drawing.Point(444, 50)
        lblImporterCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        lblImporterCode.Name = "lblImporterCode"
        lblImporterCode.Size = New System.Drawing.Size(28, 18)
        lblImporterCode.TabIndex = 156
        lblImporterCode.Text = "TIN"
        ' 
        ' LabelControl4
        ' 
        LabelControl4.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl4.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl4.Appearance.Options.UseFont = True
        LabelControl4.Appearance.Options.UseForeColor = True
        LabelControl4.Location = New System.Drawing.Point(413, 50)
        LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl4.Name = "LabelControl4"
        LabelControl4.Size = New System.Drawing.Size(23, 16)
        LabelControl4.TabIndex = 32
        LabelControl4.Text = "No."
        ' 
        ' cbo_cat_importers
        ' 
        cbo_cat_importers.EnterMoveNextControl = True
        cbo_cat_importers.Location = New System.Drawing.Point(140, 25)
        cbo_cat_importers.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        cbo_cat_importers.Name = "cbo_cat_importers"
        cbo_cat_importers.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbo_cat_importers.Properties.Appearance.Options.UseFont = True
        cbo_cat_importers.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cbo_cat_importers.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("code", "Name5", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Name of Importer", 200), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("street", "Name7", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("city", "Name8", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tin_number", "Name21", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        cbo_cat_importers.Properties.NullText = ""
        cbo_cat_importers.Size = New System.Drawing.Size(257, 23)
        cbo_cat_importers.StyleController = StyleController1
        cbo_cat_importers.TabIndex = 0
        cbo_cat_importers.ToolTip = "Name of the importer of the cargo."
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule11.ErrorText = "This value is not valid"
        DxValidationProvider2.SetValidationRule(cbo_cat_importers, ConditionValidationRule11)
        ' 
        ' GroupBox4
        ' 
        GroupBox4.BackColor = System.Drawing.Color.White
        GroupBox4.Controls.Add(TextTransportMode)
        GroupBox4.Controls.Add(LabelControl220)
        GroupBox4.Controls.Add(LabelControl64)
        GroupBox4.Controls.Add(cbo_cat_vessel)
        GroupBox4.Controls.Add(LabelControl76)
        GroupBox4.Controls.Add(cbo_cat_agreements)
        GroupBox4.Controls.Add(LabelControl20)
        GroupBox4.Controls.Add(textdischargePlace)
        GroupBox4.Controls.Add(LabelControl18)
        GroupBox4.Controls.Add(cbo_cat_goodsLocations)
        GroupBox4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox4.ForeColor = System.Drawing.Color.DarkBlue
        GroupBox4.Location = New System.Drawing.Point(1, 305)
        GroupBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        GroupBox4.Size = New System.Drawing.Size(512, 130)
        GroupBox4.TabIndex = 3
        GroupBox4.TabStop = False
        GroupBox4.Text = "Transport Info"
        ' 
        ' TextTransportMode
        ' 
        TextTransportMode.EnterMoveNextControl = True
        TextTransportMode.Location = New System.Drawing.Point(458, 71)
        TextTransportMode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        TextTransportMode.Name = "TextTransportMode"
        TextTransportMode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextTransportMode.Properties.Appearance.Options.UseFont = True
        TextTransportMode.Properties.ReadOnly = True
        TextTransportMode.Size = New System.Drawing.Size(34, 23)
        TextTransportMode.StyleController = StyleController1
        TextTransportMode.TabIndex = 107
        TextTransportMode.ToolTip = "Second part of the Financial transaction"
        ConditionValidationRule4.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule4.ErrorText = "This value is not valid"
        DxValidationProvider2.SetValidationRule(TextTransportMode, ConditionValidationRule4)
        TextTransportMode.Visible = False
        ' 
        ' LabelControl220
        ' 
        LabelControl220.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl220.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl220.Appearance.Options.UseFont = True
        LabelControl220.Appearance.Options.UseForeColor = True
        LabelControl220.Location = New System.Drawing.Point(416, 73)
        LabelControl220.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl220.Name = "LabelControl220"
        LabelControl220.Size = New System.Drawing.Size(37, 16)
        LabelControl220.TabIndex = 106
        LabelControl220.Text = "Mode"
        LabelControl220.Visible = False
        ' 
        ' LabelControl64
        ' 
        LabelControl64.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl64.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl64.Appearance.Options.UseFont = True
        LabelControl64.Appearance.Options.UseForeColor = True
        LabelControl64.Location = New System.Drawing.Point(9, 20)
        LabelControl64.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl64.Name = "LabelControl64"
        LabelControl64.Size = New System.Drawing.Size(117, 16)
        LabelControl64.TabIndex = 100
        LabelControl64.Text = "Transport Vessel"
        ' 
        ' cbo_cat_vessel
        ' 
        cbo_cat_vessel.EnterMoveNextControl = True
        cbo_cat_vessel.Location = New System.Drawing.Point(135, 20)
        cbo_cat_vessel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        cbo_cat_vessel.Name = "cbo_cat_vessel"
        cbo_cat_vessel.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbo_cat_vessel.Properties.Appearance.Options.UseFont = True
        cbo_cat_vessel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cbo_cat_vessel.Properties.NullText = ""
        cbo_cat_vessel.Size = New System.Drawing.Size(357, 23)
        cbo_cat_vessel.StyleController = StyleController1
        cbo_cat_vessel.TabIndex = 0
        cbo_cat_vessel.ToolTip = "Vessel on which the goods were shipped"
        ConditionValidationRule5.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule5.ErrorText = "This value is not valid"
        DxValidationProvider2.SetValidationRule(cbo_cat_vessel, ConditionValidationRule5)
        ' 
        ' LabelControl76
        ' 
        LabelControl76.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl76.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl76.Appearance.Options.UseFont = True
        LabelControl76.Appearance.Options.UseForeColor = True
        LabelControl76.Location = New System.Drawing.Point(9, 46)
        LabelControl76.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl76.Name = "LabelControl76"
        LabelControl76.Size = New System.Drawing.Size(118, 16)
        LabelControl76.TabIndex = 105
        LabelControl76.Text = "Trade Agreement"
        ' 
        ' cbo_cat_agreements
        ' 
        cbo_cat_agreements.EnterMoveNextControl = True
        cbo_cat_agreements.Location = New System.Drawing.Point(135, 46)
        cbo_cat_agreements.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        cbo_cat_agreements.Name = "cbo_cat_agreements"
        cbo_cat_agreements.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cbo_cat_agreements.Properties.Appearance.Options.UseFont = True
        cbo_cat_agreements.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cbo_cat_agreements.Properties.NullText = ""
        cbo_cat_agreements.Size = New System.Drawing.Size(357, 23)
        cbo_cat_agreements.StyleController = StyleController1
        cbo_cat_agreements.TabIndex = 1
        cbo_cat_agreements.ToolTip = "Trade Agreement Type"
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        DxValidationProvider2.SetValidationRule(cbo_cat_agreements, ConditionValidationRule6)
        ' 
        ' LabelControl20
        ' 
        LabelControl20.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelControl20.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        LabelControl20.Appearance.Options.UseFont = True
        LabelControl20.Appearance.Options.UseForeColor = True
        LabelControl20.Location = New System.Drawing.Point(9, 70)
        LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        LabelControl20.Name = "LabelControl20"
        LabelControl20.Size = New System.Drawing.Size(110, 16)
        LabelControl20.TabIndex = 23
        LabelControl20.Text = "Place/Discharge"
        ' 
        ' textdischargePlace
        ' 
        textdischargePlace.EnterMoveNextControl = True
        textdischargePlace.Location = New System.Drawing.Point(135, 70)
        textdischargePlace.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        textdischargePlace.Name = "textdischargePlace"
        textdischargePlace.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        textdischargePlace.Properties.Appearance.Options.UseFont = True
        textdischargePlace.Size = New System.Drawing.Size(262, 23)
        textdischargePlace.StyleController = StyleController1
        textdischargePlace.TabIndex = 2
        textdischargePlace.ToolTip = "Double Click for list of discharge locations (local)"
    End Sub
End Class
