<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegistration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegistration))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtWKSName = New DevExpress.XtraEditors.TextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdCancelRegistration = New System.Windows.Forms.Button
        Me.txtactivation = New DevExpress.XtraEditors.MemoEdit
        Me.txtKeyToValidate = New DevExpress.XtraEditors.TextEdit
        Me.txtVKClientName = New DevExpress.XtraEditors.TextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdRegister = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtWKSName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtactivation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeyToValidate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVKClientName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtWKSName)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.cmdCancelRegistration)
        Me.GroupBox2.Controls.Add(Me.txtactivation)
        Me.GroupBox2.Controls.Add(Me.txtKeyToValidate)
        Me.GroupBox2.Controls.Add(Me.txtVKClientName)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cmdRegister)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.GroupBox2.Size = New System.Drawing.Size(619, 271)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Validate Key"
        '
        'txtWKSName
        '
        Me.txtWKSName.Location = New System.Drawing.Point(235, 81)
        Me.txtWKSName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWKSName.Name = "txtWKSName"
        Me.txtWKSName.Properties.MaxLength = 50
        Me.txtWKSName.Size = New System.Drawing.Size(338, 22)
        Me.txtWKSName.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 84)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 17)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Workstation Name"
        '
        'cmdCancelRegistration
        '
        Me.cmdCancelRegistration.Location = New System.Drawing.Point(399, 194)
        Me.cmdCancelRegistration.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdCancelRegistration.Name = "cmdCancelRegistration"
        Me.cmdCancelRegistration.Size = New System.Drawing.Size(174, 55)
        Me.cmdCancelRegistration.TabIndex = 18
        Me.cmdCancelRegistration.Text = "Cancel"
        Me.cmdCancelRegistration.UseVisualStyleBackColor = True
        '
        'txtactivation
        '
        Me.txtactivation.Location = New System.Drawing.Point(235, 27)
        Me.txtactivation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtactivation.Name = "txtactivation"
        Me.txtactivation.Properties.ReadOnly = True
        Me.txtactivation.Size = New System.Drawing.Size(338, 47)
        Me.txtactivation.TabIndex = 17
        '
        'txtKeyToValidate
        '
        Me.txtKeyToValidate.Location = New System.Drawing.Point(235, 147)
        Me.txtKeyToValidate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKeyToValidate.Name = "txtKeyToValidate"
        Me.txtKeyToValidate.Size = New System.Drawing.Size(338, 22)
        Me.txtKeyToValidate.TabIndex = 16
        '
        'txtVKClientName
        '
        Me.txtVKClientName.Location = New System.Drawing.Point(235, 113)
        Me.txtVKClientName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtVKClientName.Name = "txtVKClientName"
        Me.txtVKClientName.Properties.MaxLength = 50
        Me.txtVKClientName.Size = New System.Drawing.Size(338, 22)
        Me.txtVKClientName.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 17)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Product Activation Key"
        '
        'cmdRegister
        '
        Me.cmdRegister.Location = New System.Drawing.Point(16, 194)
        Me.cmdRegister.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdRegister.Name = "cmdRegister"
        Me.cmdRegister.Size = New System.Drawing.Size(174, 55)
        Me.cmdRegister.TabIndex = 10
        Me.cmdRegister.Text = "License Product"
        Me.cmdRegister.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(132, 17)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Product License Key"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 116)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 17)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Client Name / Company Name"
        '
        'frmRegistration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(619, 271)
        Me.Controls.Add(Me.GroupBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRegistration"
        Me.Text = "Product Registration"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtWKSName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtactivation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeyToValidate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVKClientName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdRegister As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtVKClientName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKeyToValidate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtactivation As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cmdCancelRegistration As System.Windows.Forms.Button
    Friend WithEvents txtWKSName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
