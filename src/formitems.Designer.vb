<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formitems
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
    '    Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnexit = New DevExpress.XtraEditors.SimpleButton
        Me.cbogroupingmode = New DevExpress.XtraEditors.LookUpEdit
        Me.btngrouping = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbogroupingmode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1400, 649)
        Me.PanelControl1.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1396, 645)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'btnexit
        '
        Me.btnexit.Location = New System.Drawing.Point(1266, 667)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(144, 46)
        Me.btnexit.TabIndex = 1
        Me.btnexit.Text = "Exit / Close"
        '
        'cbogroupingmode
        '
        Me.cbogroupingmode.EditValue = ""
        Me.cbogroupingmode.Location = New System.Drawing.Point(14, 680)
        Me.cbogroupingmode.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cbogroupingmode.Name = "cbogroupingmode"
        Me.cbogroupingmode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbogroupingmode.Properties.Appearance.Options.UseFont = True
        Me.cbogroupingmode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbogroupingmode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("grouping_mode", "Grouping Description", 400), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("check_grouping", "Name2", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("description", "Description", 450)})
        Me.cbogroupingmode.Properties.NullText = ""
        Me.cbogroupingmode.Size = New System.Drawing.Size(491, 27)
        Me.cbogroupingmode.TabIndex = 2
        '
        'btngrouping
        '
        Me.btngrouping.Location = New System.Drawing.Point(526, 667)
        Me.btngrouping.Name = "btngrouping"
        Me.btngrouping.Size = New System.Drawing.Size(144, 46)
        Me.btngrouping.TabIndex = 3
        Me.btngrouping.Text = "Display Groups"
        '
        'formitems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1424, 725)
        Me.Controls.Add(Me.btngrouping)
        Me.Controls.Add(Me.cbogroupingmode)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "formitems"
        Me.Text = "formitems"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbogroupingmode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbogroupingmode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btngrouping As DevExpress.XtraEditors.SimpleButton
End Class
