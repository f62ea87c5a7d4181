<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSummary
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn135 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.textsuppliercode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl124 = New DevExpress.XtraEditors.LabelControl()
        Me.textsuppliername = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl127 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl126 = New DevExpress.XtraEditors.LabelControl()
        Me.textsupplierstreet = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl125 = New DevExpress.XtraEditors.LabelControl()
        Me.textsuppliercity = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.textmarks1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl163 = New DevExpress.XtraEditors.LabelControl()
        Me.Textmarks2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl164 = New DevExpress.XtraEditors.LabelControl()
        Me.textconsigneename = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl130 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl129 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl128 = New DevExpress.XtraEditors.LabelControl()
        Me.textconsigneeStreet = New DevExpress.XtraEditors.TextEdit()
        Me.textconsigneeCity = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.textentrydocumentnumber = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl148 = New DevExpress.XtraEditors.LabelControl()
        Me.cboentrydocumenttype = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl147 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.textentryexchangerate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl146 = New DevExpress.XtraEditors.LabelControl()
        Me.cboentrycurrencycode = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl145 = New DevExpress.XtraEditors.LabelControl()
        Me.cboentrypaymentcode = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl143 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.cboentrycustomsoffice = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl144 = New DevExpress.XtraEditors.LabelControl()
        Me.textentrypackages = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl141 = New DevExpress.XtraEditors.LabelControl()
        Me.textentryitemcount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl140 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl244 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl212 = New DevExpress.XtraEditors.LabelControl()
        Me.textassessmentnumber = New DevExpress.XtraEditors.TextEdit()
        Me.btnentryapproval = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl213 = New DevExpress.XtraEditors.LabelControl()
        Me.dateassessment = New DevExpress.XtraEditors.DateEdit()
        Me.feesgridcontrol = New DevExpress.XtraGrid.GridControl()
        Me.GridView13 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn105 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn106 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn107 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn108 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupBox13.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.textsuppliercode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsuppliername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsupplierstreet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textsuppliercity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.textmarks1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Textmarks2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textconsigneename.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textconsigneeStreet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textconsigneeCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.textentrydocumentnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboentrydocumenttype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.textentryexchangerate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboentrycurrencycode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboentrypaymentcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.cboentrycustomsoffice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentrypackages.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textentryitemcount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.textassessmentnumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateassessment.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateassessment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.feesgridcontrol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox13
        '
        Me.GroupBox13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.Controls.Add(Me.GridControl4)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox13.Location = New System.Drawing.Point(14, 15)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox13.Size = New System.Drawing.Size(191, 55)
        Me.GroupBox13.TabIndex = 200
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Freight, Insurance, Other Charges"
        '
        'GridControl4
        '
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl4.Location = New System.Drawing.Point(3, 20)
        Me.GridControl4.MainView = Me.GridView5
        Me.GridControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(185, 31)
        Me.GridControl4.TabIndex = 0
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView5.Appearance.FooterPanel.Options.UseFont = True
        Me.GridView5.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView5.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView5.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView5.Appearance.Row.Options.UseFont = True
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn135})
        Me.GridView5.GridControl = Me.GridControl4
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsBehavior.Editable = False
        Me.GridView5.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView5.OptionsView.ShowFooter = True
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Entry"
        Me.GridColumn34.FieldName = "entry_no"
        Me.GridColumn34.Name = "GridColumn34"
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Type of Expense / Transaction"
        Me.GridColumn35.FieldName = "item_type"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 0
        Me.GridColumn35.Width = 369
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Transaction Amount"
        Me.GridColumn36.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn36.FieldName = "insurance"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 1
        Me.GridColumn36.Width = 208
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Exchange Rate"
        Me.GridColumn37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn37.FieldName = "xch_rate"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 2
        Me.GridColumn37.Width = 171
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Currency Code"
        Me.GridColumn38.FieldName = "currency"
        Me.GridColumn38.Name = "GridColumn38"
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Currency Type"
        Me.GridColumn39.FieldName = "description"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 3
        Me.GridColumn39.Width = 180
        '
        'GridColumn135
        '
        Me.GridColumn135.Caption = "Local Value"
        Me.GridColumn135.FieldName = "local_value"
        Me.GridColumn135.Name = "GridColumn135"
        Me.GridColumn135.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        Me.GridColumn135.Visible = True
        Me.GridColumn135.VisibleIndex = 4
        Me.GridColumn135.Width = 160
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.textsuppliercode)
        Me.GroupControl9.Controls.Add(Me.LabelControl124)
        Me.GroupControl9.Controls.Add(Me.textsuppliername)
        Me.GroupControl9.Controls.Add(Me.LabelControl127)
        Me.GroupControl9.Controls.Add(Me.LabelControl126)
        Me.GroupControl9.Controls.Add(Me.textsupplierstreet)
        Me.GroupControl9.Controls.Add(Me.LabelControl125)
        Me.GroupControl9.Controls.Add(Me.textsuppliercity)
        Me.GroupControl9.Location = New System.Drawing.Point(64, 15)
        Me.GroupControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(107, 164)
        Me.GroupControl9.TabIndex = 299
        Me.GroupControl9.Text = "Supplier / Exporter"
        '
        'textsuppliercode
        '
        Me.textsuppliercode.Location = New System.Drawing.Point(99, 28)
        Me.textsuppliercode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsuppliercode.Name = "textsuppliercode"
        Me.textsuppliercode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsuppliercode.Properties.Appearance.Options.UseFont = True
        Me.textsuppliercode.Properties.ReadOnly = True
        Me.textsuppliercode.Size = New System.Drawing.Size(113, 25)
        Me.textsuppliercode.TabIndex = 256
        Me.textsuppliercode.TabStop = False
        Me.textsuppliercode.ToolTip = "Where will these goods be discharged"
        Me.textsuppliercode.Visible = False
        '
        'LabelControl124
        '
        Me.LabelControl124.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl124.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl124.Appearance.Options.UseFont = True
        Me.LabelControl124.Appearance.Options.UseForeColor = True
        Me.LabelControl124.Location = New System.Drawing.Point(9, 36)
        Me.LabelControl124.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl124.Name = "LabelControl124"
        Me.LabelControl124.Size = New System.Drawing.Size(73, 17)
        Me.LabelControl124.TabIndex = 255
        Me.LabelControl124.Text = "Supplier #"
        Me.LabelControl124.Visible = False
        '
        'textsuppliername
        '
        Me.textsuppliername.Location = New System.Drawing.Point(99, 59)
        Me.textsuppliername.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsuppliername.Name = "textsuppliername"
        Me.textsuppliername.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsuppliername.Properties.Appearance.Options.UseFont = True
        Me.textsuppliername.Properties.ReadOnly = True
        Me.textsuppliername.Size = New System.Drawing.Size(345, 25)
        Me.textsuppliername.TabIndex = 249
        Me.textsuppliername.TabStop = False
        Me.textsuppliername.ToolTip = "Where will these goods be discharged"
        '
        'LabelControl127
        '
        Me.LabelControl127.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl127.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl127.Appearance.Options.UseFont = True
        Me.LabelControl127.Appearance.Options.UseForeColor = True
        Me.LabelControl127.Location = New System.Drawing.Point(9, 66)
        Me.LabelControl127.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl127.Name = "LabelControl127"
        Me.LabelControl127.Size = New System.Drawing.Size(42, 17)
        Me.LabelControl127.TabIndex = 250
        Me.LabelControl127.Text = "Name"
        '
        'LabelControl126
        '
        Me.LabelControl126.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl126.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl126.Appearance.Options.UseFont = True
        Me.LabelControl126.Appearance.Options.UseForeColor = True
        Me.LabelControl126.Location = New System.Drawing.Point(9, 98)
        Me.LabelControl126.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl126.Name = "LabelControl126"
        Me.LabelControl126.Size = New System.Drawing.Size(45, 17)
        Me.LabelControl126.TabIndex = 252
        Me.LabelControl126.Text = "Street"
        '
        'textsupplierstreet
        '
        Me.textsupplierstreet.Location = New System.Drawing.Point(99, 91)
        Me.textsupplierstreet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsupplierstreet.Name = "textsupplierstreet"
        Me.textsupplierstreet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsupplierstreet.Properties.Appearance.Options.UseFont = True
        Me.textsupplierstreet.Properties.ReadOnly = True
        Me.textsupplierstreet.Size = New System.Drawing.Size(345, 25)
        Me.textsupplierstreet.TabIndex = 251
        Me.textsupplierstreet.TabStop = False
        Me.textsupplierstreet.ToolTip = "Where will these goods be discharged"
        '
        'LabelControl125
        '
        Me.LabelControl125.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl125.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl125.Appearance.Options.UseFont = True
        Me.LabelControl125.Appearance.Options.UseForeColor = True
        Me.LabelControl125.Location = New System.Drawing.Point(9, 130)
        Me.LabelControl125.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl125.Name = "LabelControl125"
        Me.LabelControl125.Size = New System.Drawing.Size(79, 17)
        Me.LabelControl125.TabIndex = 254
        Me.LabelControl125.Text = "City / Town"
        '
        'textsuppliercity
        '
        Me.textsuppliercity.Location = New System.Drawing.Point(99, 126)
        Me.textsuppliercity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textsuppliercity.Name = "textsuppliercity"
        Me.textsuppliercity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textsuppliercity.Properties.Appearance.Options.UseFont = True
        Me.textsuppliercity.Properties.ReadOnly = True
        Me.textsuppliercity.Size = New System.Drawing.Size(345, 25)
        Me.textsuppliercity.TabIndex = 253
        Me.textsuppliercity.TabStop = False
        Me.textsuppliercity.ToolTip = "Where will these goods be discharged"
        '
        'GroupControl10
        '
        Me.GroupControl10.Controls.Add(Me.textmarks1)
        Me.GroupControl10.Controls.Add(Me.LabelControl163)
        Me.GroupControl10.Controls.Add(Me.Textmarks2)
        Me.GroupControl10.Controls.Add(Me.LabelControl164)
        Me.GroupControl10.Controls.Add(Me.textconsigneename)
        Me.GroupControl10.Controls.Add(Me.LabelControl130)
        Me.GroupControl10.Controls.Add(Me.LabelControl129)
        Me.GroupControl10.Controls.Add(Me.LabelControl128)
        Me.GroupControl10.Controls.Add(Me.textconsigneeStreet)
        Me.GroupControl10.Controls.Add(Me.textconsigneeCity)
        Me.GroupControl10.Location = New System.Drawing.Point(17, 183)
        Me.GroupControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(96, 283)
        Me.GroupControl10.TabIndex = 300
        Me.GroupControl10.Text = "Consignee / Marks and  Numbers"
        '
        'textmarks1
        '
        Me.textmarks1.Location = New System.Drawing.Point(6, 156)
        Me.textmarks1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textmarks1.Name = "textmarks1"
        Me.textmarks1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textmarks1.Properties.Appearance.Options.UseFont = True
        Me.textmarks1.Properties.MaxLength = 45
        Me.textmarks1.Size = New System.Drawing.Size(440, 25)
        Me.textmarks1.TabIndex = 278
        Me.textmarks1.ToolTip = "Where will these goods be discharged"
        '
        'LabelControl163
        '
        Me.LabelControl163.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl163.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl163.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl163.Appearance.Options.UseBackColor = True
        Me.LabelControl163.Appearance.Options.UseFont = True
        Me.LabelControl163.Appearance.Options.UseForeColor = True
        Me.LabelControl163.Location = New System.Drawing.Point(20, 144)
        Me.LabelControl163.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl163.Name = "LabelControl163"
        Me.LabelControl163.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl163.TabIndex = 279
        Me.LabelControl163.Text = "Marks / No. # 1"
        '
        'Textmarks2
        '
        Me.Textmarks2.Location = New System.Drawing.Point(6, 212)
        Me.Textmarks2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Textmarks2.Name = "Textmarks2"
        Me.Textmarks2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textmarks2.Properties.Appearance.Options.UseFont = True
        Me.Textmarks2.Properties.MaxLength = 45
        Me.Textmarks2.Size = New System.Drawing.Size(440, 25)
        Me.Textmarks2.TabIndex = 280
        Me.Textmarks2.ToolTip = "Where will these goods be discharged"
        '
        'LabelControl164
        '
        Me.LabelControl164.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl164.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl164.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl164.Appearance.Options.UseBackColor = True
        Me.LabelControl164.Appearance.Options.UseFont = True
        Me.LabelControl164.Appearance.Options.UseForeColor = True
        Me.LabelControl164.Location = New System.Drawing.Point(14, 190)
        Me.LabelControl164.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl164.Name = "LabelControl164"
        Me.LabelControl164.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl164.TabIndex = 281
        Me.LabelControl164.Text = "Marks / No. # 2"
        '
        'textconsigneename
        '
        Me.textconsigneename.Location = New System.Drawing.Point(101, 37)
        Me.textconsigneename.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textconsigneename.Name = "textconsigneename"
        Me.textconsigneename.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textconsigneename.Properties.Appearance.Options.UseFont = True
        Me.textconsigneename.Properties.MaxLength = 75
        Me.textconsigneename.Size = New System.Drawing.Size(345, 25)
        Me.textconsigneename.TabIndex = 252
        Me.textconsigneename.ToolTip = "Where will these goods be discharged"
        '
        'LabelControl130
        '
        Me.LabelControl130.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl130.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl130.Appearance.Options.UseFont = True
        Me.LabelControl130.Appearance.Options.UseForeColor = True
        Me.LabelControl130.Location = New System.Drawing.Point(7, 43)
        Me.LabelControl130.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl130.Name = "LabelControl130"
        Me.LabelControl130.Size = New System.Drawing.Size(43, 16)
        Me.LabelControl130.TabIndex = 255
        Me.LabelControl130.Text = " Name"
        '
        'LabelControl129
        '
        Me.LabelControl129.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl129.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl129.Appearance.Options.UseFont = True
        Me.LabelControl129.Appearance.Options.UseForeColor = True
        Me.LabelControl129.Location = New System.Drawing.Point(12, 74)
        Me.LabelControl129.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl129.Name = "LabelControl129"
        Me.LabelControl129.Size = New System.Drawing.Size(41, 16)
        Me.LabelControl129.TabIndex = 256
        Me.LabelControl129.Text = "Street"
        '
        'LabelControl128
        '
        Me.LabelControl128.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl128.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl128.Appearance.Options.UseFont = True
        Me.LabelControl128.Appearance.Options.UseForeColor = True
        Me.LabelControl128.Location = New System.Drawing.Point(12, 107)
        Me.LabelControl128.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl128.Name = "LabelControl128"
        Me.LabelControl128.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl128.TabIndex = 257
        Me.LabelControl128.Text = "City / Town"
        '
        'textconsigneeStreet
        '
        Me.textconsigneeStreet.Location = New System.Drawing.Point(101, 70)
        Me.textconsigneeStreet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textconsigneeStreet.Name = "textconsigneeStreet"
        Me.textconsigneeStreet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textconsigneeStreet.Properties.Appearance.Options.UseFont = True
        Me.textconsigneeStreet.Properties.MaxLength = 45
        Me.textconsigneeStreet.Size = New System.Drawing.Size(345, 25)
        Me.textconsigneeStreet.TabIndex = 253
        Me.textconsigneeStreet.ToolTip = "Where will these goods be discharged"
        '
        'textconsigneeCity
        '
        Me.textconsigneeCity.Location = New System.Drawing.Point(101, 101)
        Me.textconsigneeCity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textconsigneeCity.Name = "textconsigneeCity"
        Me.textconsigneeCity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textconsigneeCity.Properties.Appearance.Options.UseFont = True
        Me.textconsigneeCity.Properties.MaxLength = 45
        Me.textconsigneeCity.Size = New System.Drawing.Size(345, 25)
        Me.textconsigneeCity.TabIndex = 254
        Me.textconsigneeCity.ToolTip = "Where will these goods be discharged"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.textentrydocumentnumber)
        Me.GroupBox18.Controls.Add(Me.LabelControl148)
        Me.GroupBox18.Controls.Add(Me.cboentrydocumenttype)
        Me.GroupBox18.Controls.Add(Me.LabelControl147)
        Me.GroupBox18.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox18.Location = New System.Drawing.Point(946, 330)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox18.Size = New System.Drawing.Size(78, 123)
        Me.GroupBox18.TabIndex = 302
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Documents"
        '
        'textentrydocumentnumber
        '
        Me.textentrydocumentnumber.Location = New System.Drawing.Point(180, 69)
        Me.textentrydocumentnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentrydocumentnumber.Name = "textentrydocumentnumber"
        Me.textentrydocumentnumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentrydocumentnumber.Properties.Appearance.Options.UseFont = True
        Me.textentrydocumentnumber.Size = New System.Drawing.Size(271, 23)
        Me.textentrydocumentnumber.TabIndex = 272
        '
        'LabelControl148
        '
        Me.LabelControl148.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl148.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl148.Appearance.Options.UseFont = True
        Me.LabelControl148.Appearance.Options.UseForeColor = True
        Me.LabelControl148.Location = New System.Drawing.Point(19, 74)
        Me.LabelControl148.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl148.Name = "LabelControl148"
        Me.LabelControl148.Size = New System.Drawing.Size(125, 16)
        Me.LabelControl148.TabIndex = 262
        Me.LabelControl148.Text = "Document Number"
        '
        'cboentrydocumenttype
        '
        Me.cboentrydocumenttype.Location = New System.Drawing.Point(180, 27)
        Me.cboentrydocumenttype.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboentrydocumenttype.Name = "cboentrydocumenttype"
        Me.cboentrydocumenttype.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboentrydocumenttype.Properties.Appearance.Options.UseFont = True
        Me.cboentrydocumenttype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboentrydocumenttype.Size = New System.Drawing.Size(264, 23)
        Me.cboentrydocumenttype.TabIndex = 273
        '
        'LabelControl147
        '
        Me.LabelControl147.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl147.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl147.Appearance.Options.UseFont = True
        Me.LabelControl147.Appearance.Options.UseForeColor = True
        Me.LabelControl147.Location = New System.Drawing.Point(19, 32)
        Me.LabelControl147.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl147.Name = "LabelControl147"
        Me.LabelControl147.Size = New System.Drawing.Size(105, 16)
        Me.LabelControl147.TabIndex = 261
        Me.LabelControl147.Text = "Document Type"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.textentryexchangerate)
        Me.GroupBox19.Controls.Add(Me.LabelControl146)
        Me.GroupBox19.Controls.Add(Me.cboentrycurrencycode)
        Me.GroupBox19.Controls.Add(Me.LabelControl145)
        Me.GroupBox19.Controls.Add(Me.cboentrypaymentcode)
        Me.GroupBox19.Controls.Add(Me.LabelControl143)
        Me.GroupBox19.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox19.Location = New System.Drawing.Point(946, 159)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox19.Size = New System.Drawing.Size(76, 164)
        Me.GroupBox19.TabIndex = 303
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Financial "
        '
        'textentryexchangerate
        '
        Me.textentryexchangerate.Location = New System.Drawing.Point(182, 127)
        Me.textentryexchangerate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentryexchangerate.Name = "textentryexchangerate"
        Me.textentryexchangerate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentryexchangerate.Properties.Appearance.Options.UseFont = True
        Me.textentryexchangerate.Size = New System.Drawing.Size(114, 23)
        Me.textentryexchangerate.TabIndex = 271
        '
        'LabelControl146
        '
        Me.LabelControl146.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl146.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl146.Appearance.Options.UseFont = True
        Me.LabelControl146.Appearance.Options.UseForeColor = True
        Me.LabelControl146.Location = New System.Drawing.Point(29, 132)
        Me.LabelControl146.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl146.Name = "LabelControl146"
        Me.LabelControl146.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl146.TabIndex = 260
        Me.LabelControl146.Text = "Xch Rate"
        '
        'cboentrycurrencycode
        '
        Me.cboentrycurrencycode.Location = New System.Drawing.Point(182, 81)
        Me.cboentrycurrencycode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboentrycurrencycode.Name = "cboentrycurrencycode"
        Me.cboentrycurrencycode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboentrycurrencycode.Properties.Appearance.Options.UseFont = True
        Me.cboentrycurrencycode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboentrycurrencycode.Size = New System.Drawing.Size(217, 23)
        Me.cboentrycurrencycode.TabIndex = 270
        '
        'LabelControl145
        '
        Me.LabelControl145.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl145.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl145.Appearance.Options.UseFont = True
        Me.LabelControl145.Appearance.Options.UseForeColor = True
        Me.LabelControl145.Location = New System.Drawing.Point(30, 85)
        Me.LabelControl145.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl145.Name = "LabelControl145"
        Me.LabelControl145.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl145.TabIndex = 259
        Me.LabelControl145.Text = "Currency Code"
        '
        'cboentrypaymentcode
        '
        Me.cboentrypaymentcode.Location = New System.Drawing.Point(182, 27)
        Me.cboentrypaymentcode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboentrypaymentcode.Name = "cboentrypaymentcode"
        Me.cboentrypaymentcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboentrypaymentcode.Properties.Appearance.Options.UseFont = True
        Me.cboentrypaymentcode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboentrypaymentcode.Size = New System.Drawing.Size(217, 23)
        Me.cboentrypaymentcode.TabIndex = 268
        '
        'LabelControl143
        '
        Me.LabelControl143.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl143.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl143.Appearance.Options.UseFont = True
        Me.LabelControl143.Appearance.Options.UseForeColor = True
        Me.LabelControl143.Location = New System.Drawing.Point(29, 32)
        Me.LabelControl143.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl143.Name = "LabelControl143"
        Me.LabelControl143.Size = New System.Drawing.Size(97, 16)
        Me.LabelControl143.TabIndex = 257
        Me.LabelControl143.Text = "Payment Code"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.cboentrycustomsoffice)
        Me.GroupBox17.Controls.Add(Me.LabelControl144)
        Me.GroupBox17.Controls.Add(Me.textentrypackages)
        Me.GroupBox17.Controls.Add(Me.LabelControl141)
        Me.GroupBox17.Controls.Add(Me.textentryitemcount)
        Me.GroupBox17.Controls.Add(Me.LabelControl140)
        Me.GroupBox17.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox17.Location = New System.Drawing.Point(946, 26)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox17.Size = New System.Drawing.Size(75, 105)
        Me.GroupBox17.TabIndex = 301
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Office"
        '
        'cboentrycustomsoffice
        '
        Me.cboentrycustomsoffice.Location = New System.Drawing.Point(136, 21)
        Me.cboentrycustomsoffice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboentrycustomsoffice.Name = "cboentrycustomsoffice"
        Me.cboentrycustomsoffice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboentrycustomsoffice.Properties.Appearance.Options.UseFont = True
        Me.cboentrycustomsoffice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboentrycustomsoffice.Size = New System.Drawing.Size(217, 23)
        Me.cboentrycustomsoffice.TabIndex = 269
        '
        'LabelControl144
        '
        Me.LabelControl144.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl144.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl144.Appearance.Options.UseFont = True
        Me.LabelControl144.Appearance.Options.UseForeColor = True
        Me.LabelControl144.Location = New System.Drawing.Point(30, 23)
        Me.LabelControl144.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl144.Name = "LabelControl144"
        Me.LabelControl144.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl144.TabIndex = 258
        Me.LabelControl144.Text = "Customs Office"
        '
        'textentrypackages
        '
        Me.textentrypackages.Location = New System.Drawing.Point(222, 68)
        Me.textentrypackages.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentrypackages.Name = "textentrypackages"
        Me.textentrypackages.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentrypackages.Properties.Appearance.Options.UseFont = True
        Me.textentrypackages.Size = New System.Drawing.Size(59, 23)
        Me.textentrypackages.TabIndex = 281
        '
        'LabelControl141
        '
        Me.LabelControl141.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl141.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl141.Appearance.Options.UseFont = True
        Me.LabelControl141.Appearance.Options.UseForeColor = True
        Me.LabelControl141.Location = New System.Drawing.Point(152, 73)
        Me.LabelControl141.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl141.Name = "LabelControl141"
        Me.LabelControl141.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl141.TabIndex = 279
        Me.LabelControl141.Text = "Packages"
        '
        'textentryitemcount
        '
        Me.textentryitemcount.Location = New System.Drawing.Point(72, 68)
        Me.textentryitemcount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textentryitemcount.Name = "textentryitemcount"
        Me.textentryitemcount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textentryitemcount.Properties.Appearance.Options.UseFont = True
        Me.textentryitemcount.Size = New System.Drawing.Size(59, 23)
        Me.textentryitemcount.TabIndex = 280
        '
        'LabelControl140
        '
        Me.LabelControl140.Appearance.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl140.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelControl140.Appearance.Options.UseFont = True
        Me.LabelControl140.Appearance.Options.UseForeColor = True
        Me.LabelControl140.Location = New System.Drawing.Point(30, 71)
        Me.LabelControl140.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl140.Name = "LabelControl140"
        Me.LabelControl140.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl140.TabIndex = 278
        Me.LabelControl140.Text = "Items"
        '
        'LabelControl244
        '
        Me.LabelControl244.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl244.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl244.Appearance.Options.UseFont = True
        Me.LabelControl244.Appearance.Options.UseForeColor = True
        Me.LabelControl244.Location = New System.Drawing.Point(119, 490)
        Me.LabelControl244.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl244.Name = "LabelControl244"
        Me.LabelControl244.Size = New System.Drawing.Size(298, 17)
        Me.LabelControl244.TabIndex = 310
        Me.LabelControl244.Text = "Change Header data for multipart entries"
        '
        'GroupControl8
        '
        Me.GroupControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl8.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.GroupControl8.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupControl8.Appearance.Options.UseBackColor = True
        Me.GroupControl8.Appearance.Options.UseForeColor = True
        Me.GroupControl8.Appearance.Options.UseTextOptions = True
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl8.AppearanceCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GroupControl8.Controls.Add(Me.LabelControl212)
        Me.GroupControl8.Controls.Add(Me.textassessmentnumber)
        Me.GroupControl8.Controls.Add(Me.btnentryapproval)
        Me.GroupControl8.Controls.Add(Me.LabelControl213)
        Me.GroupControl8.Controls.Add(Me.dateassessment)
        Me.GroupControl8.Location = New System.Drawing.Point(64, 566)
        Me.GroupControl8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(836, 70)
        Me.GroupControl8.TabIndex = 311
        Me.GroupControl8.Text = "Approve Entry "
        '
        'LabelControl212
        '
        Me.LabelControl212.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl212.Appearance.Options.UseFont = True
        Me.LabelControl212.Location = New System.Drawing.Point(13, 39)
        Me.LabelControl212.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl212.Name = "LabelControl212"
        Me.LabelControl212.Size = New System.Drawing.Size(97, 17)
        Me.LabelControl212.TabIndex = 283
        Me.LabelControl212.Text = "Assessment #"
        '
        'textassessmentnumber
        '
        Me.textassessmentnumber.Location = New System.Drawing.Point(126, 36)
        Me.textassessmentnumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textassessmentnumber.Name = "textassessmentnumber"
        Me.textassessmentnumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textassessmentnumber.Properties.Appearance.Options.UseFont = True
        Me.textassessmentnumber.Properties.MaxLength = 45
        Me.textassessmentnumber.Size = New System.Drawing.Size(156, 25)
        Me.textassessmentnumber.TabIndex = 282
        Me.textassessmentnumber.ToolTip = "Where will these goods be discharged"
        '
        'btnentryapproval
        '
        Me.btnentryapproval.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnentryapproval.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnentryapproval.Appearance.Options.UseFont = True
        Me.btnentryapproval.ImageIndex = 8
        Me.btnentryapproval.Location = New System.Drawing.Point(679, 18)
        Me.btnentryapproval.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnentryapproval.Name = "btnentryapproval"
        Me.btnentryapproval.Size = New System.Drawing.Size(146, 43)
        Me.btnentryapproval.TabIndex = 250
        Me.btnentryapproval.Text = "Approve"
        '
        'LabelControl213
        '
        Me.LabelControl213.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl213.Appearance.Options.UseFont = True
        Me.LabelControl213.Location = New System.Drawing.Point(301, 39)
        Me.LabelControl213.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl213.Name = "LabelControl213"
        Me.LabelControl213.Size = New System.Drawing.Size(118, 17)
        Me.LabelControl213.TabIndex = 284
        Me.LabelControl213.Text = "Assessment Date"
        '
        'dateassessment
        '
        Me.dateassessment.EditValue = Nothing
        Me.dateassessment.Location = New System.Drawing.Point(461, 37)
        Me.dateassessment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dateassessment.Name = "dateassessment"
        Me.dateassessment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateassessment.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateassessment.Size = New System.Drawing.Size(167, 22)
        Me.dateassessment.TabIndex = 285
        '
        'feesgridcontrol
        '
        Me.feesgridcontrol.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.feesgridcontrol.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.feesgridcontrol.Location = New System.Drawing.Point(462, 252)
        Me.feesgridcontrol.MainView = Me.GridView13
        Me.feesgridcontrol.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.feesgridcontrol.Name = "feesgridcontrol"
        Me.feesgridcontrol.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.feesgridcontrol.Size = New System.Drawing.Size(136, 146)
        Me.feesgridcontrol.TabIndex = 312
        Me.feesgridcontrol.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView13})
        '
        'GridView13
        '
        Me.GridView13.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView13.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView13.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView13.Appearance.Row.Options.UseFont = True
        Me.GridView13.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn105, Me.GridColumn106, Me.GridColumn107, Me.GridColumn108})
        Me.GridView13.GridControl = Me.feesgridcontrol
        Me.GridView13.Name = "GridView13"
        Me.GridView13.OptionsBehavior.Editable = False
        Me.GridView13.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView13.OptionsView.ShowGroupPanel = False
        '
        'GridColumn105
        '
        Me.GridColumn105.Caption = "Fee / Charge Type"
        Me.GridColumn105.FieldName = "fee_type"
        Me.GridColumn105.Name = "GridColumn105"
        Me.GridColumn105.Visible = True
        Me.GridColumn105.VisibleIndex = 0
        Me.GridColumn105.Width = 197
        '
        'GridColumn106
        '
        Me.GridColumn106.Caption = "Cost"
        Me.GridColumn106.FieldName = "fee_amount"
        Me.GridColumn106.Name = "GridColumn106"
        Me.GridColumn106.Visible = True
        Me.GridColumn106.VisibleIndex = 1
        Me.GridColumn106.Width = 81
        '
        'GridColumn107
        '
        Me.GridColumn107.Caption = "Default"
        Me.GridColumn107.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn107.FieldName = "default_cost"
        Me.GridColumn107.Name = "GridColumn107"
        Me.GridColumn107.Visible = True
        Me.GridColumn107.VisibleIndex = 2
        Me.GridColumn107.Width = 59
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit2.ValueUnchecked = "N"
        '
        'GridColumn108
        '
        Me.GridColumn108.Caption = "Fee Status"
        Me.GridColumn108.FieldName = "fee_status"
        Me.GridColumn108.Name = "GridColumn108"
        Me.GridColumn108.Visible = True
        Me.GridColumn108.VisibleIndex = 3
        Me.GridColumn108.Width = 106
        '
        'FormSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1059, 651)
        Me.Controls.Add(Me.feesgridcontrol)
        Me.Controls.Add(Me.GroupControl8)
        Me.Controls.Add(Me.LabelControl244)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupControl10)
        Me.Controls.Add(Me.GroupControl9)
        Me.Controls.Add(Me.GroupBox13)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormSummary"
        Me.Text = "FormSummary"
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        CType(Me.textsuppliercode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textsuppliername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textsupplierstreet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textsuppliercity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        Me.GroupControl10.PerformLayout()
        CType(Me.textmarks1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Textmarks2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textconsigneename.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textconsigneeStreet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textconsigneeCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.textentrydocumentnumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboentrydocumenttype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.textentryexchangerate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboentrycurrencycode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboentrypaymentcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.cboentrycustomsoffice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textentrypackages.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textentryitemcount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        CType(Me.textassessmentnumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateassessment.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateassessment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.feesgridcontrol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn135 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents textsuppliercode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl124 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textsuppliername As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl127 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl126 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textsupplierstreet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl125 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textsuppliercity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents textmarks1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl163 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Textmarks2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl164 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textconsigneename As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl130 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl129 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl128 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textconsigneeStreet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textconsigneeCity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents textentrydocumentnumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl148 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboentrydocumenttype As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl147 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents textentryexchangerate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl146 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboentrycurrencycode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl145 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboentrypaymentcode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl143 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents cboentrycustomsoffice As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl144 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textentrypackages As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl141 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textentryitemcount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl140 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl244 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl212 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textassessmentnumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnentryapproval As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl213 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateassessment As DevExpress.XtraEditors.DateEdit
    Friend WithEvents feesgridcontrol As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView13 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn105 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn106 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn107 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn108 As DevExpress.XtraGrid.Columns.GridColumn
End Class
