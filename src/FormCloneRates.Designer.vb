<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCloneRates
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
        Me.cbosource = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.cbodestination = New DevExpress.XtraEditors.LookUpEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btnclone = New DevExpress.XtraEditors.SimpleButton
        Me.btnclose = New DevExpress.XtraEditors.SimpleButton
        CType(Me.cbosource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbodestination.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cbosource
        '
        Me.cbosource.Location = New System.Drawing.Point(272, 43)
        Me.cbosource.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbosource.Name = "cbosource"
        Me.cbosource.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbosource.Properties.Appearance.Options.UseFont = True
        Me.cbosource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbosource.Properties.NullText = ""
        Me.cbosource.Size = New System.Drawing.Size(423, 26)
        Me.cbosource.TabIndex = 133
        Me.cbosource.ToolTip = "Trade Agreement"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(33, 47)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(238, 20)
        Me.LabelControl5.TabIndex = 134
        Me.LabelControl5.Text = "Source of Rates (existing Region)"
        '
        'cbodestination
        '
        Me.cbodestination.Location = New System.Drawing.Point(272, 91)
        Me.cbodestination.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbodestination.Name = "cbodestination"
        Me.cbodestination.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbodestination.Properties.Appearance.Options.UseFont = True
        Me.cbodestination.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbodestination.Properties.NullText = ""
        Me.cbodestination.Size = New System.Drawing.Size(423, 26)
        Me.cbodestination.TabIndex = 135
        Me.cbodestination.ToolTip = "Trade Agreement"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(33, 95)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(211, 20)
        Me.LabelControl1.TabIndex = 136
        Me.LabelControl1.Text = "Create rates for (New Region)"
        '
        'btnclone
        '
        Me.btnclone.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclone.Appearance.Options.UseFont = True
        Me.btnclone.Location = New System.Drawing.Point(756, 36)
        Me.btnclone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclone.Name = "btnclone"
        Me.btnclone.Size = New System.Drawing.Size(162, 52)
        Me.btnclone.TabIndex = 137
        Me.btnclone.Text = "Clone / Copy Rates"
        '
        'btnclose
        '
        Me.btnclose.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.Appearance.Options.UseFont = True
        Me.btnclose.Location = New System.Drawing.Point(756, 95)
        Me.btnclose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(162, 52)
        Me.btnclose.TabIndex = 138
        Me.btnclose.Text = "Exit / Close Form"
        '
        'FormCloneRates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(932, 188)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.btnclone)
        Me.Controls.Add(Me.cbodestination)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cbosource)
        Me.Controls.Add(Me.LabelControl5)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FormCloneRates"
        Me.Text = "Utility to Clone rates from existing region"
        CType(Me.cbosource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbodestination.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbosource As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbodestination As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnclone As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnclose As DevExpress.XtraEditors.SimpleButton
End Class
