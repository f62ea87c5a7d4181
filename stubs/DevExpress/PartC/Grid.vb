' Stand-in for DevExpress DevExpress.XtraGrid (no part of DevExpress): written from the calls of the Entries program.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    ''' <summary>
    ''' Grid classes. GridControl hosts a virtual-mode DataGridView and forwards its cell, click,
    ''' key and scroll events to MainView when that view is a GridView. Whenever MainView,
    ''' DataSource, DataMember or EndInit changes, or RefreshDataSource is called, it tells the main
    ''' view to reload through SourceChanged. Setting DataSource outside BeginInit and EndInit also
    ''' makes a ColumnView fill its rows at once. Columns keep a back reference to their view, set
    ''' by the column collection, so changing a caption, field, width or visibility relays the
    ''' layout and changing a group index refreshes the data, as adding or clearing sort infos does.
    ''' </summary>
    Public Class ControlNavigator
        Public Property Margin As Padding
    End Class
End Namespace

Namespace DevExpress.XtraGrid
    Public Enum FormatConditionEnum
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum
    Public Enum ColumnSortMode
        [Default]
        Value
        DisplayText
        Custom
    End Enum

    ''' <summary>A Control hosting a DataGridView that shows MainView's rows.</summary>
    Public Class GridControl
        Inherits DevExpress.XtraEditors.BaseControl
        Implements ISupportInitialize
        Public Const InvalidRowHandle As Integer = Integer.MinValue
        Friend ReadOnly Grid As New GridBox With {.Dock = DockStyle.Fill, .VirtualMode = True, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .MultiSelect = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
            .RowHeadersWidth = 24, .BackgroundColor = Drawing.SystemColors.Window}
        Friend ReadOnly Footer As New Label With {.Dock = DockStyle.Bottom, .Height = 20, .Visible = False, .TextAlign = Drawing.ContentAlignment.MiddleRight}
        Private mMainView As BaseView, mSource As Object, mMember As String = "", mInit As Boolean
        Public ReadOnly Property ViewCollection As New ViewCollection
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public ReadOnly Property EmbeddedNavigator As New DevExpress.XtraEditors.ControlNavigator
        Public ReadOnly Property LevelTree As New GridLevelNode

        Public Sub New()
            Controls.Add(Grid) : Controls.Add(Footer)
            AddHandler Grid.Click, AddressOf Grid_Click : AddHandler Grid.DoubleClick, AddressOf Grid_DoubleClick
            AddHandler Grid.KeyDown, AddressOf Grid_KeyDown : AddHandler Grid.KeyPress, AddressOf Grid_KeyPress
            AddHandler Grid.CellValueNeeded, Sub(s, e) View?.Grid_CellValueNeeded(e)
            AddHandler Grid.CellValuePushed, Sub(s, e) View?.Grid_CellValuePushed(e)
            AddHandler Grid.CellFormatting, Sub(s, e) View?.Grid_CellFormatting(e)
            AddHandler Grid.CellBeginEdit, Sub(s, e) View?.Grid_CellBeginEdit(e)
            AddHandler Grid.CellMouseClick, Sub(s, e) View?.Grid_CellMouseClick(e)
            AddHandler Grid.CurrentCellChanged, Sub(s, e) View?.Grid_CurrentCellChanged()
            AddHandler Grid.ColumnHeaderMouseClick, Sub(s, e) View?.Grid_HeaderClick(e)
            AddHandler Grid.Scroll, Sub(s, e) View?.CloseEditor()
        End Sub
        Private Sub Grid_Click(sender As Object, e As EventArgs)
            View?.RaiseClick(e) : OnClick(e)
        End Sub
        Private Sub Grid_DoubleClick(sender As Object, e As EventArgs)
            View?.RaiseDoubleClick(e) : OnDoubleClick(e)
        End Sub
        Private Sub Grid_KeyDown(sender As Object, e As KeyEventArgs)
            View?.RaiseKeyDown(e) : OnKeyDown(e)
        End Sub
        Private Sub Grid_KeyPress(sender As Object, e As KeyPressEventArgs)
            View?.RaiseKeyPress(e) : OnKeyPress(e)
        End Sub
        Private ReadOnly Property View As GridView
            Get
                Return TryCast(mMainView, GridView)
            End Get
        End Property

        Public Property MainView As BaseView
            Get
                Return mMainView
            End Get
            Set(value As BaseView)
                mMainView = value
                If value IsNot Nothing Then value.GridControl = Me : value.SourceChanged()
            End Set
        End Property
        Public Property DataSource As Object
            Get
                Return mSource
            End Get
            Set(value As Object)
                mSource = value : mMainView?.SourceChanged()
                If Not mInit Then TryCast(mMainView, ColumnView)?.EnsureRows() ' focuses the first row now
            End Set
        End Property
        Public Property DataMember As String
            Get
                Return mMember
            End Get
            Set(value As String)
                mMember = If(value, "") : mMainView?.SourceChanged()
            End Set
        End Property
        Public Sub RefreshDataSource()
            mMainView?.SourceChanged()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInit = False : mMainView?.SourceChanged()
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            View?.SyncGrid()
        End Sub
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e) : Grid.Focus()
        End Sub
    End Class

    ''' <summary>The DataGridView inside; Enter reaches KeyDown/KeyPress (the program searches on it) instead of moving down.</summary>
    Friend Class GridBox
        Inherits DataGridView
        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If keyData <> Keys.Enter OrElse IsCurrentCellInEditMode Then Return MyBase.ProcessDialogKey(keyData)
            Dim e As New KeyEventArgs(keyData)
            OnKeyDown(e)
            If Not e.Handled Then OnKeyPress(New KeyPressEventArgs(ChrW(13)))
            Return True
        End Function
    End Class

    Public Class ViewCollection
        Inherits Collection(Of BaseView)
        Public Sub AddRange(views As BaseView())
            For Each v In views : Add(v) : Next
        End Sub
    End Class

    Public Class GridLevelNode
        Public Property RelationName As String = ""
        Public Property LevelTemplate As BaseView
        Public ReadOnly Property Nodes As New GridLevelNodeCollection
    End Class
    Public Class GridLevelNodeCollection
        Inherits Collection(Of GridLevelNode)
        Public Sub AddRange(nodes As GridLevelNode())
            For Each n In nodes : Add(n) : Next
        End Sub
    End Class

    Public Class GridSummaryItem
        Public Property SummaryType As DevExpress.Data.SummaryItemType = DevExpress.Data.SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Friend Function Format(value As Object) As String
            Return String.Format(If(DisplayFormat = "", "{0}", DisplayFormat), value)
        End Function
    End Class
    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem
        Friend Column As GridColumn
        ''' <summary>The summary of the column's shown rows, computed when read.</summary>
        Public ReadOnly Property SummaryValue As Object
            Get
                If Column?.View Is Nothing Then Return Nothing
                Return Column.View.ComputeSummary(SummaryType, If(FieldName = "", Column.FieldName, FieldName))
            End Get
        End Property
    End Class
    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem
        Public Property ShowInGroupColumnFooter As GridColumn
        Public Sub New()
        End Sub
        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, showInGroupColumnFooter As GridColumn, displayFormat As String)
            Me.SummaryType = summaryType : Me.FieldName = fieldName : Me.ShowInGroupColumnFooter = showInGroupColumnFooter : Me.DisplayFormat = displayFormat
        End Sub
    End Class
    Public Class GridGroupSummaryItemCollection
        Inherits Collection(Of GridSummaryItem)
        Public Sub AddRange(items As GridSummaryItem())
            For Each i In items : Add(i) : Next
        End Sub
    End Class

    Public Class StyleFormatCondition
        Public Property Appearance As New AppearanceObject
        Public Property Column As GridColumn
        Public Property Condition As FormatConditionEnum
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property ApplyToRow As Boolean
        ''' <summary>
        ''' NotBetween, Expression and None fall through to False here, so they never match. In
        ''' DevExpress, NotBetween matches values outside Value1 to Value2, and Expression evaluates
        ''' a condition expression.
        ''' </summary>
        Friend Function Matches(value As Object) As Boolean
            Dim c As Integer = ColumnView.CompareValues(value, Value1)
            Select Case Condition
                Case FormatConditionEnum.Equal : Return c = 0
                Case FormatConditionEnum.NotEqual : Return c <> 0
                Case FormatConditionEnum.Less : Return c < 0
                Case FormatConditionEnum.Greater : Return c > 0
                Case FormatConditionEnum.GreaterOrEqual : Return c >= 0
                Case FormatConditionEnum.LessOrEqual : Return c <= 0
                Case FormatConditionEnum.Between : Return c >= 0 AndAlso ColumnView.CompareValues(value, Value2) <= 0
            End Select
            Return False
        End Function
    End Class
    Public Class StyleFormatConditionCollection
        Inherits Collection(Of StyleFormatCondition)
        Public Sub AddRange(items As StyleFormatCondition())
            For Each i In items : Add(i) : Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property AllowFocus As Boolean = True
    End Class

    Public Class GridColumn
        Inherits Component
        Private mCaption As String = "", mField As String = "", mVisible As Boolean, mVisibleIndex As Integer = -1, mWidth As Integer = 75, mGroupIndex As Integer = -1
        Friend View As ColumnView, AutoCreated As Boolean
        Public Property Name As String = ""
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property SummaryItem As New GridColumnSummaryItem With {.Column = Me}
        Public Property ColumnEdit As RepositoryItem
        Public Property DisplayFormat As New FormatInfo
        Public Property Fixed As FixedStyle
        Public Property ImageAlignment As Drawing.StringAlignment
        Public Property SortMode As ColumnSortMode
        Public Property ToolTip As String = ""
        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(value As String)
                mCaption = value : View?.LayoutChanged()
            End Set
        End Property
        Public Property FieldName As String
            Get
                Return mField
            End Get
            Set(value As String)
                mField = value : View?.LayoutChanged()
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return mWidth
            End Get
            Set(value As Integer)
                mWidth = value : View?.LayoutChanged()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(value As Boolean)
                If value = mVisible Then Return
                mVisible = value
                mVisibleIndex = If(value, If(View Is Nothing, 0, View.Columns.Max(Function(c) c.mVisibleIndex) + 1), -1)
                View?.LayoutChanged()
            End Set
        End Property
        Public Property VisibleIndex As Integer
            Get
                Return mVisibleIndex
            End Get
            Set(value As Integer)
                mVisibleIndex = value : mVisible = value >= 0 : View?.LayoutChanged()
            End Set
        End Property
        Public Property GroupIndex As Integer
            Get
                Return mGroupIndex
            End Get
            Set(value As Integer)
                mGroupIndex = value : View?.RefreshData()
            End Set
        End Property
        Friend ReadOnly Property HeaderText As String
            Get
                Return If(mCaption <> "", mCaption, mField)
            End Get
        End Property
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)
        Private ReadOnly mView As ColumnView
        Friend Sub New(view As ColumnView)
            mView = view
        End Sub
        ''' <summary>A column by its FieldName (or else its Name).</summary>
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return If(ColumnByFieldName(fieldName), Me.FirstOrDefault(Function(c) String.Equals(c.Name, fieldName, StringComparison.OrdinalIgnoreCase)))
            End Get
        End Property
        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Sub AddRange(columns As GridColumn())
            For Each c In columns : Add(c) : Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item) : item.View = mView : mView.LayoutChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).View = Nothing : MyBase.RemoveItem(index) : mView.LayoutChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            For Each c In Me : c.View = Nothing : Next
            MyBase.ClearItems() : mView.LayoutChanged()
        End Sub
    End Class

    Public Class GridColumnSortInfo
        Public Property Column As GridColumn
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
        Public Sub New(column As GridColumn, sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.Column = column : Me.SortOrder = sortOrder
        End Sub
    End Class
    Public Class GridColumnSortInfoCollection
        Inherits Collection(Of GridColumnSortInfo)
        Private ReadOnly mView As ColumnView
        Friend Sub New(view As ColumnView)
            mView = view
        End Sub
        Public Sub AddRange(items As GridColumnSortInfo())
            For Each i In items : Add(i) : Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As GridColumnSortInfo)
            MyBase.InsertItem(index, item) : mView.RefreshData()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : mView.RefreshData()
        End Sub
    End Class

    ''' <summary>A column filter in DataView RowFilter syntax, e.g. "[selected] = 'Y'".</summary>
    Public Class ColumnFilterInfo
        Public Property FilterString As String
        Public Sub New(filterString As String)
            Me.FilterString = filterString
        End Sub
    End Class
End Namespace
