' Stand-in for DevExpress DevExpress.XtraBars (no part of DevExpress): written from the calls of the Entries program.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars
    ''' <summary>
    ''' Bars become WinForms ToolStrip or MenuStrip controls placed inside the dock controls,
    ''' whereas DevExpress paints its own bars. Only bars docked Top, Bottom, Left or Right are
    ''' shown, so floating and standalone bars never appear here.
    ''' </summary>
    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum
    <Flags> Public Enum BarCanDockStyle
        None = 0
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum

    ''' <summary>
    ''' UseWholeRow, AllowRename and MultiLine are stored but have no effect in this stub, while
    ''' DevExpress applies them to the bar's layout and behaviour.
    ''' </summary>
    Public Class OptionsBar
        Public Property UseWholeRow As Boolean
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property AllowRename As Boolean
        Public Property MultiLine As Boolean
    End Class

    Public Class Bar
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public Property CanDockStyle As BarCanDockStyle = BarCanDockStyle.All
        Public ReadOnly Property OptionsBar As New OptionsBar
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
        Friend Strip As ToolStrip
        Friend Function CreateStrip(isMainMenu As Boolean) As ToolStrip
            Strip = If(isMainMenu, New MenuStrip(), New ToolStrip())
            Strip.Dock = System.Windows.Forms.DockStyle.Top
            Strip.Text = Text
            If Not OptionsBar.DrawDragBorder OrElse isMainMenu Then Strip.GripStyle = ToolStripGripStyle.Hidden
            Appearance.ApplyTo(Strip)
            If Appearance.Options.UseBackColor Then Strip.RenderMode = ToolStripRenderMode.System
            BarViews.Fill(Strip.Items, LinksPersistInfo.Links, isMainMenu)
            Return Strip
        End Function
    End Class

    ' The four edges of the form where bars dock, added by the designer as top, bottom, left, right.
    Public Class BarDockControl
        Inherits Control
        Friend Sub AddStrip(s As ToolStrip)
            If Dock = DockStyle.Left OrElse Dock = DockStyle.Right Then s.Dock = DockStyle.Left : s.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
            Controls.Add(s)
            s.BringToFront()
            AddHandler s.SizeChanged, Sub() Fit()
            Fit()
        End Sub
        Private Sub Fit()
            If Dock = DockStyle.Left OrElse Dock = DockStyle.Right Then
                Width = Controls.Cast(Of Control).Sum(Function(c) c.Width)
            Else
                Height = Controls.Cast(Of Control).Sum(Function(c) c.Height)
            End If
        End Sub
    End Class

    Public Class BarDockControlsCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarDockControl)
        Protected Overrides Sub InsertItem(index As Integer, item As BarDockControl)
            MyBase.InsertItem(index, item)
            item.Dock = {DockStyle.Top, DockStyle.Bottom, DockStyle.Left, DockStyle.Right}(index Mod 4)
        End Sub
    End Class

    Public Class BarsCollection
        Inherits List(Of Bar)
    End Class

    Public Class BarManagerCategory
        Public ReadOnly Property Name As String
        Public ReadOnly Property Guid As Guid
        Public Sub New(name As String, guid As Guid)
            Me.Name = name : Me.Guid = guid
        End Sub
    End Class

    Public Class BarManagerCategoryCollection
        Inherits List(Of BarManagerCategory)
    End Class

    ' Puts its bars as tool strips into its dock controls at EndInit.
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property DockControls As New BarDockControlsCollection
        Public ReadOnly Property Items As New BarItemsCollection
        Public ReadOnly Property Bars As New BarsCollection
        Public ReadOnly Property Categories As New BarManagerCategoryCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public Property DockManager As DevExpress.XtraBars.Docking.DockManager
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub SetPopupContextMenu(control As Control, menu As PopupMenu)
            AddHandler control.MouseUp, Sub(s, e)
                                            If e.Button = MouseButtons.Right AndAlso menu IsNot Nothing Then menu.ShowPopup(control.PointToScreen(e.Location))
                                        End Sub
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        ''' <summary>
        ''' Strips are built only here, so a link added to a bar after EndInit never shows.
        ''' DevExpress updates its bars whenever their links change.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each b In Bars.OrderBy(Function(x) x.DockRow).ThenBy(Function(x) x.DockCol)
                If b.Strip IsNot Nothing OrElse b.LinksPersistInfo.Count = 0 Then Continue For
                Dim i = {BarDockStyle.Top, BarDockStyle.Bottom, BarDockStyle.Left, BarDockStyle.Right}.ToList().IndexOf(b.DockStyle)
                If i < 0 OrElse i >= DockControls.Count Then Continue For
                DockControls(i).AddStrip(b.CreateStrip(b Is MainMenu))
            Next
        End Sub
    End Class

    ' Shows its links as a context menu.
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize
        Private mMenu As ContextMenuStrip
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
        Public Property Manager As BarManager
        Public Property Name As String = ""
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub ShowPopup(p As Point)
            If mMenu Is Nothing Then mMenu = New ContextMenuStrip()
            BarViews.Fill(mMenu.Items, LinksPersistInfo.Links, True)
            mMenu.Show(p)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso mMenu IsNot Nothing Then mMenu.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
