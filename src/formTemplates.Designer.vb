<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formTemplates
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.textfilename = New DevExpress.XtraEditors.TextEdit()
        Me.btnbrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.btncreate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnclose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.textfilename.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(15, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(560, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Tariff spreadsheet template for Upload to Remote Tariff - save as"
        '
        'textfilename
        '
        Me.textfilename.Location = New System.Drawing.Point(15, 45)
        Me.textfilename.Name = "textfilename"
        Me.textfilename.Size = New System.Drawing.Size(520, 22)
        Me.textfilename.TabIndex = 1
        '
        'btnbrowse
        '
        Me.btnbrowse.Location = New System.Drawing.Point(545, 42)
        Me.btnbrowse.Name = "btnbrowse"
        Me.btnbrowse.Size = New System.Drawing.Size(40, 28)
        Me.btnbrowse.TabIndex = 2
        Me.btnbrowse.Text = "..."
        '
        'btncreate
        '
        Me.btncreate.Location = New System.Drawing.Point(15, 85)
        Me.btncreate.Name = "btncreate"
        Me.btncreate.Size = New System.Drawing.Size(150, 30)
        Me.btncreate.TabIndex = 3
        Me.btncreate.Text = "Create Template"
        '
        'btnclose
        '
        Me.btnclose.Location = New System.Drawing.Point(435, 85)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(150, 30)
        Me.btnclose.TabIndex = 4
        Me.btnclose.Text = "Close"
        '
        'formTemplates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btncreate)
        Me.Controls.Add(Me.btnbrowse)
        Me.Controls.Add(Me.textfilename)
        Me.Controls.Add(Me.LabelControl1)
        Me.ClientSize = New System.Drawing.Size(600, 130)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Create Excel Template"
        Me.Name = "formTemplates"
        CType(Me.textfilename.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textfilename As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnbrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btncreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnclose As DevExpress.XtraEditors.SimpleButton
End Class
