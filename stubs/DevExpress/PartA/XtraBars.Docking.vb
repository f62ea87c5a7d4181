' Stand-in for DevExpress DevExpress.XtraBars.Docking (no part of DevExpress): written from the calls of the Entries program.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraBars.Docking
    Public Enum DockingStyle
        Float = 0
        Top = 1
        Bottom = 2
        Left = 3
        Right = 4
        Fill = 5
    End Enum
    Public Enum DockVisibility
        Visible = 0
        Hidden = 1
        AutoHide = 2
    End Enum
    Public Enum TabsPosition
        Bottom = 0
        Top = 1
        Left = 2
        Right = 3
    End Enum

    Public Class DockPanelOptions
        Public Property ShowAutoHideButton As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowMaximizeButton As Boolean = True
        Public Property AllowFloating As Boolean = True
        Public Property FloatOnDblClick As Boolean = True
    End Class

    Public Class DockPanelCollection
        Inherits List(Of DockPanel)
    End Class
    Public Class AutoHideContainerCollection
        Inherits List(Of AutoHideContainer)
    End Class

    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize
        Public Property Form As ContainerControl
        Public ReadOnly Property AutoHideContainers As New AutoHideContainerCollection
        Public ReadOnly Property HiddenPanels As New DockPanelCollection
        Public ReadOnly Property TopZIndexControls As New List(Of String)
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each mpanel In HiddenPanels
                mpanel.Manager = Me : mpanel.Visibility = DockVisibility.Hidden
            Next
        End Sub
    End Class

    ' The client area of a dock panel: fills the panel below its caption.
    Public Class ControlContainer
        Inherits Panel
        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class

    ' A strip at a form's edge showing a tab per auto-hidden panel; a click on a tab slides that panel out or back.
    Public Class AutoHideContainer
        Inherits Panel
        Friend ReadOnly Panels As New List(Of DockPanel)
        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub
        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim mpanel = TryCast(e.Control, DockPanel)
            If mpanel IsNot Nothing AndAlso Not Panels.Contains(mpanel) Then Panels.Add(mpanel) : mpanel.HostContainer = Me : mpanel.Visible = False
            Invalidate()
        End Sub
        Private Function TabRects() As List(Of KeyValuePair(Of DockPanel, Rectangle))
            Dim mlist As New List(Of KeyValuePair(Of DockPanel, Rectangle))
            Dim mpos As Integer = 2
            Dim mvertical As Boolean = Dock = DockStyle.Left OrElse Dock = DockStyle.Right
            For Each mpanel In Panels
                If mpanel.Visibility <> DockVisibility.AutoHide Then Continue For
                Dim mlen As Integer = TextRenderer.MeasureText(mpanel.Text, Font).Width + 12
                mlist.Add(New KeyValuePair(Of DockPanel, Rectangle)(mpanel, If(mvertical, New Rectangle(0, mpos, Width, mlen), New Rectangle(mpos, 0, mlen, Height))))
                mpos += mlen + 2
            Next
            Return mlist
        End Function
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each mtab In TabRects()
                ControlPaint.DrawBorder(e.Graphics, mtab.Value, SystemColors.ControlDark, ButtonBorderStyle.Solid)
                TextRenderer.DrawText(e.Graphics, mtab.Key.Text, Font, mtab.Value, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each mtab In TabRects()
                If mtab.Value.Contains(e.Location) Then
                    If mtab.Key.Visible Then mtab.Key.HideImmediately() Else mtab.Key.Show()
                End If
            Next
        End Sub
        ' Where a slid-out panel stands, in the coordinates of the container's parent.
        Friend Function SlideBounds(p As DockPanel) As Rectangle
            Select Case Dock
                Case DockStyle.Bottom : Return New Rectangle(Left, Top - p.Height, Width, p.Height)
                Case DockStyle.Left : Return New Rectangle(Right, Top, p.Width, Height)
                Case DockStyle.Right : Return New Rectangle(Left - p.Width, Top, p.Width, Height)
                Case Else : Return New Rectangle(Left, Bottom, Width, p.Height)
            End Select
        End Function
    End Class

    ' A panel with a caption; docked, hidden, or auto-hidden in an AutoHideContainer (Show slides it out over the form).
    Public Class DockPanel
        Inherits Panel
        Private mVisibility As DockVisibility
        Private mDock As DockingStyle
        Friend HostContainer As AutoHideContainer
        Friend Manager As DockManager
        ''' <summary>
        ''' These settings are only stored: the caption here draws no close, auto-hide or maximize
        ''' buttons and offers no floating, unlike DevExpress, which draws those buttons by default.
        ''' </summary>
        Public ReadOnly Property Options As New DockPanelOptions
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ID As Guid
        ''' <summary>
        ''' Only stored; nothing here restores a panel to its saved dock or index, unlike
        ''' DevExpress.
        ''' </summary>
        Public Property SavedDock As DockingStyle
        Public Property SavedIndex As Integer
        Public Property TabsPosition As TabsPosition
        Public Property FloatVertical As Boolean
        Public Sub New()
            Padding = New Padding(2, 22, 2, 2)
            BorderStyle = BorderStyle.FixedSingle
            SetStyle(ControlStyles.ResizeRedraw, True)
            AddHandler Appearance.Changed, Sub(s, e) Invalidate()
        End Sub
        Public Shadows Property Dock As DockingStyle
            Get
                Return mDock
            End Get
            Set(value As DockingStyle)
                mDock = value
                If HostContainer Is Nothing Then MyBase.Dock = ToDockStyle(value)
            End Set
        End Property
        Private Shared Function ToDockStyle(value As DockingStyle) As DockStyle
            Select Case value
                Case DockingStyle.Top : Return DockStyle.Top
                Case DockingStyle.Bottom : Return DockStyle.Bottom
                Case DockingStyle.Left : Return DockStyle.Left
                Case DockingStyle.Right : Return DockStyle.Right
                Case DockingStyle.Fill : Return DockStyle.Fill
                ' Float gives no docking, so the panel stays inside its parent, unlike DevExpress,
                ' which puts a floating panel in a window of its own.
                Case Else : Return DockStyle.None
            End Select
        End Function
        Public Property Visibility As DockVisibility
            Get
                Return mVisibility
            End Get
            Set(value As DockVisibility)
                mVisibility = value
                Visible = (value = DockVisibility.Visible)
                If HostContainer IsNot Nothing Then HostContainer.Invalidate()
            End Set
        End Property
        ' Shows the panel: docked when it is not auto-hidden, else slid out from its container over the form.
        Public Shadows Sub Show()
            If mVisibility = DockVisibility.Hidden Then mVisibility = If(HostContainer Is Nothing, DockVisibility.Visible, DockVisibility.AutoHide)
            If Parent Is Nothing AndAlso HostContainer Is Nothing AndAlso Manager?.Form IsNot Nothing Then
                Manager.Form.Controls.Add(Me)
                ' The auto-hide strips keep the form's edge (laid out before the panel), so their tabs stay in sight.
                For Each mstrip In Manager.AutoHideContainers.Where(Function(c) c.Parent Is Manager.Form)
                    Manager.Form.Controls.SetChildIndex(mstrip, Manager.Form.Controls.Count - 1)
                Next
            End If
            If HostContainer IsNot Nothing AndAlso mVisibility = DockVisibility.AutoHide AndAlso HostContainer.Parent IsNot Nothing Then
                Dim mhost As Control = HostContainer.Parent
                If Parent IsNot mhost Then MyBase.Dock = DockStyle.None : Parent = mhost
                Bounds = Rectangle.Intersect(HostContainer.SlideBounds(Me), mhost.ClientRectangle)
                BringToFront()
            End If
            Visible = True
            If HostContainer IsNot Nothing Then HostContainer.Invalidate()
        End Sub
        ' A slid-out auto-hide panel slides back into its strip once the focus leaves it.
        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            If HostContainer IsNot Nothing AndAlso mVisibility = DockVisibility.AutoHide Then Visible = False
        End Sub
        Public Sub HideImmediately()
            If mVisibility = DockVisibility.Visible Then mVisibility = DockVisibility.Hidden
            Visible = False
        End Sub
        Public Sub HideSliding()
            ' Hides at once, unlike DevExpress, which slides the panel back with an animation.
            HideImmediately()
        End Sub
        Public Shadows Sub Hide()
            Visibility = DockVisibility.Hidden
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim mr As New Rectangle(0, 0, ClientSize.Width, 20)
            e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, mr)
            Dim mfont As Font = If(Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing, Appearance.Font, Font)
            TextRenderer.DrawText(e.Graphics, Text, mfont, Rectangle.Inflate(mr, -4, 0), SystemColors.ActiveCaptionText, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e) : Invalidate()
            If HostContainer IsNot Nothing Then HostContainer.Invalidate()
        End Sub
    End Class
End Namespace
