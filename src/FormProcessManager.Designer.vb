<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormProcessManager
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
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.InvoiceDate = New DevExpress.XtraEditors.DateEdit
        Me.DocumentDate = New DevExpress.XtraEditors.DateEdit
        Me.ProposedDropOffDate = New DevExpress.XtraEditors.DateEdit
        Me.VesselArrival = New DevExpress.XtraEditors.DateEdit
        Me.ActualDropOffDate = New DevExpress.XtraEditors.DateEdit
        Me.AssessmentDate = New DevExpress.XtraEditors.DateEdit
        Me.goodsdeliverydate = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.memocomments = New DevExpress.XtraEditors.MemoEdit
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton
        Me.paymentdate = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.startdate = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.textstatus = New DevExpress.XtraEditors.LabelControl
        Me.departuredate = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl4 = New DevExpress.XtraGrid.GridControl
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        CType(Me.InvoiceDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProposedDropOffDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProposedDropOffDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VesselArrival.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VesselArrival.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActualDropOffDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActualDropOffDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssessmentDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssessmentDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goodsdeliverydate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goodsdeliverydate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memocomments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paymentdate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paymentdate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.startdate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.startdate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.departuredate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.departuredate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(26, 31)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(143, 19)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Default Invoice Date"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(26, 133)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(212, 19)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Document Received by broker"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(538, 37)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(248, 19)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Proposed delivery Date to Customs"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(26, 103)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(150, 19)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "Arrival date of Vessel"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(538, 70)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(281, 19)
        Me.LabelControl5.TabIndex = 6
        Me.LabelControl5.Text = "Date documents uploaded to ASYCUDA"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(538, 103)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(189, 19)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "Date Assessed by Customs"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(538, 169)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(241, 19)
        Me.LabelControl7.TabIndex = 8
        Me.LabelControl7.Text = "Date goods received from Shipper"
        '
        'InvoiceDate
        '
        Me.InvoiceDate.EditValue = Nothing
        Me.InvoiceDate.Location = New System.Drawing.Point(322, 31)
        Me.InvoiceDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.InvoiceDate.Name = "InvoiceDate"
        Me.InvoiceDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoiceDate.Properties.Appearance.Options.UseFont = True
        Me.InvoiceDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InvoiceDate.Properties.ReadOnly = True
        Me.InvoiceDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.InvoiceDate.Size = New System.Drawing.Size(181, 25)
        Me.InvoiceDate.TabIndex = 0
        '
        'DocumentDate
        '
        Me.DocumentDate.EditValue = Nothing
        Me.DocumentDate.Location = New System.Drawing.Point(322, 130)
        Me.DocumentDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DocumentDate.Name = "DocumentDate"
        Me.DocumentDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocumentDate.Properties.Appearance.Options.UseFont = True
        Me.DocumentDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DocumentDate.Properties.ReadOnly = True
        Me.DocumentDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.DocumentDate.Size = New System.Drawing.Size(181, 25)
        Me.DocumentDate.TabIndex = 3
        '
        'ProposedDropOffDate
        '
        Me.ProposedDropOffDate.EditValue = Nothing
        Me.ProposedDropOffDate.Location = New System.Drawing.Point(834, 31)
        Me.ProposedDropOffDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProposedDropOffDate.Name = "ProposedDropOffDate"
        Me.ProposedDropOffDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProposedDropOffDate.Properties.Appearance.Options.UseFont = True
        Me.ProposedDropOffDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ProposedDropOffDate.Properties.ReadOnly = True
        Me.ProposedDropOffDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ProposedDropOffDate.Size = New System.Drawing.Size(181, 25)
        Me.ProposedDropOffDate.TabIndex = 5
        '
        'VesselArrival
        '
        Me.VesselArrival.EditValue = Nothing
        Me.VesselArrival.Location = New System.Drawing.Point(322, 97)
        Me.VesselArrival.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.VesselArrival.Name = "VesselArrival"
        Me.VesselArrival.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VesselArrival.Properties.Appearance.Options.UseFont = True
        Me.VesselArrival.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.VesselArrival.Properties.ReadOnly = True
        Me.VesselArrival.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.VesselArrival.Size = New System.Drawing.Size(181, 25)
        Me.VesselArrival.TabIndex = 2
        '
        'ActualDropOffDate
        '
        Me.ActualDropOffDate.EditValue = Nothing
        Me.ActualDropOffDate.Location = New System.Drawing.Point(834, 64)
        Me.ActualDropOffDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ActualDropOffDate.Name = "ActualDropOffDate"
        Me.ActualDropOffDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualDropOffDate.Properties.Appearance.Options.UseFont = True
        Me.ActualDropOffDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CType(Me.ActualDropOffDate.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "g"
        Me.ActualDropOffDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.ActualDropOffDate.Size = New System.Drawing.Size(181, 25)
        Me.ActualDropOffDate.TabIndex = 6
        '
        'AssessmentDate
        '
        Me.AssessmentDate.EditValue = Nothing
        Me.AssessmentDate.Location = New System.Drawing.Point(834, 97)
        Me.AssessmentDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AssessmentDate.Name = "AssessmentDate"
        Me.AssessmentDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AssessmentDate.Properties.Appearance.Options.UseFont = True
        Me.AssessmentDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CType(Me.AssessmentDate.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "g"
        Me.AssessmentDate.Properties.ReadOnly = True
        Me.AssessmentDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.AssessmentDate.Size = New System.Drawing.Size(181, 25)
        Me.AssessmentDate.TabIndex = 7
        '
        'goodsdeliverydate
        '
        Me.goodsdeliverydate.EditValue = Nothing
        Me.goodsdeliverydate.Location = New System.Drawing.Point(834, 163)
        Me.goodsdeliverydate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.goodsdeliverydate.Name = "goodsdeliverydate"
        Me.goodsdeliverydate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.goodsdeliverydate.Properties.Appearance.Options.UseFont = True
        Me.goodsdeliverydate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CType(Me.goodsdeliverydate.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "f"
        Me.goodsdeliverydate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.goodsdeliverydate.Size = New System.Drawing.Size(181, 25)
        Me.goodsdeliverydate.TabIndex = 9
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(26, 212)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(287, 19)
        Me.LabelControl8.TabIndex = 16
        Me.LabelControl8.Text = "Enter pertinent details of this transaction"
        '
        'memocomments
        '
        Me.memocomments.Location = New System.Drawing.Point(26, 239)
        Me.memocomments.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.memocomments.Name = "memocomments"
        Me.memocomments.Size = New System.Drawing.Size(989, 103)
        Me.memocomments.TabIndex = 10
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(1110, 104)
        Me.btnsave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(133, 38)
        Me.btnsave.TabIndex = 11
        Me.btnsave.Text = "Save Data"
        '
        'btnexit
        '
        Me.btnexit.Location = New System.Drawing.Point(1110, 150)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(133, 38)
        Me.btnexit.TabIndex = 12
        Me.btnexit.Text = "Close / Exit"
        '
        'paymentdate
        '
        Me.paymentdate.EditValue = Nothing
        Me.paymentdate.Location = New System.Drawing.Point(834, 130)
        Me.paymentdate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.paymentdate.Name = "paymentdate"
        Me.paymentdate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.paymentdate.Properties.Appearance.Options.UseFont = True
        Me.paymentdate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CType(Me.paymentdate.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "g"
        Me.paymentdate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.paymentdate.Size = New System.Drawing.Size(181, 25)
        Me.paymentdate.TabIndex = 8
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(538, 136)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(246, 19)
        Me.LabelControl9.TabIndex = 20
        Me.LabelControl9.Text = "Date when taxes paid for shipment"
        '
        'startdate
        '
        Me.startdate.EditValue = Nothing
        Me.startdate.Location = New System.Drawing.Point(322, 163)
        Me.startdate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.startdate.Name = "startdate"
        Me.startdate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.startdate.Properties.Appearance.Options.UseFont = True
        Me.startdate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        CType(Me.startdate.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "g"
        Me.startdate.Properties.ReadOnly = True
        Me.startdate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.startdate.Size = New System.Drawing.Size(181, 25)
        Me.startdate.TabIndex = 4
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(26, 163)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(274, 19)
        Me.LabelControl10.TabIndex = 22
        Me.LabelControl10.Text = "Date when Entry was Created / Started"
        '
        'textstatus
        '
        Me.textstatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.textstatus.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textstatus.Appearance.Options.UseFont = True
        Me.textstatus.Appearance.Options.UseTextOptions = True
        Me.textstatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.textstatus.Location = New System.Drawing.Point(1121, 37)
        Me.textstatus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textstatus.Name = "textstatus"
        Me.textstatus.Size = New System.Drawing.Size(101, 19)
        Me.textstatus.TabIndex = 23
        Me.textstatus.Text = "Current Status"
        '
        'departuredate
        '
        Me.departuredate.EditValue = Nothing
        Me.departuredate.Location = New System.Drawing.Point(322, 64)
        Me.departuredate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.departuredate.Name = "departuredate"
        Me.departuredate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.departuredate.Properties.Appearance.Options.UseFont = True
        Me.departuredate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.departuredate.Properties.ReadOnly = True
        Me.departuredate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.departuredate.Size = New System.Drawing.Size(181, 25)
        Me.departuredate.TabIndex = 1
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(26, 67)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(237, 19)
        Me.LabelControl12.TabIndex = 26
        Me.LabelControl12.Text = "Departure from Last Port (Vessel)"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(26, 367)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1217, 300)
        Me.XtraTabControl1.TabIndex = 27
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1208, 267)
        Me.XtraTabPage1.Text = "Changes made to Entry Header"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1208, 267)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1208, 266)
        Me.XtraTabPage2.Text = "XtraTabPage2"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(1208, 266)
        Me.GridControl2.TabIndex = 1
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GridControl3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1208, 266)
        Me.XtraTabPage3.Text = "XtraTabPage3"
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.Location = New System.Drawing.Point(0, 0)
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.Size = New System.Drawing.Size(1208, 266)
        Me.GridControl3.TabIndex = 1
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = "GridView3"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.GridControl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1208, 266)
        Me.XtraTabPage4.Text = "XtraTabPage4"
        '
        'GridControl4
        '
        Me.GridControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl4.Location = New System.Drawing.Point(0, 0)
        Me.GridControl4.MainView = Me.GridView4
        Me.GridControl4.Name = "GridControl4"
        Me.GridControl4.Size = New System.Drawing.Size(1208, 266)
        Me.GridControl4.TabIndex = 1
        Me.GridControl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.GridControl4
        Me.GridView4.Name = "GridView4"
        '
        'FormProcessManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1272, 679)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.departuredate)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.textstatus)
        Me.Controls.Add(Me.startdate)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.paymentdate)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.memocomments)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.goodsdeliverydate)
        Me.Controls.Add(Me.AssessmentDate)
        Me.Controls.Add(Me.ActualDropOffDate)
        Me.Controls.Add(Me.VesselArrival)
        Me.Controls.Add(Me.ProposedDropOffDate)
        Me.Controls.Add(Me.DocumentDate)
        Me.Controls.Add(Me.InvoiceDate)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormProcessManager"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Entry Process Tracker/Auditor"
        CType(Me.InvoiceDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProposedDropOffDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProposedDropOffDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VesselArrival.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VesselArrival.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActualDropOffDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActualDropOffDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssessmentDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssessmentDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goodsdeliverydate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goodsdeliverydate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memocomments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paymentdate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paymentdate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.startdate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.startdate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.departuredate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.departuredate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GridControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InvoiceDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DocumentDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ProposedDropOffDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents VesselArrival As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ActualDropOffDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents AssessmentDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents goodsdeliverydate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memocomments As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnsave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents paymentdate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents startdate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textstatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents departuredate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
