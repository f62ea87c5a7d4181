<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formdocuments
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pictimage = New DevExpress.XtraEditors.PictureEdit()
        Me.btnobtain = New DevExpress.XtraEditors.SimpleButton()
        Me.btnsave = New DevExpress.XtraEditors.SimpleButton()
        Me.lblpath = New DevExpress.XtraEditors.LabelControl()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.pictimage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pictimage
        '
        Me.pictimage.Location = New System.Drawing.Point(76, 41)
        Me.pictimage.Margin = New System.Windows.Forms.Padding(4)
        Me.pictimage.Name = "pictimage"
        Me.pictimage.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.pictimage.Size = New System.Drawing.Size(241, 191)
        Me.pictimage.TabIndex = 0
        '
        'btnobtain
        '
        Me.btnobtain.Location = New System.Drawing.Point(361, 41)
        Me.btnobtain.Margin = New System.Windows.Forms.Padding(4)
        Me.btnobtain.Name = "btnobtain"
        Me.btnobtain.Size = New System.Drawing.Size(281, 59)
        Me.btnobtain.TabIndex = 1
        Me.btnobtain.Text = "Obtain from location"
        '
        'btnsave
        '
        Me.btnsave.Location = New System.Drawing.Point(361, 107)
        Me.btnsave.Margin = New System.Windows.Forms.Padding(4)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(281, 59)
        Me.btnsave.TabIndex = 2
        Me.btnsave.Text = "Save Image to Database"
        '
        'lblpath
        '
        Me.lblpath.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.lblpath.Location = New System.Drawing.Point(792, 108)
        Me.lblpath.Margin = New System.Windows.Forms.Padding(4)
        Me.lblpath.Name = "lblpath"
        Me.lblpath.Size = New System.Drawing.Size(82, 20)
        Me.lblpath.TabIndex = 3
        Me.lblpath.Text = "LabelControl1"
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(361, 174)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(281, 59)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "Exit Image Handler"
        '
        'Formdocuments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(687, 300)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblpath)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnobtain)
        Me.Controls.Add(Me.pictimage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.Name = "Formdocuments"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Document and Image Handler"
        CType(Me.pictimage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pictimage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnobtain As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblpath As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
End Class
