' Stand-in for DevExpress DevExpress.XtraBars (no part of DevExpress): written from the calls of the Entries program.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars
    ''' <summary>
    ''' Bar items are shown as standard WinForms ToolStrip items, one per link, and each is updated
    ''' when the item's caption, hint, enabled state or visibility changes. DevExpress instead
    ''' paints its bars itself. No item image is ever drawn here; the image index properties are
    ''' stored but never read.
    ''' </summary>
    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum
    Public Enum BarLinkUserDefines
        None = 0
        Width = 1
    End Enum
    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item : Me.Link = link
        End Sub
    End Class
    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    ' An item shows as ToolStrip items (one per place it is linked); changes of its state reach each of them.
    Public Class BarItem
        Inherits Component
        Private ReadOnly mViews As New List(Of ToolStripItem)
        Private mCaption As String = ""
        Private mHint As String = ""
        Private mEnabled As Boolean = True
        Private mVisibility As BarItemVisibility
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property OwnFont As Font
        Public Property UseOwnFont As Boolean
        Public Property LargeWidth As Integer
        Public Property LargeImageIndex As Integer = -1
        Public Property LargeImageIndexDisabled As Integer = -1
        Public Event ItemClick As ItemClickEventHandler
        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(value As String)
                mCaption = If(value, "") : Sync()
            End Set
        End Property
        Public Property Hint As String
            Get
                Return mHint
            End Get
            Set(value As String)
                mHint = If(value, "") : Sync()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return mEnabled
            End Get
            Set(value As Boolean)
                mEnabled = value : Sync()
            End Set
        End Property
        Public Property Visibility As BarItemVisibility
            Get
                Return mVisibility
            End Get
            Set(value As BarItemVisibility)
                mVisibility = value : Sync()
            End Set
        End Property
        Public Sub PerformClick(Optional link As BarItemLink = Nothing)
            If mEnabled Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, If(link, New BarItemLink(Me))))
        End Sub
        Friend Function CreateView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim v = MakeView(link, inMenu)
            AddHandler v.Click, Sub() PerformClick(link)
            mViews.Add(v) : SyncView(v)
            Return v
        End Function
        Protected Overridable Function MakeView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            If inMenu Then Return New ToolStripMenuItem()
            Return New ToolStripButton()
        End Function
        Protected Overridable Function ViewText() As String
            Return mCaption
        End Function
        Protected Overridable Sub SyncView(v As ToolStripItem)
            v.Text = ViewText() : v.AutoToolTip = False : v.ToolTipText = If(mHint = "", Nothing, mHint) : v.Enabled = mEnabled
            v.Available = mVisibility <> BarItemVisibility.Never AndAlso mVisibility <> BarItemVisibility.OnlyInCustomizing
            If UseOwnFont AndAlso OwnFont IsNot Nothing Then v.Font = OwnFont
        End Sub
        Protected Sub Sync()
            mViews.RemoveAll(Function(v) v.IsDisposed OrElse (v.Owner IsNot Nothing AndAlso v.Owner.IsDisposed))
            For Each v In mViews
                SyncView(v)
            Next
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem
        Public Property TextAlignment As StringAlignment
        Public Property Alignment As BarItemLinkAlignment
        Protected Overrides Function MakeView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim l As New ToolStripLabel()
            l.TextAlign = If(TextAlignment = StringAlignment.Center, ContentAlignment.MiddleCenter, If(TextAlignment = StringAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft))
            If Alignment = BarItemLinkAlignment.Right Then l.Alignment = ToolStripItemAlignment.Right
            Return l
        End Function
    End Class

    Public Class BarSubItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
        Protected Overrides Function MakeView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Dim d As ToolStripDropDownItem = If(inMenu, New ToolStripMenuItem(), CType(New ToolStripDropDownButton(), ToolStripDropDownItem))
            BarViews.Fill(d.DropDownItems, LinksPersistInfo.Links, True)
            AddHandler d.DropDownOpening, Sub() BarViews.Fill(d.DropDownItems, LinksPersistInfo.Links, True)
            Return d
        End Function
    End Class

    ' Shows EditValue in a white box of the link's width (the program's bar editors are all read-only).
    Public Class BarEditItem
        Inherits BarItem
        Private mEditValue As Object
        ''' <summary>
        ''' Edit is stored but never used, so no editor is hosted and the value shows only as
        ''' read-only text. In DevExpress, the repository item's editor is embedded in the bar and
        ''' can be edited.
        ''' </summary>
        Public Property Edit As RepositoryItem
        Public Property Width As Integer = 100
        Public Property EditValue As Object
            Get
                Return mEditValue
            End Get
            Set(value As Object)
                mEditValue = value : Sync()
            End Set
        End Property
        Protected Overrides Function MakeView(link As BarItemLink, inMenu As Boolean) As ToolStripItem
            Return New ToolStripStatusLabel() With {.AutoSize = False, .BackColor = Color.White, .TextAlign = ContentAlignment.MiddleLeft,
                .Width = If(link IsNot Nothing AndAlso link.Width > 0, link.Width, Width), .BorderSides = ToolStripStatusLabelBorderSides.All, .Margin = New Padding(3, 3, 3, 2)}
        End Function
        Protected Overrides Function ViewText() As String
            If mEditValue Is Nothing OrElse IsDBNull(mEditValue) Then Return ""
            Return Convert.ToString(mEditValue)
        End Function
        Protected Overrides Sub SyncView(v As ToolStripItem)
            MyBase.SyncView(v)
            v.ToolTipText = If(Hint = "", Caption, Hint)
        End Sub
    End Class

    Public Class BarItemLink
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property Width As Integer
        Friend Sub New(item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Class LinkPersistInfo
        Friend ReadOnly Link As BarItemLink
        Public ReadOnly Property UserDefine As BarLinkUserDefines
        Public ReadOnly Property Item As BarItem
            Get
                Return Link.Item
            End Get
        End Property
        Public Sub New(item As BarItem)
            Link = New BarItemLink(item)
        End Sub
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, keyTip As String, beginGroup As Boolean, visible As Boolean, mostRecentlyUsed As Boolean, width As Integer)
            Me.New(item)
            Me.UserDefine = userDefine : Link.BeginGroup = beginGroup
            If (userDefine And BarLinkUserDefines.Width) <> 0 Then Link.Width = width
        End Sub
    End Class

    Public Class LinksInfo
        Inherits List(Of LinkPersistInfo)
        Friend ReadOnly Property Links As IEnumerable(Of BarItemLink)
            Get
                Return Me.Select(Function(p) p.Link)
            End Get
        End Property
    End Class

    ' Links of a ribbon group or status bar; tells its owner when it changes.
    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)
        Friend Changed As Action
        Public Overloads Function Add(item As BarItem) As BarItemLink
            Dim l As New BarItemLink(item)
            Add(l)
            Return l
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As BarItemLink)
            MyBase.InsertItem(index, item)
            If Changed IsNot Nothing Then Changed.Invoke()
        End Sub
    End Class

    Public Class BarItemsCollection
        Inherits List(Of BarItem)
    End Class

    Friend Module BarViews
        ' Replaces the items of a strip or menu by views of the links.
        Sub Fill(items As ToolStripItemCollection, links As IEnumerable(Of BarItemLink), inMenu As Boolean)
            For Each old As ToolStripItem In items.Cast(Of ToolStripItem).ToList()
                old.Dispose()
            Next
            items.Clear()
            For Each l In links
                If l.Item Is Nothing Then Continue For
                If l.BeginGroup AndAlso items.Count > 0 Then items.Add(New ToolStripSeparator())
                items.Add(l.Item.CreateView(l, inMenu))
            Next
        End Sub
    End Module
End Namespace
