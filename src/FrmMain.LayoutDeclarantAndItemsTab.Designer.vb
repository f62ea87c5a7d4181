Imports DevExpress.XtraReports.UI
Imports System.Management
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports MySql.Data.MySqlClient
Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim ConditionValidationRule6 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule7 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule9 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule18 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule28 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule22 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule27 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule25 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule26 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        ConditionValidationRule6.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule6.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.textdischargePlace, ConditionValidationRule6)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(9, 95)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(105, 16)
        Me.LabelControl18.TabIndex = 21
        Me.LabelControl18.Text = "Goods Location"
        Me.cbo_cat_goodsLocations.EnterMoveNextControl = True
        Me.cbo_cat_goodsLocations.Location = New System.Drawing.Point(135, 95)
        Me.cbo_cat_goodsLocations.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_goodsLocations.Name = "cbo_cat_goodsLocations"
        Me.cbo_cat_goodsLocations.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_goodsLocations.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_goodsLocations.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_goodsLocations.Properties.NullText = ""
        Me.cbo_cat_goodsLocations.Size = New System.Drawing.Size(357, 23)
        Me.cbo_cat_goodsLocations.StyleController = Me.StyleController1
        Me.cbo_cat_goodsLocations.TabIndex = 3
        Me.cbo_cat_goodsLocations.ToolTip = "Where are the goods currently sitting (first importation)"
        ConditionValidationRule7.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule7.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_cat_goodsLocations, ConditionValidationRule7)
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.LabelControl251)
        Me.GroupBox3.Controls.Add(Me.lblDeclarantCode)
        Me.GroupBox3.Controls.Add(Me.LabelControl217)
        Me.GroupBox3.Controls.Add(Me.cbo_cat_declarants)
        Me.GroupBox3.Controls.Add(Me.textrepresentative)
        Me.GroupBox3.Controls.Add(Me.LabelControl156)
        Me.GroupBox3.Controls.Add(Me.btncopyname)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox3.Location = New System.Drawing.Point(1, 213)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(512, 91)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Declarant"
        Me.LabelControl251.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl251.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl251.Appearance.Options.UseFont = True
        Me.LabelControl251.Appearance.Options.UseForeColor = True
        Me.LabelControl251.Location = New System.Drawing.Point(9, 25)
        Me.LabelControl251.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl251.Name = "LabelControl251"
        Me.LabelControl251.Size = New System.Drawing.Size(119, 16)
        Me.LabelControl251.TabIndex = 160
        Me.LabelControl251.Text = "Declarant's Name"
        Me.lblDeclarantCode.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeclarantCode.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblDeclarantCode.Appearance.Options.UseFont = True
        Me.lblDeclarantCode.Appearance.Options.UseForeColor = True
        Me.lblDeclarantCode.Location = New System.Drawing.Point(444, 25)
        Me.lblDeclarantCode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblDeclarantCode.Name = "lblDeclarantCode"
        Me.lblDeclarantCode.Size = New System.Drawing.Size(53, 18)
        Me.lblDeclarantCode.TabIndex = 155
        Me.lblDeclarantCode.Text = "D-###"
        Me.LabelControl217.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl217.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl217.Appearance.Options.UseFont = True
        Me.LabelControl217.Appearance.Options.UseForeColor = True
        Me.LabelControl217.Location = New System.Drawing.Point(413, 25)
        Me.LabelControl217.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl217.Name = "LabelControl217"
        Me.LabelControl217.Size = New System.Drawing.Size(23, 16)
        Me.LabelControl217.TabIndex = 139
        Me.LabelControl217.Text = "No."
        Me.cbo_cat_declarants.EnterMoveNextControl = True
        Me.cbo_cat_declarants.Location = New System.Drawing.Point(140, 25)
        Me.cbo_cat_declarants.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_declarants.Name = "cbo_cat_declarants"
        Me.cbo_cat_declarants.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_declarants.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_declarants.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_declarants.Properties.NullText = ""
        Me.cbo_cat_declarants.Size = New System.Drawing.Size(257, 23)
        Me.cbo_cat_declarants.StyleController = Me.StyleController1
        Me.cbo_cat_declarants.TabIndex = 0
        Me.cbo_cat_declarants.ToolTip = "The name of the Customs Broker handling the paper work"
        ConditionValidationRule9.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule9.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_cat_declarants, ConditionValidationRule9)
        Me.textrepresentative.EnterMoveNextControl = True
        Me.textrepresentative.Location = New System.Drawing.Point(140, 50)
        Me.textrepresentative.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrepresentative.Name = "textrepresentative"
        Me.textrepresentative.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrepresentative.Properties.Appearance.Options.UseFont = True
        Me.textrepresentative.Size = New System.Drawing.Size(257, 23)
        Me.textrepresentative.StyleController = Me.StyleController1
        Me.textrepresentative.TabIndex = 1
        Me.textrepresentative.ToolTip = "The Name of the Broker handling this transaction"
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.textrepresentative, ConditionValidationRule18)
        Me.LabelControl156.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl156.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl156.Appearance.Options.UseFont = True
        Me.LabelControl156.Appearance.Options.UseForeColor = True
        Me.LabelControl156.Location = New System.Drawing.Point(9, 50)
        Me.LabelControl156.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl156.Name = "LabelControl156"
        Me.LabelControl156.Size = New System.Drawing.Size(108, 16)
        Me.LabelControl156.TabIndex = 138
        Me.LabelControl156.Text = "Represented by"
        Me.btncopyname.Location = New System.Drawing.Point(432, 50)
        Me.btncopyname.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncopyname.Name = "btncopyname"
        Me.btncopyname.Size = New System.Drawing.Size(61, 27)
        Me.btncopyname.TabIndex = 154
        Me.btncopyname.Text = "Copy Name"
        Me.ToolTipController1.SetToolTip(Me.btncopyname, "Copy the Name of the declarant into the Representative field")
        Me.btncopyname.UseVisualStyleBackColor = True
        Me.GroupBox6.BackColor = System.Drawing.Color.White
        Me.GroupBox6.Controls.Add(Me.textbranchid)
        Me.GroupBox6.Controls.Add(Me.LabelControl3)
        Me.GroupBox6.Controls.Add(Me.cbo_cat_paymentterms)
        Me.GroupBox6.Controls.Add(Me.LabelControl17)
        Me.GroupBox6.Controls.Add(Me.LabelControl16)
        Me.GroupBox6.Controls.Add(Me.cbo_cat_banks)
        Me.GroupBox6.Controls.Add(Me.LabelControl158)
        Me.GroupBox6.Controls.Add(Me.textfinancials)
        Me.GroupBox6.Controls.Add(Me.textsubclassification)
        Me.GroupBox6.Controls.Add(Me.LabelControl159)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox6.Location = New System.Drawing.Point(514, 1)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(505, 215)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Financial and Banking Information"
        Me.textbranchid.EnterMoveNextControl = True
        Me.textbranchid.Location = New System.Drawing.Point(136, 151)
        Me.textbranchid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textbranchid.Name = "textbranchid"
        Me.textbranchid.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textbranchid.Properties.Appearance.Options.UseFont = True
        Me.textbranchid.Properties.ReadOnly = True
        Me.textbranchid.Size = New System.Drawing.Size(355, 23)
        Me.textbranchid.StyleController = Me.StyleController1
        Me.textbranchid.TabIndex = 150
        Me.textbranchid.ToolTip = "Second part of the Financial transaction"
        ConditionValidationRule28.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule28.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.textbranchid, ConditionValidationRule28)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(7, 153)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl3.TabIndex = 149
        Me.LabelControl3.Text = "Bank Branch #"
        Me.cbo_cat_paymentterms.EnterMoveNextControl = True
        Me.cbo_cat_paymentterms.Location = New System.Drawing.Point(136, 89)
        Me.cbo_cat_paymentterms.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_paymentterms.Name = "cbo_cat_paymentterms"
        Me.cbo_cat_paymentterms.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_paymentterms.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_paymentterms.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_paymentterms.Properties.NullText = ""
        Me.cbo_cat_paymentterms.Size = New System.Drawing.Size(355, 23)
        Me.cbo_cat_paymentterms.StyleController = Me.StyleController1
        Me.cbo_cat_paymentterms.TabIndex = 2
        Me.cbo_cat_paymentterms.ToolTip = "How are these goods being paid for."
        ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule22.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_cat_paymentterms, ConditionValidationRule22)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(7, 92)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(97, 16)
        Me.LabelControl17.TabIndex = 146
        Me.LabelControl17.Text = "Term/Payment"
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(7, 123)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl16.TabIndex = 145
        Me.LabelControl16.Text = "Bank Branch"
        Me.cbo_cat_banks.EnterMoveNextControl = True
        Me.cbo_cat_banks.Location = New System.Drawing.Point(136, 121)
        Me.cbo_cat_banks.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_banks.Name = "cbo_cat_banks"
        Me.cbo_cat_banks.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_banks.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_banks.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_banks.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Name1", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("branch_code", "Name2", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("branchid", "Name3", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("branch_name", "Name4", 200)})
        Me.cbo_cat_banks.Properties.NullText = ""
        Me.cbo_cat_banks.Size = New System.Drawing.Size(355, 23)
        Me.cbo_cat_banks.StyleController = Me.StyleController1
        Me.cbo_cat_banks.TabIndex = 3
        Me.cbo_cat_banks.ToolTip = "Bank Branch where the duties will be paid"
        ConditionValidationRule27.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule27.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_cat_banks, ConditionValidationRule27)
        Me.LabelControl158.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl158.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl158.Appearance.Options.UseFont = True
        Me.LabelControl158.Appearance.Options.UseForeColor = True
        Me.LabelControl158.Location = New System.Drawing.Point(7, 34)
        Me.LabelControl158.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl158.Name = "LabelControl158"
        Me.LabelControl158.Size = New System.Drawing.Size(107, 16)
        Me.LabelControl158.TabIndex = 141
        Me.LabelControl158.Text = "Financial Trans."
        Me.textfinancials.EnterMoveNextControl = True
        Me.textfinancials.Location = New System.Drawing.Point(136, 28)
        Me.textfinancials.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textfinancials.Name = "textfinancials"
        Me.textfinancials.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.textfinancials.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textfinancials.Properties.Appearance.Options.UseBackColor = True
        Me.textfinancials.Properties.Appearance.Options.UseFont = True
        Me.textfinancials.Properties.AppearanceFocused.BackColor = System.Drawing.Color.LemonChiffon
        Me.textfinancials.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.textfinancials.Properties.ReadOnly = True
        Me.textfinancials.Size = New System.Drawing.Size(355, 23)
        Me.textfinancials.TabIndex = 0
        Me.textfinancials.ToolTip = "Type of Financial transaction - double click or page down to load the list"
        ConditionValidationRule25.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule25.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.textfinancials, ConditionValidationRule25)
        Me.textsubclassification.EnterMoveNextControl = True
        Me.textsubclassification.Location = New System.Drawing.Point(136, 59)
        Me.textsubclassification.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsubclassification.Name = "textsubclassification"
        Me.textsubclassification.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsubclassification.Properties.Appearance.Options.UseFont = True
        Me.textsubclassification.Properties.ReadOnly = True
        Me.textsubclassification.Size = New System.Drawing.Size(355, 23)
        Me.textsubclassification.StyleController = Me.StyleController1
        Me.textsubclassification.TabIndex = 1
        Me.textsubclassification.ToolTip = "Second part of the Financial transaction"
        ConditionValidationRule26.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule26.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.textsubclassification, ConditionValidationRule26)
        Me.LabelControl159.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl159.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl159.Appearance.Options.UseFont = True
        Me.LabelControl159.Appearance.Options.UseForeColor = True
        Me.LabelControl159.Location = New System.Drawing.Point(7, 64)
        Me.LabelControl159.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl159.Name = "LabelControl159"
        Me.LabelControl159.Size = New System.Drawing.Size(123, 16)
        Me.LabelControl159.TabIndex = 144
        Me.LabelControl159.Text = "Sub-Classification"
        Me.XtraTabPage8.Appearance.PageClient.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XtraTabPage8.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage8.Controls.Add(Me.XtraTabControl1)
        Me.XtraTabPage8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.PageVisible = False
        Me.XtraTabPage8.Size = New System.Drawing.Size(1363, 705)
        Me.XtraTabPage8.Text = "Invoice Items"
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.Appearance.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.Appearance.Options.UseForeColor = True
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.ForeColor = System.Drawing.Color.Black
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Enabled = False
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraItemsTab
        Me.XtraTabControl1.Size = New System.Drawing.Size(1363, 705)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraItemsTab, Me.XtraVehicleTab, Me.XtraTabPage13})
        Me.XtraItemsTab.Appearance.PageClient.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XtraItemsTab.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraItemsTab.Controls.Add(Me.Panel14)
        Me.XtraItemsTab.Controls.Add(Me.Panel13)
        Me.XtraItemsTab.Controls.Add(Me.Panel11)
        Me.XtraItemsTab.Controls.Add(Me.Panel4)
        Me.XtraItemsTab.Controls.Add(Me.PanelControl7)
        Me.XtraItemsTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraItemsTab.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraItemsTab.Name = "XtraItemsTab"
        Me.XtraItemsTab.Size = New System.Drawing.Size(1354, 671)
        Me.XtraItemsTab.Text = "Invoice / Document Details"
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel14.Controls.Add(Me.btnelectronic)
        Me.Panel14.Controls.Add(Me.BTNNewItem)
        Me.Panel14.Controls.Add(Me.btngetpo)
        Me.Panel14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel14.Location = New System.Drawing.Point(3, 614)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(460, 52)
        Me.Panel14.TabIndex = 184
        Me.btnelectronic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnelectronic.Appearance.BackColor = System.Drawing.Color.Beige
        Me.btnelectronic.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnelectronic.Appearance.Options.UseBackColor = True
        Me.btnelectronic.Appearance.Options.UseFont = True
        Me.btnelectronic.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnelectronic.ImageIndex = 59
        Me.btnelectronic.ImageList = Me.ImageCollection2
        Me.btnelectronic.Location = New System.Drawing.Point(156, 2)
        Me.btnelectronic.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnelectronic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnelectronic.Name = "btnelectronic"
        Me.btnelectronic.Size = New System.Drawing.Size(142, 44)
        Me.btnelectronic.TabIndex = 207
        Me.btnelectronic.Text = "Import Items"
        Me.btnelectronic.ToolTip = "Import invoice items from Excel spreadsheet"
        Me.BTNNewItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTNNewItem.Appearance.BackColor = System.Drawing.Color.Beige
        Me.BTNNewItem.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNNewItem.Appearance.Options.UseBackColor = True
        Me.BTNNewItem.Appearance.Options.UseFont = True
        Me.BTNNewItem.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.BTNNewItem.Enabled = False
        Me.BTNNewItem.Location = New System.Drawing.Point(7, 2)
        Me.BTNNewItem.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BTNNewItem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BTNNewItem.Name = "BTNNewItem"
        Me.BTNNewItem.Size = New System.Drawing.Size(142, 44)
        Me.BTNNewItem.TabIndex = 58
        Me.BTNNewItem.Text = "New Line (F4)"
        Me.BTNNewItem.ToolTip = "Add Invoice items"
        Me.btngetpo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btngetpo.Appearance.BackColor = System.Drawing.Color.Beige
        Me.btngetpo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btngetpo.Appearance.Options.UseBackColor = True
        Me.btngetpo.Appearance.Options.UseFont = True
        Me.btngetpo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btngetpo.Enabled = False
        Me.btngetpo.Location = New System.Drawing.Point(307, 2)
        Me.btngetpo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btngetpo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btngetpo.Name = "btngetpo"
        Me.btngetpo.Size = New System.Drawing.Size(142, 44)
        Me.btngetpo.TabIndex = 206
        Me.btngetpo.Text = "Get From PO"
        Me.btngetpo.ToolTip = "Import Items from Purchase Order "
        Me.Panel13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel13.Controls.Add(Me.btnexit)
        Me.Panel13.Controls.Add(Me.btnaddlcost)
        Me.Panel13.Controls.Add(Me.btnnavigatelast)
        Me.Panel13.Controls.Add(Me.btnnavigatenext)
        Me.Panel13.Controls.Add(Me.XtraTariff)
        Me.Panel13.Controls.Add(Me.PanelControl5)
        Me.Panel13.Controls.Add(Me.btnnavigateprevious)
        Me.Panel13.Controls.Add(Me.btnSaveitem)
        Me.Panel13.Controls.Add(Me.btnnavigationhome)
        Me.Panel13.Controls.Add(Me.btnclassify)
        Me.Panel13.Controls.Add(Me.btntariff)
        Me.Panel13.Controls.Add(Me.btnDeleteItem)
        Me.Panel13.Location = New System.Drawing.Point(472, 614)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(875, 52)
        Me.Panel13.TabIndex = 183
        Me.btnexit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnexit.Appearance.BackColor = System.Drawing.Color.Beige
        Me.btnexit.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.Appearance.Options.UseBackColor = True
        Me.btnexit.Appearance.Options.UseFont = True
        Me.btnexit.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnexit.ImageIndex = 1
        Me.btnexit.ImageList = Me.ImageCollection2
        Me.btnexit.Location = New System.Drawing.Point(738, 4)
        Me.btnexit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(128, 44)
        Me.btnexit.TabIndex = 57
        Me.btnexit.Text = "Exit "
        Me.btnaddlcost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnaddlcost.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnaddlcost.Appearance.Options.UseFont = True
        Me.btnaddlcost.Enabled = False
        Me.btnaddlcost.Location = New System.Drawing.Point(1126, 9)
        Me.btnaddlcost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnaddlcost.Name = "btnaddlcost"
        Me.btnaddlcost.Size = New System.Drawing.Size(69, 37)
        Me.btnaddlcost.TabIndex = 167
        Me.btnaddlcost.Text = "Oth. Costs"
        Me.btnaddlcost.Visible = False
        Me.btnnavigatelast.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnavigatelast.Appearance.Options.UseFont = True
        Me.btnnavigatelast.Location = New System.Drawing.Point(644, 10)
        Me.btnnavigatelast.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnavigatelast.Name = "btnnavigatelast"
        Me.btnnavigatelast.Size = New System.Drawing.Size(45, 28)
        Me.btnnavigatelast.TabIndex = 171
        Me.btnnavigatelast.Text = ">>|"
        Me.btnnavigatelast.ToolTip = "Move to  / display the last record"
        Me.btnnavigatelast.Visible = False
        Me.btnnavigatenext.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnavigatenext.Appearance.Options.UseFont = True
        Me.btnnavigatenext.Location = New System.Drawing.Point(696, 10)
        Me.btnnavigatenext.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnavigatenext.Name = "btnnavigatenext"
        Me.btnnavigatenext.Size = New System.Drawing.Size(45, 28)
        Me.btnnavigatenext.TabIndex = 170
        Me.btnnavigatenext.Text = ">"
        Me.btnnavigatenext.ToolTip = "Display the next record"
        Me.btnnavigatenext.Visible = False
        Me.XtraTariff.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTariff.Location = New System.Drawing.Point(1072, 2)
        Me.XtraTariff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTariff.Name = "XtraTariff"
        Me.XtraTariff.SelectedTabPage = Me.XtraTabPage5
        Me.XtraTariff.Size = New System.Drawing.Size(29, 37)
        Me.XtraTariff.TabIndex = 15
        Me.XtraTariff.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage4, Me.XtraTabPage7})
        Me.XtraTariff.Visible = False
        Me.XtraTabPage5.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(20, 4)
        Me.XtraTabPage5.Text = "Items on selected entry"
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.LabelControl92)
        Me.PanelControl3.Location = New System.Drawing.Point(3, 4)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(20, 9)
        Me.PanelControl3.TabIndex = 14
        Me.LabelControl92.Location = New System.Drawing.Point(0, 2)
        Me.LabelControl92.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl92.Name = "LabelControl92"
        Me.LabelControl92.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl92.TabIndex = 1
        Me.LabelControl92.Text = "LabelControl92"
        Me.XtraTabPage6.Controls.Add(Me.PanelControl6)
        Me.XtraTabPage6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.PageVisible = False
        Me.XtraTabPage6.Size = New System.Drawing.Size(20, 4)
        Me.XtraTabPage6.Text = "Customs Procedure Codes (CPC)"
        Me.PanelControl6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl6.Controls.Add(Me.cpcgrid)
        Me.PanelControl6.Location = New System.Drawing.Point(3, 4)
        Me.PanelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(573, 804)
        Me.PanelControl6.TabIndex = 1
        Me.cpcgrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cpcgrid.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cpcgrid.Location = New System.Drawing.Point(2, 2)
        Me.cpcgrid.MainView = Me.GridView3
        Me.cpcgrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    End Sub

End Class
