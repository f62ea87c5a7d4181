<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInsert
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.textmaxlines = New DevExpress.XtraEditors.TextEdit
        Me.textselection = New DevExpress.XtraEditors.TextEdit
        Me.textrecord = New DevExpress.XtraEditors.TextEdit
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton
        Me.Reposition = New DevExpress.XtraEditors.SimpleButton
        CType(Me.textmaxlines.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textselection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.textrecord.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 16)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(390, 19)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "** Use this feature to reposition the  selected Line item"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(15, 76)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(186, 19)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Maximum Lines (on entry)"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(15, 113)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(109, 19)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Selected Line #"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(14, 150)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(160, 19)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Insert record at Line #"
        '
        'textmaxlines
        '
        Me.textmaxlines.Location = New System.Drawing.Point(211, 76)
        Me.textmaxlines.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textmaxlines.Name = "textmaxlines"
        Me.textmaxlines.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textmaxlines.Properties.Appearance.Options.UseFont = True
        Me.textmaxlines.Properties.ReadOnly = True
        Me.textmaxlines.Size = New System.Drawing.Size(117, 26)
        Me.textmaxlines.TabIndex = 4
        '
        'textselection
        '
        Me.textselection.Location = New System.Drawing.Point(211, 113)
        Me.textselection.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textselection.Name = "textselection"
        Me.textselection.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textselection.Properties.Appearance.Options.UseFont = True
        Me.textselection.Properties.ReadOnly = True
        Me.textselection.Size = New System.Drawing.Size(117, 26)
        Me.textselection.TabIndex = 5
        '
        'textrecord
        '
        Me.textrecord.EditValue = "0"
        Me.textrecord.Location = New System.Drawing.Point(211, 150)
        Me.textrecord.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.textrecord.Name = "textrecord"
        Me.textrecord.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textrecord.Properties.Appearance.Options.UseFont = True
        Me.textrecord.Properties.Mask.EditMask = "n0"
        Me.textrecord.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.textrecord.Size = New System.Drawing.Size(117, 26)
        Me.textrecord.TabIndex = 6
        '
        'btnexit
        '
        Me.btnexit.Location = New System.Drawing.Point(488, 129)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(126, 42)
        Me.btnexit.TabIndex = 7
        Me.btnexit.Text = "Exit / Close"
        '
        'Reposition
        '
        Me.Reposition.Location = New System.Drawing.Point(488, 75)
        Me.Reposition.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Reposition.Name = "Reposition"
        Me.Reposition.Size = New System.Drawing.Size(126, 42)
        Me.Reposition.TabIndex = 8
        Me.Reposition.Text = "Reposition / Insert"
        '
        'FormInsert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(628, 218)
        Me.ControlBox = False
        Me.Controls.Add(Me.Reposition)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.textrecord)
        Me.Controls.Add(Me.textselection)
        Me.Controls.Add(Me.textmaxlines)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormInsert"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reposition Line Item"
        CType(Me.textmaxlines.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textselection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.textrecord.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textmaxlines As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textselection As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textrecord As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Reposition As DevExpress.XtraEditors.SimpleButton
End Class
