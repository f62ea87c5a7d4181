<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMissingClassification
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
        Me.btnImport = New DevExpress.XtraEditors.SimpleButton
        Me.SuspendLayout()
        '
        'btnImport
        '
        Me.btnImport.Location = New System.Drawing.Point(12, 513)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(198, 46)
        Me.btnImport.TabIndex = 0
        Me.btnImport.Text = "Import Data"
        '
        'FormMissingClassification
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(809, 571)
        Me.Controls.Add(Me.btnImport)
        Me.Name = "FormMissingClassification"
        Me.Text = "FormMissingClassification"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnImport As DevExpress.XtraEditors.SimpleButton
End Class
