Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors
Imports MySql.Data.MySqlClient
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim ConditionValidationRule11 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule12 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule13 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule14 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule15 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule16 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule17 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule18 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule19 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule20 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule21 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule22 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim LookUpColumnInfo5() As DevExpress.XtraEditors.Controls.LookUpColumnInfo
        Me.LabelControl207.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl207.Appearance.Options.UseFont = True
        Me.LabelControl207.Location = New System.Drawing.Point(20, 175)
        Me.LabelControl207.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl207.Name = "LabelControl207"
        Me.LabelControl207.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl207.TabIndex = 210
        Me.LabelControl207.Text = "Submitted"
        '
        'LabelControl202
        '
        Me.LabelControl202.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl202.Appearance.Options.UseFont = True
        Me.LabelControl202.Location = New System.Drawing.Point(255, 150)
        Me.LabelControl202.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl202.Name = "LabelControl202"
        Me.LabelControl202.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl202.TabIndex = 209
        Me.LabelControl202.Text = "Consignment"
        '
        'TextConsignment
        '
        Me.TextConsignment.EnterMoveNextControl = True
        Me.TextConsignment.Location = New System.Drawing.Point(377, 150)
        Me.TextConsignment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextConsignment.Name = "TextConsignment"
        Me.TextConsignment.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TextConsignment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextConsignment.Properties.Appearance.Options.UseBackColor = True
        Me.TextConsignment.Properties.Appearance.Options.UseFont = True
        Me.TextConsignment.Properties.MaxLength = 100
        Me.TextConsignment.Size = New System.Drawing.Size(231, 23)
        Me.TextConsignment.StyleController = Me.StyleController1
        Me.TextConsignment.TabIndex = 12
        Me.TextConsignment.ToolTip = "The data entered in this field appears in the Container application"
        '
        'LabelControl98
        '
        Me.LabelControl98.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl98.Appearance.Options.UseFont = True
        Me.LabelControl98.Location = New System.Drawing.Point(913, 155)
        Me.LabelControl98.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl98.Name = "LabelControl98"
        Me.LabelControl98.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl98.TabIndex = 203
        Me.LabelControl98.Text = "Entry Status"
        '
        'textstatus
        '
        Me.textstatus.Location = New System.Drawing.Point(903, 175)
        Me.textstatus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textstatus.Name = "textstatus"
        Me.textstatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textstatus.Properties.Appearance.Options.UseFont = True
        Me.textstatus.Properties.Appearance.Options.UseTextOptions = True
        Me.textstatus.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.textstatus.Properties.ReadOnly = True
        Me.textstatus.Size = New System.Drawing.Size(114, 23)
        Me.textstatus.StyleController = Me.StyleController1
        Me.textstatus.TabIndex = 10
        Me.textstatus.TabStop = False
        Me.textstatus.ToolTip = "Current Status of this entry"
        '
        'textdescription
        '
        Me.textdescription.EnterMoveNextControl = True
        Me.textdescription.Location = New System.Drawing.Point(377, 126)
        Me.textdescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdescription.Name = "textdescription"
        Me.textdescription.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.textdescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdescription.Properties.Appearance.Options.UseBackColor = True
        Me.textdescription.Properties.Appearance.Options.UseFont = True
        Me.textdescription.Properties.MaxLength = 100
        Me.textdescription.Size = New System.Drawing.Size(231, 23)
        Me.textdescription.StyleController = Me.StyleController1
        Me.textdescription.TabIndex = 11
        Me.textdescription.ToolTip = "The data entered in this field appears in the Container application"
        '
        'textlossrate
        '
        Me.textlossrate.Location = New System.Drawing.Point(558, 25)
        Me.textlossrate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textlossrate.Name = "textlossrate"
        Me.textlossrate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textlossrate.Properties.Appearance.Options.UseFont = True
        Me.textlossrate.Properties.Appearance.Options.UseTextOptions = True
        Me.textlossrate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.textlossrate.Properties.Mask.EditMask = "f6"
        Me.textlossrate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textlossrate.Properties.ReadOnly = True
        Me.textlossrate.Size = New System.Drawing.Size(10, 23)
        Me.textlossrate.StyleController = Me.StyleController1
        Me.textlossrate.TabIndex = 4
        Me.textlossrate.ToolTip = "Change Loss Rate for this entry in Additional Cost form"
        ConditionValidationRule11.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.GreaterOrEqual
        ConditionValidationRule11.ErrorText = "This value is not valid"
        ConditionValidationRule11.Value1 = 0
        Me.DxValidationProvider2.SetValidationRule(Me.textlossrate, ConditionValidationRule11)
        Me.textlossrate.Visible = False
        '
        'LabelControl102
        '
        Me.LabelControl102.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl102.Appearance.Options.UseFont = True
        Me.LabelControl102.Location = New System.Drawing.Point(255, 126)
        Me.LabelControl102.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl102.Name = "LabelControl102"
        Me.LabelControl102.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl102.TabIndex = 123
        Me.LabelControl102.Text = "General Desc."
        '
        'textInvoice_number
        '
        Me.textInvoice_number.EnterMoveNextControl = True
        Me.textInvoice_number.Location = New System.Drawing.Point(97, 50)
        Me.textInvoice_number.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textInvoice_number.Name = "textInvoice_number"
        Me.textInvoice_number.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.textInvoice_number.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textInvoice_number.Properties.Appearance.Options.UseBackColor = True
        Me.textInvoice_number.Properties.Appearance.Options.UseFont = True
        Me.textInvoice_number.Properties.MaxLength = 25
        Me.textInvoice_number.Size = New System.Drawing.Size(132, 23)
        Me.textInvoice_number.StyleController = Me.StyleController1
        Me.textInvoice_number.TabIndex = 1
        Me.textInvoice_number.ToolTip = "First invoice number"
        ConditionValidationRule12.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule12.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.textInvoice_number, ConditionValidationRule12)
        '
        'dtDocument_received
        '
        Me.dtDocument_received.EditValue = Nothing
        Me.dtDocument_received.EnterMoveNextControl = True
        Me.dtDocument_received.Location = New System.Drawing.Point(97, 150)
        Me.dtDocument_received.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtDocument_received.Name = "dtDocument_received"
        Me.dtDocument_received.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDocument_received.Properties.Appearance.Options.UseFont = True
        Me.dtDocument_received.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDocument_received.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDocument_received.Size = New System.Drawing.Size(132, 23)
        Me.dtDocument_received.StyleController = Me.StyleController1
        Me.dtDocument_received.TabIndex = 5
        Me.dtDocument_received.ToolTip = "Date when the documents were received by broker"
        ConditionValidationRule13.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule13.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.dtDocument_received, ConditionValidationRule13)
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(20, 150)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl9.TabIndex = 98
        Me.LabelControl9.Text = "Doc. R'cd"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(20, 50)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl7.TabIndex = 10
        Me.LabelControl7.Text = "Invoice #"
        '
        'LabelControl78
        '
        Me.LabelControl78.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl78.Appearance.Options.UseFont = True
        Me.LabelControl78.Location = New System.Drawing.Point(255, 50)
        Me.LabelControl78.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl78.Name = "LabelControl78"
        Me.LabelControl78.Size = New System.Drawing.Size(105, 16)
        Me.LabelControl78.TabIndex = 109
        Me.LabelControl78.Text = "Document Type"
        '
        'dt_duedate
        '
        Me.dt_duedate.EditValue = Nothing
        Me.dt_duedate.EnterMoveNextControl = True
        Me.dt_duedate.Location = New System.Drawing.Point(97, 100)
        Me.dt_duedate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dt_duedate.Name = "dt_duedate"
        Me.dt_duedate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dt_duedate.Properties.Appearance.Options.UseFont = True
        Me.dt_duedate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dt_duedate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dt_duedate.Size = New System.Drawing.Size(132, 23)
        Me.dt_duedate.StyleController = Me.StyleController1
        Me.dt_duedate.TabIndex = 3
        Me.dt_duedate.ToolTip = "Date when entry to be submitted to customs"
        ConditionValidationRule14.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule14.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.dt_duedate, ConditionValidationRule14)
        '
        'textdocumentnumber
        '
        Me.textdocumentnumber.EnterMoveNextControl = True
        Me.textdocumentnumber.Location = New System.Drawing.Point(377, 75)
        Me.textdocumentnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textdocumentnumber.Name = "textdocumentnumber"
        Me.textdocumentnumber.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.textdocumentnumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdocumentnumber.Properties.Appearance.Options.UseBackColor = True
        Me.textdocumentnumber.Properties.Appearance.Options.UseFont = True
        Me.textdocumentnumber.Size = New System.Drawing.Size(231, 23)
        Me.textdocumentnumber.StyleController = Me.StyleController1
        Me.textdocumentnumber.TabIndex = 9
        Me.textdocumentnumber.ToolTip = "Document Number eg - Manifest Number"
        ConditionValidationRule15.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule15.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.textdocumentnumber, ConditionValidationRule15)
        '
        'LabelControl81
        '
        Me.LabelControl81.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl81.Appearance.Options.UseFont = True
        Me.LabelControl81.Location = New System.Drawing.Point(20, 100)
        Me.LabelControl81.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl81.TabIndex = 114
        Me.LabelControl81.Text = "Due Date"
        '
        'btnviewlist
        '
        Me.btnviewlist.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnviewlist.Location = New System.Drawing.Point(574, 22)
        Me.btnviewlist.Margin = New System.Windows.Forms.Padding(1)
        Me.btnviewlist.Name = "btnviewlist"
        Me.btnviewlist.Size = New System.Drawing.Size(10, 25)
        Me.btnviewlist.TabIndex = 155
        Me.btnviewlist.Text = "View List"
        Me.ToolTipController1.SetToolTip(Me.btnviewlist, "View List of source documents from the Warehouse Ledger")
        Me.btnviewlist.UseVisualStyleBackColor = True
        Me.btnviewlist.Visible = False
        '
        'textreference_number
        '
        Me.textreference_number.EnterMoveNextControl = True
        Me.textreference_number.Location = New System.Drawing.Point(97, 25)
        Me.textreference_number.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textreference_number.Name = "textreference_number"
        Me.textreference_number.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.textreference_number.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textreference_number.Properties.Appearance.Options.UseBackColor = True
        Me.textreference_number.Properties.Appearance.Options.UseFont = True
        Me.textreference_number.Properties.MaxLength = 10
        Me.textreference_number.Size = New System.Drawing.Size(132, 23)
        Me.textreference_number.StyleController = Me.StyleController1
        Me.textreference_number.TabIndex = 0
        Me.textreference_number.ToolTip = "Used for internal purposes"
        ConditionValidationRule16.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule16.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.textreference_number, ConditionValidationRule16)
        '
        'LabelControl80
        '
        Me.LabelControl80.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl80.Appearance.Options.UseFont = True
        Me.LabelControl80.Location = New System.Drawing.Point(20, 75)
        Me.LabelControl80.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl80.TabIndex = 111
        Me.LabelControl80.Text = "Inv Date"
        '
        'cbo_cat_documenttype
        '
        Me.cbo_cat_documenttype.EnterMoveNextControl = True
        Me.cbo_cat_documenttype.Location = New System.Drawing.Point(377, 50)
        Me.cbo_cat_documenttype.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_documenttype.Name = "cbo_cat_documenttype"
        Me.cbo_cat_documenttype.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_documenttype.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_documenttype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        LookUpColumnInfo5 = New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("code", "Document Code", 50), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Document Description", 200)}
        Me.cbo_cat_documenttype.Properties.Columns.AddRange(LookUpColumnInfo5)
        Me.cbo_cat_documenttype.Properties.NullText = ""
        Me.cbo_cat_documenttype.Size = New System.Drawing.Size(248, 23)
        Me.cbo_cat_documenttype.StyleController = Me.StyleController1
        Me.cbo_cat_documenttype.TabIndex = 8
        Me.cbo_cat_documenttype.ToolTip = "Shipment documents (AWB, BOL etc)"
        ConditionValidationRule17.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule17.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_cat_documenttype, ConditionValidationRule17)
        '
        'dtInvoice_date
        '
        Me.dtInvoice_date.EditValue = Nothing
        Me.dtInvoice_date.EnterMoveNextControl = True
        Me.dtInvoice_date.Location = New System.Drawing.Point(97, 75)
        Me.dtInvoice_date.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtInvoice_date.Name = "dtInvoice_date"
        Me.dtInvoice_date.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtInvoice_date.Properties.Appearance.Options.UseFont = True
        Me.dtInvoice_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtInvoice_date.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtInvoice_date.Size = New System.Drawing.Size(132, 23)
        Me.dtInvoice_date.StyleController = Me.StyleController1
        Me.dtInvoice_date.TabIndex = 2
        Me.dtInvoice_date.ToolTip = "Date of the first invoice"
        ConditionValidationRule18.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule18.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.dtInvoice_date, ConditionValidationRule18)
        '
        'LabelControl79
        '
        Me.LabelControl79.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl79.Appearance.Options.UseFont = True
        Me.LabelControl79.Location = New System.Drawing.Point(254, 75)
        Me.LabelControl79.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl79.Name = "LabelControl79"
        Me.LabelControl79.Size = New System.Drawing.Size(114, 16)
        Me.LabelControl79.TabIndex = 110
        Me.LabelControl79.Text = "Transaction Doc."
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(20, 25)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(35, 16)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Ref #"
        '
        'textcontainer
        '
        Me.textcontainer.EnterMoveNextControl = True
        Me.textcontainer.Location = New System.Drawing.Point(377, 100)
        Me.textcontainer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textcontainer.Name = "textcontainer"
        Me.textcontainer.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textcontainer.Properties.Appearance.Options.UseFont = True
        Me.textcontainer.Properties.MaxLength = 20
        Me.textcontainer.Size = New System.Drawing.Size(231, 23)
        Me.textcontainer.StyleController = Me.StyleController1
        Me.textcontainer.TabIndex = 10
        Me.textcontainer.ToolTip = "Container number"
        ConditionValidationRule19.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule19.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.textcontainer, ConditionValidationRule19)
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(255, 100)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl8.TabIndex = 113
        Me.LabelControl8.Text = "Container #"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.SeaGreen
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.GroupBox10)
        Me.Panel6.Controls.Add(Me.GroupBox1)
        Me.Panel6.Controls.Add(Me.GroupBox2)
        Me.Panel6.Controls.Add(Me.GroupBox4)
        Me.Panel6.Controls.Add(Me.GroupBox3)
        Me.Panel6.Controls.Add(Me.GroupBox6)
        Me.Panel6.ForeColor = System.Drawing.Color.DarkGreen
        Me.Panel6.Location = New System.Drawing.Point(3, 4)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1023, 505)
        Me.Panel6.TabIndex = 181
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.White
        Me.GroupBox10.Controls.Add(Me.TextEdit8)
        Me.GroupBox10.Controls.Add(Me.LabelControl121)
        Me.GroupBox10.Controls.Add(Me.LabelControl2)
        Me.GroupBox10.Controls.Add(Me.cbo_Cat_countries)
        Me.GroupBox10.Controls.Add(Me.LabelControl15)
        Me.GroupBox10.Controls.Add(Me.cbo_cat_deliveryTerms)
        Me.GroupBox10.Controls.Add(Me.cbo_cat_destinationcountry)
        Me.GroupBox10.Controls.Add(Me.LabelControl157)
        Me.GroupBox10.Controls.Add(Me.LabelControl11)
        Me.GroupBox10.Controls.Add(Me.cbo_cat_currencies)
        Me.GroupBox10.Controls.Add(Me.textexchrate)
        Me.GroupBox10.Controls.Add(Me.LabelControl209)
        Me.GroupBox10.Controls.Add(Me.textPreviousPort)
        Me.GroupBox10.Controls.Add(Me.textpreviousname)
        Me.GroupBox10.Controls.Add(Me.LabelControl14)
        Me.GroupBox10.Controls.Add(Me.LabelControl21)
        Me.GroupBox10.Controls.Add(Me.textloadingPort)
        Me.GroupBox10.Controls.Add(Me.textloadingname)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.DarkBlue
        Me.GroupBox10.Location = New System.Drawing.Point(514, 213)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox10.Size = New System.Drawing.Size(505, 223)
        Me.GroupBox10.TabIndex = 5
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Country and Exchange Terms"
        '
        'TextEdit8
        '
        Me.TextEdit8.Location = New System.Drawing.Point(136, 180)
        Me.TextEdit8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit8.Properties.Mask.EditMask = "c"
        Me.TextEdit8.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit8.Properties.ReadOnly = True
        Me.TextEdit8.Size = New System.Drawing.Size(114, 23)
        Me.TextEdit8.StyleController = Me.StyleController1
        Me.TextEdit8.TabIndex = 151
        Me.TextEdit8.TabStop = False
        '
        'LabelControl121
        '
        Me.LabelControl121.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl121.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl121.Appearance.Options.UseFont = True
        Me.LabelControl121.Appearance.Options.UseForeColor = True
        Me.LabelControl121.Location = New System.Drawing.Point(7, 180)
        Me.LabelControl121.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl121.Name = "LabelControl121"
        Me.LabelControl121.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl121.TabIndex = 150
        Me.LabelControl121.Text = "Amt Invoiced"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(7, 75)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(116, 16)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Country of Origin"
        '
        'cbo_Cat_countries
        '
        Me.cbo_Cat_countries.EnterMoveNextControl = True
        Me.cbo_Cat_countries.Location = New System.Drawing.Point(136, 75)
        Me.cbo_Cat_countries.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_Cat_countries.Name = "cbo_Cat_countries"
        Me.cbo_Cat_countries.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_Cat_countries.Properties.Appearance.Options.UseFont = True
        Me.cbo_Cat_countries.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_Cat_countries.Properties.NullText = ""
        Me.cbo_Cat_countries.Size = New System.Drawing.Size(358, 23)
        Me.cbo_Cat_countries.StyleController = Me.StyleController1
        Me.cbo_Cat_countries.TabIndex = 2
        Me.cbo_Cat_countries.ToolTip = "Country where the goods coming from."
        ConditionValidationRule20.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule20.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_Cat_countries, ConditionValidationRule20)
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(7, 126)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(103, 16)
        Me.LabelControl15.TabIndex = 18
        Me.LabelControl15.Text = "Delivery Terms"
        '
        'cbo_cat_deliveryTerms
        '
        Me.cbo_cat_deliveryTerms.EnterMoveNextControl = True
        Me.cbo_cat_deliveryTerms.Location = New System.Drawing.Point(136, 126)
        Me.cbo_cat_deliveryTerms.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_deliveryTerms.Name = "cbo_cat_deliveryTerms"
        Me.cbo_cat_deliveryTerms.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_deliveryTerms.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_deliveryTerms.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_deliveryTerms.Properties.NullText = ""
        Me.cbo_cat_deliveryTerms.Size = New System.Drawing.Size(358, 23)
        Me.cbo_cat_deliveryTerms.StyleController = Me.StyleController1
        Me.cbo_cat_deliveryTerms.TabIndex = 4
        Me.cbo_cat_deliveryTerms.ToolTip = "Terms under which the goods are being delivered"
        ConditionValidationRule21.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule21.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_cat_deliveryTerms, ConditionValidationRule21)
        '
        'cbo_cat_destinationcountry
        '
        Me.cbo_cat_destinationcountry.EnterMoveNextControl = True
        Me.cbo_cat_destinationcountry.Location = New System.Drawing.Point(136, 100)
        Me.cbo_cat_destinationcountry.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_destinationcountry.Name = "cbo_cat_destinationcountry"
        Me.cbo_cat_destinationcountry.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_cat_destinationcountry.Properties.Appearance.Options.UseFont = True
        Me.cbo_cat_destinationcountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbo_cat_destinationcountry.Properties.NullText = ""
        Me.cbo_cat_destinationcountry.Size = New System.Drawing.Size(358, 23)
        Me.cbo_cat_destinationcountry.StyleController = Me.StyleController1
        Me.cbo_cat_destinationcountry.TabIndex = 3
        Me.cbo_cat_destinationcountry.ToolTip = "Country where the goods coming from."
        ConditionValidationRule22.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule22.ErrorText = "This value is not valid"
        Me.DxValidationProvider2.SetValidationRule(Me.cbo_cat_destinationcountry, ConditionValidationRule22)
        '
        'LabelControl157
        '
        Me.LabelControl157.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl157.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl157.Appearance.Options.UseFont = True
        Me.LabelControl157.Appearance.Options.UseForeColor = True
        Me.LabelControl157.Location = New System.Drawing.Point(7, 100)
        Me.LabelControl157.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl157.Name = "LabelControl157"
        Me.LabelControl157.Size = New System.Drawing.Size(105, 16)
        Me.LabelControl157.TabIndex = 139
        Me.LabelControl157.Text = "Cty of Last Port"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(7, 150)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl11.TabIndex = 14
        Me.LabelControl11.Text = "Currency"
        '
        'cbo_cat_currencies
        '
        Me.cbo_cat_currencies.EnterMoveNextControl = True
        Me.cbo_cat_currencies.Location = New System.Drawing.Point(136, 150)
        Me.cbo_cat_currencies.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbo_cat_currencies.Name = "cbo_cat_currencies"
    End Sub

End Class
