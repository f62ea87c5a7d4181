<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formgetspreadsheet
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
        Me.btnselection = New DevExpress.XtraEditors.SimpleButton()
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton()
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl()
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(275, 21)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Select Sheet / workbook from the list"
        '
        'btnselection
        '
        Me.btnselection.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnselection.Appearance.Options.UseFont = True
        Me.btnselection.Location = New System.Drawing.Point(491, 169)
        Me.btnselection.Name = "btnselection"
        Me.btnselection.Size = New System.Drawing.Size(138, 37)
        Me.btnselection.TabIndex = 2
        Me.btnselection.Text = "Select File"
        '
        'btnexit
        '
        Me.btnexit.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.Appearance.Options.UseFont = True
        Me.btnexit.Location = New System.Drawing.Point(491, 212)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(138, 37)
        Me.btnexit.TabIndex = 3
        Me.btnexit.Text = "Close / Exit"
        '
        'ListBoxControl1
        '
        Me.ListBoxControl1.Location = New System.Drawing.Point(13, 39)
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(365, 210)
        Me.ListBoxControl1.TabIndex = 4
        '
        'Formgetspreadsheet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(641, 261)
        Me.ControlBox = False
        Me.Controls.Add(Me.ListBoxControl1)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.btnselection)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "Formgetspreadsheet"
        Me.Text = "Spreadsheet Selection"
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnselection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListBoxControl1 As DevExpress.XtraEditors.ListBoxControl
End Class
