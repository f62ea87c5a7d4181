' Stand-in for DevExpress DevExpress.XtraEditors (no part of DevExpress): written from the calls of the Entries program.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        Flat = 3
        HotFlat = 4
        UltraFlat = 5
        Style3D = 6
        Office2003 = 7
    End Enum
End Namespace

Namespace DevExpress.XtraEditors
    ' Base of the stand-in's labels, buttons and editors.
    Public Class BaseControl
        Inherits Control
        Private Shared mTips As ToolTip
        Private mToolTip As String = ""
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property StyleController As StyleController
        Private mForeColor As Color
        ' Text keeps its own (or the default) colour: a parent's ForeColor does not pass down to it.
        Public Overrides Property ForeColor As Color
            Get
                Return If(mForeColor.IsEmpty, Control.DefaultForeColor, mForeColor)
            End Get
            Set(value As Color)
                mForeColor = value : MyBase.ForeColor = value
            End Set
        End Property
        Public Property ToolTipController As ToolTipController
        Public Property ToolTip As String
            Get
                Return mToolTip
            End Get
            Set(value As String)
                mToolTip = If(value, "")
                If mTips Is Nothing AndAlso mToolTip = "" Then Return
                If mTips Is Nothing Then mTips = New ToolTip()
                mTips.SetToolTip(Me, mToolTip)
            End Set
        End Property
        ' Keeps an AppearanceObject applied to this control whenever it changes.
        Protected Sub HookAppearance(a As AppearanceObject)
            AddHandler a.Changed, Sub(s, e)
                                      a.ApplyTo(Me)
                                      Invalidate()
                                  End Sub
        End Sub
        Friend Shared Sub DrawBorderPublic(g As Graphics, r As Rectangle, style As DevExpress.XtraEditors.Controls.BorderStyles)
            DrawBorder(g, r, style)
        End Sub
        Protected Shared Sub DrawBorder(g As Graphics, r As Rectangle, style As DevExpress.XtraEditors.Controls.BorderStyles)
            Select Case style
                Case DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
                Case DevExpress.XtraEditors.Controls.BorderStyles.Style3D : ControlPaint.DrawBorder3D(g, r, Border3DStyle.Sunken)
                Case Else : ControlPaint.DrawBorder(g, r, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            End Select
        End Sub
    End Class

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Sub New()
            Font = Control.DefaultFont ' an MDI child keeps its designed font, not the MDI parent's (which would rescale it)
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub
        ' CenterParent over an MDI child: centred on the owner's place on the screen and kept inside the screen
        ' (Mono would centre on the owner's MDI-client coordinates, leaving the dialog partly off-screen).
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If StartPosition <> FormStartPosition.CenterParent OrElse Owner Is Nothing OrElse Not Owner.IsMdiChild Then Return
            Dim r = Owner.RectangleToScreen(Owner.ClientRectangle), w = Screen.FromControl(Owner).WorkingArea
            StartPosition = FormStartPosition.Manual
            Location = New Point(Math.Max(w.Left, Math.Min(r.Left + (r.Width - Width) \ 2, w.Right - Width)), Math.Max(w.Top, Math.Min(r.Top + (r.Height - Height) \ 2, w.Bottom - Height)))
        End Sub
    End Class

    Public Class StyleController
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
