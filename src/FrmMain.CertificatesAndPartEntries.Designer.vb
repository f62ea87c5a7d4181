Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Me.XtraEntryCertificates.Controls.Add(Me.btndeletecertificate)
        Me.XtraEntryCertificates.Controls.Add(Me.btnsavecertificate)
        Me.XtraEntryCertificates.Controls.Add(Me.btnnewcertificate)
        Me.XtraEntryCertificates.Controls.Add(Me.PanelControl9)
        Me.XtraEntryCertificates.Controls.Add(Me.GroupControl5)
        Me.XtraEntryCertificates.Controls.Add(Me.GroupControl4)
        Me.XtraEntryCertificates.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraEntryCertificates.Name = "XtraEntryCertificates"
        Me.XtraEntryCertificates.Size = New System.Drawing.Size(987, 674)
        Me.XtraEntryCertificates.Text = "Certificates attached to  Entry"
        '
        'btncombinecerts
        '
        Me.btncombinecerts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btncombinecerts.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncombinecerts.Appearance.Options.UseFont = True
        Me.btncombinecerts.Enabled = False
        Me.btncombinecerts.Location = New System.Drawing.Point(575, 613)
        Me.btncombinecerts.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btncombinecerts.Name = "btncombinecerts"
        Me.btncombinecerts.Size = New System.Drawing.Size(134, 43)
        Me.btncombinecerts.TabIndex = 231
        Me.btncombinecerts.Text = "Combine"
        Me.btncombinecerts.ToolTip = "Print All Certificates"
        '
        'btnprintcertificate
        '
        Me.btnprintcertificate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnprintcertificate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprintcertificate.Appearance.Options.UseFont = True
        Me.btnprintcertificate.Enabled = False
        Me.btnprintcertificate.Location = New System.Drawing.Point(435, 613)
        Me.btnprintcertificate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnprintcertificate.Name = "btnprintcertificate"
        Me.btnprintcertificate.Size = New System.Drawing.Size(134, 43)
        Me.btnprintcertificate.TabIndex = 230
        Me.btnprintcertificate.Text = "Print Certificate"
        Me.btnprintcertificate.ToolTip = "Print Selected Certificate"
        '
        'btndeletecertificate
        '
        Me.btndeletecertificate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btndeletecertificate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndeletecertificate.Appearance.Options.UseFont = True
        Me.btndeletecertificate.Enabled = False
        Me.btndeletecertificate.Location = New System.Drawing.Point(295, 613)
        Me.btndeletecertificate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btndeletecertificate.Name = "btndeletecertificate"
        Me.btndeletecertificate.Size = New System.Drawing.Size(134, 43)
        Me.btndeletecertificate.TabIndex = 229
        Me.btndeletecertificate.Text = "Delete Certificate"
        Me.btndeletecertificate.ToolTip = "Delete the selected certificate"
        '
        'btnsavecertificate
        '
        Me.btnsavecertificate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnsavecertificate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsavecertificate.Appearance.Options.UseFont = True
        Me.btnsavecertificate.Enabled = False
        Me.btnsavecertificate.Location = New System.Drawing.Point(154, 613)
        Me.btnsavecertificate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsavecertificate.Name = "btnsavecertificate"
        Me.btnsavecertificate.Size = New System.Drawing.Size(134, 43)
        Me.btnsavecertificate.TabIndex = 228
        Me.btnsavecertificate.Text = "Save Certificate"
        Me.btnsavecertificate.ToolTip = "Add a certificate to the selected entry"
        '
        'btnnewcertificate
        '
        Me.btnnewcertificate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnnewcertificate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnewcertificate.Appearance.Options.UseFont = True
        Me.btnnewcertificate.Location = New System.Drawing.Point(13, 613)
        Me.btnnewcertificate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnnewcertificate.Name = "btnnewcertificate"
        Me.btnnewcertificate.Size = New System.Drawing.Size(134, 43)
        Me.btnnewcertificate.TabIndex = 227
        Me.btnnewcertificate.Text = "New Certificate"
        Me.btnnewcertificate.ToolTip = "Add a certificate to the selected entry"
        '
        'PanelControl9
        '
        Me.PanelControl9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl9.Controls.Add(Me.checkapplyall)
        Me.PanelControl9.Controls.Add(Me.btndisplaycertificate)
        Me.PanelControl9.Controls.Add(Me.Lookupcertificates)
        Me.PanelControl9.Controls.Add(Me.LabelControl214)
        Me.PanelControl9.Controls.Add(Me.Memocertificate)
        Me.PanelControl9.Controls.Add(Me.LabelControl167)
        Me.PanelControl9.Controls.Add(Me.texttemplatedescription)
        Me.PanelControl9.Controls.Add(Me.texttemplateid)
        Me.PanelControl9.Location = New System.Drawing.Point(9, 335)
        Me.PanelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(968, 267)
        Me.PanelControl9.TabIndex = 2
        '
        'checkapplyall
        '
        Me.checkapplyall.Location = New System.Drawing.Point(16, 183)
        Me.checkapplyall.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.checkapplyall.Name = "checkapplyall"
        Me.checkapplyall.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkapplyall.Properties.Appearance.Options.UseFont = True
        Me.checkapplyall.Properties.Caption = "Apply certificate to all entries"
        Me.checkapplyall.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.checkapplyall.Size = New System.Drawing.Size(262, 23)
        Me.checkapplyall.TabIndex = 277
        '
        'btndisplaycertificate
        '
        Me.btndisplaycertificate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btndisplaycertificate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndisplaycertificate.Appearance.Options.UseFont = True
        Me.btndisplaycertificate.Enabled = False
        Me.btndisplaycertificate.Location = New System.Drawing.Point(828, 12)
        Me.btndisplaycertificate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btndisplaycertificate.Name = "btndisplaycertificate"
        Me.btndisplaycertificate.Size = New System.Drawing.Size(119, 34)
        Me.btndisplaycertificate.TabIndex = 276
        Me.btndisplaycertificate.Text = "Display"
        Me.btndisplaycertificate.ToolTip = "Display the Wording / details of the selected certificate"
        '
        'Lookupcertificates
        '
        Me.Lookupcertificates.EnterMoveNextControl = True
        Me.Lookupcertificates.Location = New System.Drawing.Point(141, 17)
        Me.Lookupcertificates.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lookupcertificates.Name = "Lookupcertificates"
        Me.Lookupcertificates.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lookupcertificates.Properties.Appearance.Options.UseFont = True
        Me.Lookupcertificates.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Lookupcertificates.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("code", "Certificate #", 50), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("name", "Name of Certificate", 200), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Name3", 5, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None)})
        Me.Lookupcertificates.Size = New System.Drawing.Size(666, 26)
        Me.Lookupcertificates.StyleController = Me.StyleController1
        Me.Lookupcertificates.TabIndex = 275
        Me.Lookupcertificates.ToolTip = "Package Code"
        '
        'LabelControl214
        '
        Me.LabelControl214.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl214.Appearance.Options.UseFont = True
        Me.LabelControl214.Location = New System.Drawing.Point(10, 21)
        Me.LabelControl214.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl214.Name = "LabelControl214"
        Me.LabelControl214.Size = New System.Drawing.Size(115, 17)
        Me.LabelControl214.TabIndex = 274
        Me.LabelControl214.Text = "Select Certificate"
        '
        'Memocertificate
        '
        Me.Memocertificate.Location = New System.Drawing.Point(10, 89)
        Me.Memocertificate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Memocertificate.Name = "Memocertificate"
        Me.Memocertificate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Memocertificate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Memocertificate.Properties.Appearance.Options.UseBackColor = True
        Me.Memocertificate.Properties.Appearance.Options.UseFont = True
        Me.Memocertificate.Size = New System.Drawing.Size(938, 86)
        Me.Memocertificate.TabIndex = 273
        '
        'LabelControl167
        '
        Me.LabelControl167.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl167.Appearance.Options.UseFont = True
        Me.LabelControl167.Location = New System.Drawing.Point(10, 66)
        Me.LabelControl167.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl167.Name = "LabelControl167"
        Me.LabelControl167.Size = New System.Drawing.Size(268, 17)
        Me.LabelControl167.TabIndex = 272
        Me.LabelControl167.Text = "Wording / details of selected certificate"
        '
        'texttemplatedescription
        '
        Me.texttemplatedescription.Location = New System.Drawing.Point(573, 58)
        Me.texttemplatedescription.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttemplatedescription.Name = "texttemplatedescription"
        Me.texttemplatedescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttemplatedescription.Properties.Appearance.Options.UseFont = True
        Me.texttemplatedescription.Size = New System.Drawing.Size(34, 23)
        Me.texttemplatedescription.TabIndex = 271
        Me.texttemplatedescription.Visible = False
        '
        'texttemplateid
        '
        Me.texttemplateid.Location = New System.Drawing.Point(531, 57)
        Me.texttemplateid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.texttemplateid.Name = "texttemplateid"
        Me.texttemplateid.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texttemplateid.Properties.Appearance.Options.UseFont = True
        Me.texttemplateid.Size = New System.Drawing.Size(35, 23)
        Me.texttemplateid.TabIndex = 269
        Me.texttemplateid.Visible = False
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.GridCertificate)
        Me.GroupControl5.Location = New System.Drawing.Point(5, 6)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(972, 321)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Certificates attached to the selected entry"
        '
        'GridCertificate
        '
        Me.GridCertificate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridCertificate.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridCertificate.Location = New System.Drawing.Point(2, 23)
        Me.GridCertificate.MainView = Me.GridView10
        Me.GridCertificate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridCertificate.Name = "GridCertificate"
        Me.GridCertificate.Size = New System.Drawing.Size(968, 296)
        Me.GridCertificate.TabIndex = 0
        Me.GridCertificate.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView10})
        '
        'GridView10
        '
        Me.GridView10.Appearance.Empty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView10.Appearance.Empty.Options.UseBackColor = True
        Me.GridView10.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView10.Appearance.Row.Options.UseFont = True
        Me.GridView10.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn83, Me.GridColumn84, Me.GridColumn85, Me.GridColumn86, Me.GridColumn87, Me.GridColumn88})
        Me.GridView10.GridControl = Me.GridCertificate
        Me.GridView10.Name = "GridView10"
        Me.GridView10.OptionsBehavior.Editable = False
        Me.GridView10.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView10.OptionsView.RowAutoHeight = True
        Me.GridView10.OptionsView.ShowGroupPanel = False
        '
        'GridColumn83
        '
        Me.GridColumn83.Caption = "GridColumn83"
        Me.GridColumn83.FieldName = "entry_no"
        Me.GridColumn83.Name = "GridColumn83"
        '
        'GridColumn84
        '
        Me.GridColumn84.Caption = "GridColumn84"
        Me.GridColumn84.FieldName = "entry_code"
        Me.GridColumn84.Name = "GridColumn84"
        '
        'GridColumn85
        '
        Me.GridColumn85.Caption = "GridColumn85"
        Me.GridColumn85.FieldName = "certificate_code"
        Me.GridColumn85.Name = "GridColumn85"
        '
        'GridColumn86
        '
        Me.GridColumn86.Caption = "Wording on Certificate "
        Me.GridColumn86.FieldName = "certificate"
        Me.GridColumn86.Name = "GridColumn86"
        Me.GridColumn86.Visible = True
        Me.GridColumn86.VisibleIndex = 0
        '
        'GridColumn87
        '
        Me.GridColumn87.Caption = "GridColumn87"
        Me.GridColumn87.FieldName = "rowid"
        Me.GridColumn87.Name = "GridColumn87"
        '
        'GridColumn88
        '
        Me.GridColumn88.Caption = "Name"
        Me.GridColumn88.FieldName = "name"
        Me.GridColumn88.Name = "GridColumn88"
        '
        'GroupControl4
        '
        Me.GroupControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl4.Controls.Add(Me.Gridtemplates)
        Me.GroupControl4.Location = New System.Drawing.Point(925, 652)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(37, 31)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Templates of predefined certificates"
        Me.GroupControl4.Visible = False
        '
        'Gridtemplates
        '
        Me.Gridtemplates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Gridtemplates.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Gridtemplates.Location = New System.Drawing.Point(2, 22)
        Me.Gridtemplates.MainView = Me.GridView9
        Me.Gridtemplates.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Gridtemplates.Name = "Gridtemplates"
        Me.Gridtemplates.Size = New System.Drawing.Size(33, 7)
        Me.Gridtemplates.TabIndex = 0
        Me.Gridtemplates.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView9})
        '
        'GridView9
        '
        Me.GridView9.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView9.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView9.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridView9.Appearance.Row.Options.UseFont = True
        Me.GridView9.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn80, Me.GridColumn81, Me.GridColumn82})
        Me.GridView9.GridControl = Me.Gridtemplates
        Me.GridView9.Name = "GridView9"
        Me.GridView9.OptionsBehavior.Editable = False
        Me.GridView9.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView9.OptionsView.ShowGroupPanel = False
        '
        'GridColumn80
        '
        Me.GridColumn80.Caption = "Code"
        Me.GridColumn80.FieldName = "code"
        Me.GridColumn80.Name = "GridColumn80"
        '
        'GridColumn81
        '
        Me.GridColumn81.Caption = "Template ID"
        Me.GridColumn81.FieldName = "name"
        Me.GridColumn81.Name = "GridColumn81"
        Me.GridColumn81.Visible = True
        Me.GridColumn81.VisibleIndex = 0
        Me.GridColumn81.Width = 268
        '
        'GridColumn82
        '
        Me.GridColumn82.Caption = "Wording of Template"
        Me.GridColumn82.FieldName = "description"
        Me.GridColumn82.Name = "GridColumn82"
        Me.GridColumn82.Visible = True
        Me.GridColumn82.VisibleIndex = 1
        Me.GridColumn82.Width = 820
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.EntryHeaderGrid)
        Me.GroupControl1.Controls.Add(Me.GroupControl3)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 4)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(359, 486)
        Me.GroupControl1.TabIndex = 214
        Me.GroupControl1.Text = "Part Entries  - Click on an entry below for details"
        '
        'EntryHeaderGrid
        '
        Me.EntryHeaderGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EntryHeaderGrid.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EntryHeaderGrid.Location = New System.Drawing.Point(2, 23)
        Me.EntryHeaderGrid.MainView = Me.GridView7
        Me.EntryHeaderGrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EntryHeaderGrid.Name = "EntryHeaderGrid"
        Me.EntryHeaderGrid.Size = New System.Drawing.Size(355, 461)
        Me.EntryHeaderGrid.TabIndex = 0
        Me.EntryHeaderGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'GridView7
        '
        Me.GridView7.Appearance.Empty.BackColor = System.Drawing.Color.LightSkyBlue
        Me.GridView7.Appearance.Empty.Options.UseBackColor = True
        Me.GridView7.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView7.Appearance.Row.Options.UseFont = True
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn60, Me.GridColumn61, Me.GridColumn49, Me.GridColumn50, Me.GridColumn51, Me.GridColumn52, Me.GridColumn53, Me.GridColumn54, Me.GridColumn55, Me.GridColumn56, Me.GridColumn57, Me.GridColumn58, Me.GridColumn59, Me.GridColumn62, Me.GridColumn63, Me.GridColumn64})
        Me.GridView7.GridControl = Me.EntryHeaderGrid
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsBehavior.Editable = False
        Me.GridView7.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView7.OptionsView.ShowGroupPanel = False
        Me.GridView7.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn60, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn60
        '
        Me.GridColumn60.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.GridColumn60.AppearanceCell.Options.UseFont = True
        Me.GridColumn60.Caption = "Entry Code"
        Me.GridColumn60.FieldName = "entry_code"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.SortMode = DevExpress.XtraGrid.ColumnSortMode.Custom
        Me.GridColumn60.Visible = True
        Me.GridColumn60.VisibleIndex = 0
        Me.GridColumn60.Width = 298
        '
        'GridColumn61
        '
        Me.GridColumn61.Caption = "Entry Number"
        Me.GridColumn61.FieldName = "entry_no"
        Me.GridColumn61.Name = "GridColumn61"
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Supplier Code"
        Me.GridColumn49.FieldName = "supplier_code"
        Me.GridColumn49.Name = "GridColumn49"
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "Supplier"
        Me.GridColumn50.FieldName = "supplier"
        Me.GridColumn50.Name = "GridColumn50"
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "Supplier Address"
        Me.GridColumn51.FieldName = "supplier_address"
        Me.GridColumn51.Name = "GridColumn51"
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Supplier City"
        Me.GridColumn52.FieldName = "supplier_city"
        Me.GridColumn52.Name = "GridColumn52"
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Consignee"
        Me.GridColumn53.FieldName = "consignee"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 3
        Me.GridColumn53.Width = 1154
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "Consignee Address"
        Me.GridColumn54.FieldName = "consignee_address"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.Width = 224
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "Consignee City"
        Me.GridColumn55.FieldName = "consignee_city"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.Width = 153
        '
        'GridColumn56
        '
        Me.GridColumn56.Caption = "Regime"
        Me.GridColumn56.FieldName = "regime_code"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.Visible = True
        Me.GridColumn56.VisibleIndex = 1
        Me.GridColumn56.Width = 156
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "Pages"
        Me.GridColumn57.FieldName = "page_count"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.Width = 79
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "Items Count"
        Me.GridColumn58.FieldName = "items_count"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 2
        Me.GridColumn58.Width = 120
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "Package Count"
        Me.GridColumn59.FieldName = "Package_count"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.Width = 91
        '
        'GridColumn62
        '
        Me.GridColumn62.Caption = "Payment Code"
        Me.GridColumn62.FieldName = "payment_code"
        Me.GridColumn62.Name = "GridColumn62"
        '
        'GridColumn63
        '
        Me.GridColumn63.Caption = "Container #"
        Me.GridColumn63.FieldName = "container_number"
        Me.GridColumn63.Name = "GridColumn63"
        '
        'GridColumn64
        '
        Me.GridColumn64.Caption = "Line Number"
        Me.GridColumn64.FieldName = "line_number"
        Me.GridColumn64.Name = "GridColumn64"
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.Appearance.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupControl3.Appearance.Options.UseForeColor = True
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Green
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.GroupControl3.Controls.Add(Me.LabelControl154)
        Me.GroupControl3.Controls.Add(Me.LabelControl120)
        Me.GroupControl3.Controls.Add(Me.LabelControl142)
        Me.GroupControl3.Controls.Add(Me.LabelControl155)
        Me.GroupControl3.Controls.Add(Me.TextEdit2)
        Me.GroupControl3.Controls.Add(Me.LabelControl153)
        Me.GroupControl3.Controls.Add(Me.TextEdit3)
        Me.GroupControl3.Controls.Add(Me.LabelControl152)
        Me.GroupControl3.Controls.Add(Me.LabelControl151)
        Me.GroupControl3.Controls.Add(Me.TextEdit4)
        Me.GroupControl3.Controls.Add(Me.TextEdit5)
        Me.GroupControl3.Location = New System.Drawing.Point(0, 539)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(349, 39)
        Me.GroupControl3.TabIndex = 244
        Me.GroupControl3.Text = "Duties for Selected Group"
        '
        'LabelControl154
        '
        Me.LabelControl154.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl154.Appearance.Options.UseFont = True
        Me.LabelControl154.Location = New System.Drawing.Point(10, 80)
        Me.LabelControl154.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl154.Name = "LabelControl154"
        Me.LabelControl154.Size = New System.Drawing.Size(111, 17)
        Me.LabelControl154.TabIndex = 31
        Me.LabelControl154.Text = "Gen. Sales Tax"
        '
        'LabelControl120
        '
        Me.LabelControl120.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl120.Appearance.Options.UseFont = True
        Me.LabelControl120.Location = New System.Drawing.Point(161, 32)
        Me.LabelControl120.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl120.Name = "LabelControl120"
        Me.LabelControl120.Size = New System.Drawing.Size(13, 17)
        Me.LabelControl120.TabIndex = 177
        Me.LabelControl120.Text = "%"
        '
        'LabelControl142
        '
        Me.LabelControl142.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl142.Appearance.Options.UseFont = True
        Me.LabelControl142.Location = New System.Drawing.Point(10, 238)
        Me.LabelControl142.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl142.Name = "LabelControl142"
        Me.LabelControl142.Size = New System.Drawing.Size(76, 17)
        Me.LabelControl142.TabIndex = 29
        Me.LabelControl142.Text = "Admin Fee"
        '
        'LabelControl155
        '
        Me.LabelControl155.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl155.Appearance.Options.UseFont = True
        Me.LabelControl155.Location = New System.Drawing.Point(9, 44)
        Me.LabelControl155.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl155.Name = "LabelControl155"
        Me.LabelControl155.Size = New System.Drawing.Size(96, 17)
        Me.LabelControl155.TabIndex = 30
        Me.LabelControl155.Text = "Import Duties"
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(194, 84)
        Me.TextEdit2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit2.Properties.Mask.EditMask = "P"
        Me.TextEdit2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit2.Properties.ReadOnly = True
        Me.TextEdit2.Size = New System.Drawing.Size(114, 25)
        Me.TextEdit2.TabIndex = 176
        Me.TextEdit2.TabStop = False
        '
        'LabelControl153
        '
        Me.LabelControl153.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl153.Appearance.Options.UseFont = True
        Me.LabelControl153.Location = New System.Drawing.Point(10, 121)
        Me.LabelControl153.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl153.Name = "LabelControl153"
        Me.LabelControl153.Size = New System.Drawing.Size(121, 17)
        Me.LabelControl153.TabIndex = 32
        Me.LabelControl153.Text = "Environment Tax"
        '
        'TextEdit3
        '
        Me.TextEdit3.Location = New System.Drawing.Point(194, 122)
        Me.TextEdit3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit3.Properties.Mask.EditMask = "P"
        Me.TextEdit3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit3.Properties.ReadOnly = True
        Me.TextEdit3.Size = New System.Drawing.Size(114, 25)
        Me.TextEdit3.TabIndex = 175
        Me.TextEdit3.TabStop = False
        '
        'LabelControl152
        '
        Me.LabelControl152.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl152.Appearance.Options.UseFont = True
        Me.LabelControl152.Location = New System.Drawing.Point(10, 159)
        Me.LabelControl152.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl152.Name = "LabelControl152"
        Me.LabelControl152.Size = New System.Drawing.Size(132, 17)
        Me.LabelControl152.TabIndex = 33
        Me.LabelControl152.Text = "Rev. Replacement"
        '
        'LabelControl151
        '
        Me.LabelControl151.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl151.Appearance.Options.UseFont = True
        Me.LabelControl151.Location = New System.Drawing.Point(10, 203)
        Me.LabelControl151.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl151.Name = "LabelControl151"
        Me.LabelControl151.Size = New System.Drawing.Size(76, 17)
        Me.LabelControl151.TabIndex = 34
        Me.LabelControl151.Text = "Social Fee"
        '
        'TextEdit4
        '
        Me.TextEdit4.Location = New System.Drawing.Point(194, 155)
        Me.TextEdit4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit4.Properties.Mask.EditMask = "P"
        Me.TextEdit4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit4.Properties.ReadOnly = True
        Me.TextEdit4.Size = New System.Drawing.Size(114, 25)
        Me.TextEdit4.TabIndex = 174
        Me.TextEdit4.TabStop = False
        '
        'TextEdit5
        '
        Me.TextEdit5.Location = New System.Drawing.Point(194, 52)
        Me.TextEdit5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TextEdit5.Properties.Mask.EditMask = "c"
        Me.TextEdit5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit5.Properties.ReadOnly = True
        Me.TextEdit5.Size = New System.Drawing.Size(114, 25)
        Me.TextEdit5.TabIndex = 173
        Me.TextEdit5.TabStop = False
        '
        'XtraTabPage12
        '
        Me.XtraTabPage12.Controls.Add(Me.PanelCostButtons)
        Me.XtraTabPage12.Controls.Add(Me.GroupControl14)
        Me.XtraTabPage12.Controls.Add(Me.CostingPanel)
        Me.XtraTabPage12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage12.Name = "XtraTabPage12"
        Me.XtraTabPage12.PageVisible = False
        Me.XtraTabPage12.Size = New System.Drawing.Size(1363, 705)
        Me.XtraTabPage12.Text = "Cost Sheet"
        '
        'PanelCostButtons
        '
        Me.PanelCostButtons.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelCostButtons.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PanelCostButtons.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCostButtons.Controls.Add(Me.TextEdit6)
        Me.PanelCostButtons.Controls.Add(Me.DropDownButton2)
        Me.PanelCostButtons.Controls.Add(Me.LabelControl201)
        Me.PanelCostButtons.Controls.Add(Me.LabelControl200)
        Me.PanelCostButtons.Controls.Add(Me.TextFlagVariation)
        Me.PanelCostButtons.Controls.Add(Me.btncostselectall)
        Me.PanelCostButtons.Controls.Add(Me.textselectedinvoice)
        Me.PanelCostButtons.Controls.Add(Me.btnPivotCost)
        Me.PanelCostButtons.Controls.Add(Me.btngenerate)
        Me.PanelCostButtons.Controls.Add(Me.btnclosecostings)
        Me.PanelCostButtons.Controls.Add(Me.LabelControl166)
        Me.PanelCostButtons.Controls.Add(Me.btnclearselections)
        Me.PanelCostButtons.Controls.Add(Me.btnPOS)
        Me.PanelCostButtons.Controls.Add(Me.btninvoicecostings)
        Me.PanelCostButtons.Enabled = False
        Me.PanelCostButtons.Location = New System.Drawing.Point(10, 624)
        Me.PanelCostButtons.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelCostButtons.Name = "PanelCostButtons"
        Me.PanelCostButtons.Size = New System.Drawing.Size(1347, 48)
        Me.PanelCostButtons.TabIndex = 203
        '
        'TextEdit6
        '
        Me.TextEdit6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit6.EditValue = "Cost Increase"
        Me.TextEdit6.Location = New System.Drawing.Point(668, 10)
        Me.TextEdit6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.TextEdit6.Properties.ReadOnly = True
        Me.TextEdit6.Size = New System.Drawing.Size(100, 23)
        Me.TextEdit6.TabIndex = 208
        Me.TextEdit6.TabStop = False
        Me.TextEdit6.ToolTip = "Color indicates cost increase"
    End Sub
End Class
