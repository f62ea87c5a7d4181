' Stand-in for DevExpress DevExpress.XtraBars.Ribbon (no part of DevExpress): written from the calls of the Entries program.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraBars.Ribbon
    ' A form whose MDI client area takes what the ribbon and status bar leave.
    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        ''' <summary>
        ''' The ribbon is built from a standard TabControl, with one tab per visible page and a
        ''' GroupBox holding a ToolStrip for each visible group. The status bar is a plain
        ''' ToolStrip. DevExpress paints the ribbon itself. Page and item images, key tips and the
        ''' application button are not shown in this stub.
        ''' </summary>
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property BackgroundImageStore As Image
            Get
                Return BackgroundImage
            End Get
            Set(value As Image)
                BackgroundImage = value
            End Set
        End Property
        Public Property BackgroundImageLayoutStore As ImageLayout
            Get
                Return BackgroundImageLayout
            End Get
            Set(value As ImageLayout)
                BackgroundImageLayout = value
            End Set
        End Property
        Protected Overrides Sub OnLoad(e As EventArgs)
            For Each c As Control In Controls
                If TypeOf c Is MdiClient Then c.BringToFront()
            Next
            MyBase.OnLoad(e)
        End Sub
    End Class

    Public Class RibbonPageGroup
        Inherits Component
        Private mText As String = ""
        Private mVisible As Boolean = True
        Friend Owner As RibbonPage
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property KeyTip As String = ""
        Public Property Name As String = ""
        Public Sub New()
            ItemLinks.Changed = AddressOf Changed
        End Sub
        Public Property Text As String
            Get
                Return mText
            End Get
            Set(value As String)
                mText = If(value, "") : Changed()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                mVisible = value : Changed()
            End Set
        End Property
        Private Sub Changed()
            If Owner IsNot Nothing Then Owner.Changed()
        End Sub
    End Class

    Public Class RibbonPageGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageGroup)
        Private ReadOnly mOwner As RibbonPage
        Friend Sub New(owner As RibbonPage)
            mOwner = owner
        End Sub
        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPageGroup)
            MyBase.InsertItem(index, item)
            item.Owner = mOwner : mOwner.Changed()
        End Sub
    End Class

    Public Class RibbonPage
        Inherits Component
        Private mText As String = ""
        Private mVisible As Boolean = True
        Friend Owner As RibbonControl
        Public ReadOnly Property Groups As RibbonPageGroupCollection
        Public Property KeyTip As String = ""
        Public Property Name As String = ""
        Public Property ImageAlign As DevExpress.Utils.HorzAlignment
        Public Sub New()
            Groups = New RibbonPageGroupCollection(Me)
        End Sub
        Public Property Text As String
            Get
                Return mText
            End Get
            Set(value As String)
                mText = If(value, "") : Changed()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                mVisible = value : Changed()
            End Set
        End Property
        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.Rebuild()
        End Sub
    End Class

    Public Class RibbonPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPage)
        Private ReadOnly mOwner As RibbonControl
        Friend Sub New(owner As RibbonControl)
            mOwner = owner
        End Sub
        Public Sub AddRange(pages As RibbonPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPage)
            MyBase.InsertItem(index, item)
            item.Owner = mOwner : mOwner.Rebuild()
        End Sub
    End Class

    ' Shows the visible pages as tabs, each page's groups as boxes holding a strip of their item links.
    Public Class RibbonControl
        Inherits Control
        Private ReadOnly mTabs As New TabControl With {.Dock = DockStyle.Fill}
        Private mSelected As RibbonPage
        Private mMinimized, mBuilding As Boolean
        Private mExpandedHeight As Integer = 150
        Private mCaption As String = ""
        Public ReadOnly Property Pages As RibbonPageCollection
        Public ReadOnly Property Items As New BarItemsCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property ApplicationIcon As Image
        Public Property ApplicationButtonKeyTip As String = ""
        Public Property MaxItemId As Integer
        Public Property StatusBar As RibbonStatusBar
        Public Sub New()
            Pages = New RibbonPageCollection(Me)
            Dock = DockStyle.Top
            Font = Control.DefaultFont
            Height = mExpandedHeight
            Controls.Add(mTabs)
            AddHandler mTabs.SelectedIndexChanged, Sub()
                                                        If Not mBuilding AndAlso mTabs.SelectedTab IsNot Nothing Then mSelected = CType(mTabs.SelectedTab.Tag, RibbonPage)
                                                    End Sub
            AddHandler mTabs.MouseDown, Sub()
                                            If mMinimized Then Minimized = False
                                        End Sub
        End Sub
        ' The form's title shows the application caption.
        Public Property ApplicationCaption As String
            Get
                Return mCaption
            End Get
            Set(value As String)
                mCaption = If(value, "") : ShowCaption()
            End Set
        End Property
        Private Sub ShowCaption()
            Dim f = FindForm()
            If f IsNot Nothing AndAlso mCaption.Trim() <> "" Then f.Text = mCaption
        End Sub
        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            ShowCaption()
        End Sub
        Public Property SelectedPage As RibbonPage
            Get
                Return mSelected
            End Get
            Set(value As RibbonPage)
                mSelected = value
                For Each tp As TabPage In mTabs.TabPages
                    If tp.Tag Is value Then mTabs.SelectedTab = tp
                Next
            End Set
        End Property
        ' Minimized leaves only the page tabs; clicking a tab opens the ribbon again.
        Public Property Minimized As Boolean
            Get
                Return mMinimized
            End Get
            Set(value As Boolean)
                ' Clicking a tab of the minimized ribbon clears Minimized and restores the saved
                ' height. DevExpress keeps the ribbon minimized and shows the clicked page as a
                ' popup.
                If value = mMinimized Then Return
                If value Then mExpandedHeight = Height
                mMinimized = value
                Height = If(value, If(mTabs.TabCount > 0, mTabs.GetTabRect(0).Bottom + 4, 26), mExpandedHeight)
            End Set
        End Property
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Rebuild()
        End Sub
        Friend Sub Rebuild()
            If Not IsHandleCreated Then Return
            mBuilding = True
            Dim mold = mTabs.TabPages.Cast(Of TabPage).ToList()
            mTabs.TabPages.Clear()
            For Each tp In mold
                tp.Dispose()
            Next
            For Each p In Pages
                If Not p.Visible Then Continue For
                Dim tp As New TabPage(p.Text) With {.Tag = p}
                Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
                For Each g In p.Groups
                    If Not g.Visible Then Continue For
                    Dim box As New GroupBox With {.Text = g.Text, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .MinimumSize = New Size(80, 0)}
                    Dim strip As New ToolStrip With {.Dock = DockStyle.None, .GripStyle = ToolStripGripStyle.Hidden, .AutoSize = True, .Location = New Point(4, 18)}
                    BarViews.Fill(strip.Items, g.ItemLinks, False)
                    box.Controls.Add(strip)
                    flow.Controls.Add(box)
                Next
                tp.Controls.Add(flow)
                mTabs.TabPages.Add(tp)
            Next
            mBuilding = False
            SelectedPage = mSelected
        End Sub
    End Class

    ' The ribbon form's status bar: a strip of its item links, docked at the bottom.
    Public Class RibbonStatusBar
        Inherits ToolStrip
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Ribbon As RibbonControl
        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            Dock = DockStyle.Bottom
            GripStyle = ToolStripGripStyle.Hidden
            RenderMode = ToolStripRenderMode.System
            ItemLinks.Changed = Sub() BarViews.Fill(Items, ItemLinks, False)
        End Sub
    End Class
End Namespace
