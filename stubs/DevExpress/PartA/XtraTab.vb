' Stand-in for DevExpress DevExpress.XtraTab (no part of DevExpress): written from the calls of the Entries program.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraTab
    Public Enum TabHeaderLocation
        Top = 0
        Bottom = 1
        Left = 2
        Right = 3
    End Enum

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property HeaderDisabled As New AppearanceObject
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    ' All pages of a tab control, shown or not (PageVisible); the TabControl holds only the shown ones.
    Public Class XtraTabPageCollection
        Inherits ObjectModel.Collection(Of XtraTabPage)
        Private ReadOnly mOwner As XtraTabControl
        Friend Sub New(owner As XtraTabControl)
            mOwner = owner
        End Sub
        Public Sub AddRange(pages As XtraTabPage())
            For Each mpage In pages
                Add(mpage)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            item.Owner = mOwner
            MyBase.InsertItem(index, item)
            mOwner.SyncPages()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Owner = Nothing
            MyBase.RemoveItem(index)
            mOwner.SyncPages()
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Private mPageVisible As Boolean = True
        Friend Owner As XtraTabControl
        Public ReadOnly Property Appearance As New PageAppearance
        Public Sub New()
            UseVisualStyleBackColor = False
            AddHandler Appearance.PageClient.Changed, Sub(s, e) Appearance.PageClient.ApplyTo(Me)
        End Sub
        Public Property PageVisible As Boolean
            Get
                Return mPageVisible
            End Get
            Set(value As Boolean)
                mPageVisible = value
                If Owner IsNot Nothing Then Owner.SyncPages()
            End Set
        End Property
        Public Property Tooltip As String
            Get
                Return ToolTipText
            End Get
            Set(value As String)
                ToolTipText = value
            End Set
        End Property
    End Class

    ' A TabControl whose pages are XtraTabPages; the headers are drawn with AppearancePage.
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private mHeaderLocation As TabHeaderLocation
        Private mSyncing As Boolean
        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public Property BorderStyle As BorderStyles
        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
        ''' <summary>
        ''' The event here passes plain EventArgs, and it is not raised while SyncPages reorders
        ''' pages. DevExpress's SelectedPageChanged passes TabPageChangedEventArgs, which carry the
        ''' previous page and the new page.
        ''' </summary>
        Public Event SelectedPageChanged As EventHandler
        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
            AddHandler AppearancePage.Header.Changed, Sub(s, e) DrawMode = TabDrawMode.OwnerDrawFixed
            AddHandler AppearancePage.HeaderActive.Changed, Sub(s, e) DrawMode = TabDrawMode.OwnerDrawFixed
        End Sub
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso MyBase.TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property
        Public Property HeaderLocation As TabHeaderLocation
            Get
                Return mHeaderLocation
            End Get
            Set(value As TabHeaderLocation)
                mHeaderLocation = value
                Alignment = CType(value, TabAlignment)
            End Set
        End Property
        Friend Sub SyncPages()
            Dim mselected As TabPage = SelectedTab
            mSyncing = True
            SuspendLayout()
            Dim mshown As New List(Of TabPage)
            For Each mpage In TabPages
                If mpage.PageVisible Then mshown.Add(mpage)
            Next
            For i As Integer = MyBase.TabPages.Count - 1 To 0 Step -1
                If Not mshown.Contains(MyBase.TabPages(i)) Then MyBase.TabPages.RemoveAt(i)
            Next
            For i As Integer = 0 To mshown.Count - 1
                If i >= MyBase.TabPages.Count OrElse MyBase.TabPages(i) IsNot mshown(i) Then
                    If MyBase.TabPages.Contains(mshown(i)) Then MyBase.TabPages.Remove(mshown(i))
                    MyBase.TabPages.Insert(i, mshown(i))
                End If
            Next
            ResumeLayout()
            mSyncing = False
            If mselected IsNot Nothing AndAlso MyBase.TabPages.Contains(mselected) Then SelectedTab = mselected
        End Sub
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not mSyncing Then RaiseEvent SelectedPageChanged(Me, e)
        End Sub
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            If e.Index < 0 OrElse e.Index >= MyBase.TabPages.Count Then Return
            ' Only Header and HeaderActive are read when drawing headers. HeaderDisabled and
            ' HeaderHotTracked are never used, so disabled and hovered headers look like the rest.
            ' DevExpress applies those two appearances to such headers.
            Dim ma As AppearanceObject = If(e.Index = SelectedIndex AndAlso AppearancePage.HeaderActive.Options.UseForeColor, AppearancePage.HeaderActive, AppearancePage.Header)
            Dim mfont As Font = If(AppearancePage.Header.Options.UseFont AndAlso AppearancePage.Header.Font IsNot Nothing, AppearancePage.Header.Font, Font)
            Dim mfore As Color = If(ma.Options.UseForeColor AndAlso Not ma.ForeColor.IsEmpty, ma.ForeColor, SystemColors.ControlText)
            TextRenderer.DrawText(e.Graphics, MyBase.TabPages(e.Index).Text, mfont, e.Bounds, mfore, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
        ' Keeps the headers in sight: a tab control not anchored to the bottom shrinks to its parent's client area (never beyond the height it was given).
        Private mSetHeight As Integer, mFitting As Boolean
        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            If Not mFitting AndAlso (specified And BoundsSpecified.Height) <> 0 Then mSetHeight = Math.Max(mSetHeight, height)
            MyBase.SetBoundsCore(x, y, width, height, specified)
        End Sub
        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then AddHandler Parent.Resize, Sub(s, a) FitParent()
        End Sub
        ''' <summary>
        ''' This fitting to the parent is behaviour of this stub alone. DevExpress's XtraTabControl
        ''' has no such resize on its parent's Resize event and keeps the height it was given.
        ''' </summary>
        Private Sub FitParent()
            If Parent Is Nothing OrElse Dock <> DockStyle.None OrElse (Anchor And AnchorStyles.Bottom) <> 0 OrElse mSetHeight <= 0 Then Return
            Dim mh As Integer = Math.Max(60, Math.Min(mSetHeight, Parent.ClientSize.Height - Top))
            If mh <> Height Then mFitting = True : Height = mh : mFitting = False
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
