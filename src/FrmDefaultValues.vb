<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDefaultValues
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent creates every control below. Until it returns, all of these fields are
    ''' Nothing, so nothing may read them before this line.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws. Otherwise the window handle and child controls would stay alive.
        Try
            ' When disposing is False, the call comes from the finalizer, and other managed
            ' objects must not be touched then. The container may also be Nothing if no component
            ' on the form needed one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call must run last and exactly once per Dispose call. It releases the
            ' native handle and the child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Field initializers run before the constructor body, so this holds "SELECTION" before
    ''' InitializeComponent starts. Any event handler raised while the controls are being set up
    ''' sees this value.
    ''' </summary>
    Private moperation As String = "SELECTION"
End Class
