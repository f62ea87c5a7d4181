' Stand-in for DevExpress DevExpress.XtraGrid.Views (no part of DevExpress): written from the calls of the Entries program.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraGrid.Views.Base
    ''' <summary>
    ''' Imitates the DevExpress grid views on top of a WinForms DataGridView. ColumnView finds a
    ''' DataView behind the GridControl's DataSource, filters it with DataTable.Select and sorts it
    ''' into a row list whose indices are the row handles. Each data, filter or layout change only
    ''' marks that list dirty, and EnsureRows rebuilds it on the next read. PostSync then queues a
    ''' single SyncGrid through BeginInvoke, which requires the grid's handle to exist and this view
    ''' to be its MainView. GridView's SyncGrid rebuilds the DataGridView columns when the layout is
    ''' dirty and resets the row count. The Grid_ handlers route cell values, formatting, sorting
    ''' and editing back through the ColumnView methods.
    ''' </summary>
    Public Enum ScrollVisibility
        [Auto]
        Always
        Never
    End Enum

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle : Me.FocusedRowHandle = focusedRowHandle
        End Sub
    End Class
    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.RowHandle = rowHandle : Me.Column = column : Me.Value = value
        End Sub
    End Class
    Public Class CustomColumnSortEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value1 As Object
        Public ReadOnly Property Value2 As Object
        Public Property Result As Integer
        Public Property Handled As Boolean
        Public Sub New(column As GridColumn, value1 As Object, value2 As Object)
            Me.Column = column : Me.Value1 = value1 : Me.Value2 = value2
        End Sub
    End Class

    ''' <summary>Column filters (RowFilter syntax) that narrow the shown rows.</summary>
    Public Class ViewFilter
        Private ReadOnly mView As ColumnView
        Friend ReadOnly Items As New Dictionary(Of GridColumn, ColumnFilterInfo)
        Friend Sub New(view As ColumnView)
            mView = view
        End Sub
        Public Sub Add(column As GridColumn, filter As ColumnFilterInfo)
            Items(column) = filter : mView.RefreshData()
        End Sub
        Public Sub Remove(column As GridColumn)
            Items.Remove(column) : mView.RefreshData()
        End Sub
        Public Sub Clear()
            Items.Clear() : mView.RefreshData()
        End Sub
    End Class

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Private mGrid As GridControl
        Public Property Name As String = ""
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property GridControl As GridControl
            Get
                Return mGrid
            End Get
            Set(value As GridControl)
                mGrid = value : SourceChanged()
            End Set
        End Property
        Friend MustOverride Sub SourceChanged()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            SourceChanged()
        End Sub
        Public Sub Focus()
            mGrid?.Focus()
        End Sub
    End Class

    ''' <summary>Rows of the grid's DataSource, filtered and sorted; a row handle is an index of these shown rows.</summary>
    Public MustInherit Class ColumnView
        Inherits BaseView
        Private mDV As DataView, mRows As New List(Of DataRow), mDirty As Boolean = True, mSortLock As Integer
        Private Const NoRow As Integer = Integer.MinValue
        Private mFocused As Integer = NoRow, mFilter As String = ""
        Friend mPosted As Boolean, mLayoutDirty As Boolean = True
        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
        Public ReadOnly Property ActiveFilter As ViewFilter
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event FocusedRowChanged As EventHandler(Of FocusedRowChangedEventArgs)
        Public Event CellValueChanged As EventHandler(Of CellValueChangedEventArgs)
        Public Event CustomColumnSort As EventHandler(Of CustomColumnSortEventArgs)

        Public Sub New()
            Columns = New GridColumnCollection(Me) : SortInfo = New GridColumnSortInfoCollection(Me) : ActiveFilter = New ViewFilter(Me)
        End Sub
        Friend Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub
        Friend Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub
        Friend Sub RaiseKeyPress(e As KeyPressEventArgs)
            RaiseEvent KeyPress(Me, e)
        End Sub

        ''' <summary>
        ''' This text and each ViewFilter string are handed to DataTable.Select, so they must use
        ''' RowFilter syntax. DevExpress parses its own criteria language for this property instead.
        ''' </summary>
        Public Property ActiveFilterString As String
            Get
                Return mFilter
            End Get
            Set(value As String)
                mFilter = If(value, "") : RefreshData()
            End Set
        End Property
        Friend Overrides Sub SourceChanged()
            mDirty = True : mLayoutDirty = True : PostSync()
        End Sub
        Friend Sub LayoutChanged()
            mLayoutDirty = True : PostSync()
        End Sub
        Public Sub RefreshData()
            mDirty = True : PostSync()
        End Sub
        Friend Sub PostSync()
            Dim g = GridControl
            If g Is Nothing OrElse g.MainView IsNot Me OrElse Not g.IsHandleCreated OrElse mPosted Then Return
            mPosted = True
            g.BeginInvoke(New MethodInvoker(AddressOf SyncGrid))
        End Sub
        Friend Overridable Sub SyncGrid()
            mPosted = False
        End Sub

        ''' <summary>The DataView behind DataSource: a DataTable's DefaultView, a DataView, a DataSet's DataMember table, a BindingSource's list.</summary>
        Private Function ResolveSource() As DataView
            If GridControl Is Nothing OrElse GridControl.MainView IsNot Me Then Return Nothing
            Return ResolveView(GridControl.DataSource, GridControl.DataMember)
        End Function
        Friend Shared Function ResolveView(src As Object, member As String) As DataView
            If TypeOf src Is DataSet Then
                Dim ds = DirectCast(src, DataSet)
                If member <> "" AndAlso ds.Tables.Contains(member) Then Return ds.Tables(member).DefaultView
                Return If(ds.Tables.Count > 0, ds.Tables(0).DefaultView, Nothing)
            End If
            If TypeOf src Is BindingSource Then Return TryCast(DirectCast(src, BindingSource).List, DataView)
            If TypeOf src Is IListSource Then Return TryCast(DirectCast(src, IListSource).GetList(), DataView)
            Return TryCast(src, DataView)
        End Function
        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType = ListChangedType.ItemChanged AndAlso SortColumns().Count = 0 AndAlso FilterExpression() = "" _
                AndAlso mDV.Sort = "" AndAlso mDV.RowFilter = "" Then
                PostSync() ' only the shown values changed
            Else
                RefreshData()
            End If
        End Sub
        Private Function FilterExpression() As String
            Dim parts = ActiveFilter.Items.Values.Select(Function(f) f.FilterString).Where(Function(s) s <> "").ToList()
            If mFilter <> "" Then parts.Insert(0, mFilter)
            Return String.Join(" AND ", parts.Select(Function(s) "(" & s & ")"))
        End Function
        Private Function SortColumns() As List(Of GridColumnSortInfo)
            ' A grouped column only sorts ascending, ahead of the SortInfo columns. DevExpress
            ' also builds group rows with negative handles, and this stub never produces those.
            Dim l = Columns.Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex).Select(Function(c) New GridColumnSortInfo(c, ColumnSortOrder.Ascending)).ToList()
            l.AddRange(SortInfo.Where(Function(s) s.Column IsNot Nothing AndAlso s.SortOrder <> ColumnSortOrder.None AndAlso s.Column.GroupIndex < 0))
            Return l
        End Function

        ''' <summary>Rebuilds the shown rows when the source, filter or sort changed (held while BeginSort is in force).</summary>
        Friend Sub EnsureRows()
            If Not mDirty OrElse mSortLock > 0 Then Return
            mDirty = False
            Dim dv = ResolveSource()
            If dv IsNot mDV Then
                If mDV IsNot Nothing Then RemoveHandler mDV.ListChanged, AddressOf OnListChanged
                If dv IsNot Nothing Then
                    AddHandler dv.ListChanged, AddressOf OnListChanged
                    If Columns.All(Function(c) c.AutoCreated) AndAlso (mDV Is Nothing OrElse mDV.Table IsNot dv.Table) Then PopulateColumns(dv.Table)
                End If
                mDV = dv
            End If
            Dim prev As DataRow = If(mFocused >= 0 AndAlso mFocused < mRows.Count, mRows(mFocused), Nothing)
            Dim rows As New List(Of DataRow)
            If dv IsNot Nothing Then
                Dim f = FilterExpression(), keep As HashSet(Of DataRow) = Nothing
                If f <> "" Then keep = New HashSet(Of DataRow)(dv.Table.Select(f))
                For Each rv As DataRowView In dv
                    If keep Is Nothing OrElse keep.Contains(rv.Row) Then rows.Add(rv.Row)
                Next
                Dim sorts = SortColumns()
                If sorts.Count > 0 Then
                    Dim order = Enumerable.Range(0, rows.Count).ToList()
                    order.Sort(Function(a, b)
                                   For Each s In sorts
                                       Dim c = CompareCells(s.Column, CellOf(rows(a), s.Column.FieldName), CellOf(rows(b), s.Column.FieldName))
                                       If c <> 0 Then Return If(s.SortOrder = ColumnSortOrder.Descending, -c, c)
                                   Next
                                   Return a.CompareTo(b)
                               End Function)
                    rows = order.Select(Function(i) rows(i)).ToList()
                End If
            End If
            mRows = rows
            Dim nf = If(prev IsNot Nothing, rows.IndexOf(prev), -1)
            If nf < 0 Then nf = If(rows.Count = 0, NoRow, Math.Max(0, Math.Min(mFocused, rows.Count - 1)))
            SetFocused(nf)
        End Sub
        Private Sub PopulateColumns(t As DataTable)
            Columns.Clear()
            For Each dc As DataColumn In t.Columns
                Columns.Add(New GridColumn With {.FieldName = dc.ColumnName, .Name = "col" & dc.ColumnName, .Visible = True, .AutoCreated = True})
            Next
        End Sub
        Private Function CompareCells(col As GridColumn, v1 As Object, v2 As Object) As Integer
            If col.SortMode = ColumnSortMode.Custom Then
                Dim e As New CustomColumnSortEventArgs(col, v1, v2)
                RaiseEvent CustomColumnSort(Me, e)
                If e.Handled Then Return e.Result
            End If
            Return CompareValues(v1, v2)
        End Function
        Friend Shared Function CompareValues(a As Object, b As Object) As Integer
            Dim na = a Is Nothing OrElse IsDBNull(a), nb = b Is Nothing OrElse IsDBNull(b)
            If na OrElse nb Then Return If(na, If(nb, 0, -1), 1)
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return DirectCast(a, IComparable).CompareTo(b)
            If IsNumeric(a) AndAlso IsNumeric(b) Then Return CDbl(a).CompareTo(CDbl(b))
            Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCultureIgnoreCase)
        End Function
        Private Shared Function CellOf(r As DataRow, field As String) As Object
            If r Is Nothing OrElse r.RowState = DataRowState.Deleted OrElse r.RowState = DataRowState.Detached OrElse Not r.Table.Columns.Contains(field) Then Return Nothing
            Return r(field)
        End Function

        Private Sub SetFocused(value As Integer)
            If value = mFocused Then Return
            Dim old = mFocused
            mFocused = value
            OnFocusedRowMoved()
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(old, value))
        End Sub
        Friend Overridable Sub OnFocusedRowMoved()
        End Sub
        Public Property FocusedRowHandle As Integer
            Get
                EnsureRows() : Return mFocused
            End Get
            Set(value As Integer)
                EnsureRows()
                If value >= 0 AndAlso value < mRows.Count Then SetFocused(value)
            End Set
        End Property
        Public ReadOnly Property RowCount As Integer
            Get
                EnsureRows() : Return mRows.Count
            End Get
        End Property
        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property
        Public Function GetDataRow(rowHandle As Integer) As DataRow
            EnsureRows()
            Return If(rowHandle >= 0 AndAlso rowHandle < mRows.Count, mRows(rowHandle), Nothing)
        End Function
        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function
        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            Return If(column Is Nothing, Nothing, CellOf(GetDataRow(rowHandle), column.FieldName))
        End Function
        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Return CellOf(GetDataRow(rowHandle), fieldName)
        End Function
        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function
        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function
        ''' <summary>The value as shown: the column's DisplayFormat, else as its repository item shows it (a lookup's display member, ...).</summary>
        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            Dim v = GetRowCellValue(rowHandle, column)
            If v Is Nothing OrElse IsDBNull(v) Then Return ""
            If column.DisplayFormat.FormatType = FormatType.None AndAlso column.ColumnEdit IsNot Nothing Then Return column.ColumnEdit.FormatValue(v, False)
            Return column.DisplayFormat.GetDisplayText(v)
        End Function
        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Return GetRowCellDisplayText(rowHandle, Columns.ColumnByFieldName(fieldName))
        End Function
        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            Dim r = GetDataRow(rowHandle)
            If r Is Nothing OrElse column Is Nothing OrElse Not r.Table.Columns.Contains(column.FieldName) Then Return
            r(column.FieldName) = If(value Is Nothing OrElse (TypeOf value Is String AndAlso value = "" AndAlso r.Table.Columns(column.FieldName).DataType IsNot GetType(String)), DBNull.Value, value)
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, column, value))
        End Sub
        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            SetRowCellValue(rowHandle, Columns.ColumnByFieldName(fieldName), value)
        End Sub
        Public Overridable Function GetSelectedRows() As Integer()
            Return If(FocusedRowHandle >= 0, New Integer() {FocusedRowHandle}, New Integer() {})
        End Function
        Public Sub DeleteRow(rowHandle As Integer)
            GetDataRow(rowHandle)?.Delete()
            RefreshData() : EnsureRows()
        End Sub
        Public Sub AddNewRow()
            EnsureRows()
            If mDV Is Nothing Then Return
            Dim r = mDV.Table.NewRow()
            mDV.Table.Rows.Add(r)
            RefreshData() : EnsureRows()
            If mRows.Contains(r) Then SetFocused(mRows.IndexOf(r))
        End Sub
        Public Sub BeginSort()
            EnsureRows() : mSortLock += 1
        End Sub
        Public Sub EndSort()
            mSortLock = Math.Max(0, mSortLock - 1)
            If mSortLock = 0 Then RefreshData()
        End Sub
        ''' <summary>Sum, Count, Average, Min or Max of a field over the shown rows.</summary>
        Friend Function ComputeSummary(kind As SummaryItemType, field As String) As Object
            EnsureRows()
            Dim vals = mRows.Select(Function(r) CellOf(r, field)).Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v)).ToList()
            If kind = SummaryItemType.Sum OrElse kind = SummaryItemType.Average Then vals = vals.Where(Function(v) IsNumeric(v)).ToList()
            Select Case kind
                Case SummaryItemType.Count : Return mRows.Count
                Case SummaryItemType.Sum : Return vals.Sum(Function(v) CDec(v))
                Case SummaryItemType.Average : Return If(vals.Count = 0, Nothing, CObj(vals.Average(Function(v) CDec(v))))
                Case SummaryItemType.Min : Return If(vals.Count = 0, Nothing, vals.Aggregate(Function(a, b) If(CompareValues(a, b) <= 0, a, b)))
                Case SummaryItemType.Max : Return If(vals.Count = 0, Nothing, vals.Aggregate(Function(a, b) If(CompareValues(a, b) >= 0, a, b)))
            End Select
            Return Nothing
        End Function
        Friend Function ShownColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridViewAppearances
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property ColumnFilterButton As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
    End Class
    Public Class GridOptionsView
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        ''' <summary>
        ''' Stored only. This stub draws no group panel, whereas DevExpress shows one above the
        ''' column headers while this is True.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean = True
        Public Property RowAutoHeight As Boolean
        Public Property ShowFooter As Boolean
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ShowGroupedColumns As Boolean
    End Class
    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property AutoExpandAllGroups As Boolean
    End Class
    Public Class GridOptionsCustomization
        Public Property AllowColumnResizing As Boolean = True
    End Class

    ''' <summary>Shows the view's rows in the GridControl's DataGridView and edits cells through the column's repository item.</summary>
    Public Class GridView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView
        Private mShown As New List(Of GridColumn), mSyncing As Boolean
        Private mEditor As DevExpress.XtraEditors.BaseEdit, mEditRow As Integer, mEditCol As GridColumn
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property FormatConditions As New StyleFormatConditionCollection
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection
        ''' <summary>
        ''' Stored only. In DevExpress, setting this groups by the first GroupCount sorted columns;
        ''' here it changes neither the rows nor the sort.
        ''' </summary>
        Public Property GroupCount As Integer
        Public Property CustomizationFormBounds As Rectangle
        Public Property HorzScrollVisibility As Base.ScrollVisibility
        Public Property VertScrollVisibility As Base.ScrollVisibility
        ''' <summary>
        ''' Empty here. In DevExpress this expands every group row; this stub has no group rows to
        ''' expand.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub
        ''' <summary>
        ''' Empty here. DevExpress opens its Customization Form, which lists the hidden columns so
        ''' they can be dragged back.
        ''' </summary>
        Public Sub ShowCustomization()
        End Sub
        Public Sub BestFitColumns()
            SyncGrid() : GridControl?.Grid.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
        End Sub
        Public Overrides Function GetSelectedRows() As Integer()
            Dim g = GridControl?.Grid
            If g Is Nothing OrElse g.SelectedRows.Count = 0 Then Return MyBase.GetSelectedRows()
            Return g.SelectedRows.Cast(Of DataGridViewRow).Select(Function(r) r.Index).OrderBy(Function(i) i).ToArray()
        End Function
        ''' <summary>Writes the shown rows (captions, then display texts) as tab-separated text.</summary>
        Public Sub ExportToXls(filePath As String)
            ' Writes plain tab-separated UTF-8 text, whatever the file name's extension.
            ' DevExpress's ExportToXls writes an Excel XLS workbook instead.
            Dim cols = ShownColumns(), n = RowCount
            Using w As New IO.StreamWriter(filePath, False, System.Text.Encoding.UTF8)
                w.WriteLine(String.Join(vbTab, cols.Select(Function(c) c.HeaderText)))
                For h = 0 To n - 1
                    Dim mh = h
                    w.WriteLine(String.Join(vbTab, cols.Select(Function(c) GetRowCellDisplayText(mh, c).Replace(vbTab, " ").Replace(vbCr, " ").Replace(vbLf, " "))))
                Next
            End Using
        End Sub
        Private Function CanEdit(c As GridColumn) As Boolean
            Return OptionsBehavior.Editable AndAlso c.OptionsColumn.AllowEdit
        End Function

        Friend Overrides Sub SyncGrid()
            MyBase.SyncGrid()
            Dim gc = GridControl
            If gc Is Nothing OrElse gc.MainView IsNot Me OrElse mSyncing Then Return
            Dim g = gc.Grid
            EnsureRows()
            mSyncing = True
            Try
                If mLayoutDirty Then
                    mLayoutDirty = False : CloseEditor()
                    g.RowCount = 0 : g.Columns.Clear()
                    mShown = ShownColumns()
                    For Each c In mShown
                        Dim dc As DataGridViewColumn = If(TypeOf c.ColumnEdit Is RepositoryItemCheckEdit, New DataGridViewCheckBoxColumn() With {.ReadOnly = True}, New DataGridViewTextBoxColumn())
                        dc.HeaderText = c.HeaderText : dc.Width = Math.Max(c.Width, 20) : dc.SortMode = DataGridViewColumnSortMode.Programmatic
                        dc.Frozen = c.Fixed = FixedStyle.Left : dc.ToolTipText = c.ToolTip
                        If c.AppearanceHeader.Font IsNot Nothing Then dc.HeaderCell.Style.Font = c.AppearanceHeader.Font
                        g.Columns.Add(dc)
                    Next
                    g.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
                    If OptionsView.ColumnAutoWidth Then
                        For i = 0 To mShown.Count - 1 : g.Columns(i).FillWeight = Math.Max(mShown(i).Width, 20) : Next
                    End If
                    If Appearance.Row.Font IsNot Nothing Then g.DefaultCellStyle.Font = Appearance.Row.Font
                    If Appearance.HeaderPanel.Font IsNot Nothing Then g.ColumnHeadersDefaultCellStyle.Font = Appearance.HeaderPanel.Font
                    If Not Appearance.Empty.BackColor.IsEmpty Then g.BackgroundColor = Appearance.Empty.BackColor
                    g.AutoSizeRowsMode = If(OptionsView.RowAutoHeight, DataGridViewAutoSizeRowsMode.DisplayedCells, DataGridViewAutoSizeRowsMode.None)
                    g.EditMode = If(OptionsBehavior.Editable, DataGridViewEditMode.EditOnEnter, DataGridViewEditMode.EditProgrammatically)
                End If
                Dim n = If(g.ColumnCount = 0, 0, RowCount)
                If g.RowCount <> n Then g.RowCount = n
                For i = 0 To mShown.Count - 1
                    Dim mc = mShown(i), s = SortInfo.FirstOrDefault(Function(x) x.Column Is mc)
                    g.Columns(i).HeaderCell.SortGlyphDirection = If(s Is Nothing OrElse s.SortOrder = ColumnSortOrder.None, SortOrder.None,
                        If(s.SortOrder = ColumnSortOrder.Ascending, SortOrder.Ascending, SortOrder.Descending))
                Next
                g.Invalidate()
                OnFocusedRowMoved()
                Dim sums = mShown.Where(Function(c) c.SummaryItem.SummaryType <> SummaryItemType.None).ToList()
                gc.Footer.Visible = OptionsView.ShowFooter AndAlso sums.Count > 0
                If Appearance.FooterPanel.Font IsNot Nothing Then gc.Footer.Font = Appearance.FooterPanel.Font
                gc.Footer.Text = String.Join("    ", sums.Select(Function(c) c.HeaderText & ": " & c.SummaryItem.Format(c.SummaryItem.SummaryValue)))
            Finally
                mSyncing = False
            End Try
        End Sub
        Friend Overrides Sub OnFocusedRowMoved()
            Dim g = GridControl?.Grid
            If g Is Nothing OrElse GridControl.MainView IsNot Me OrElse g.ColumnCount = 0 Then Return
            Dim h = FocusedRowHandle
            If h < 0 OrElse h >= g.RowCount OrElse (g.CurrentCell IsNot Nothing AndAlso g.CurrentCell.RowIndex = h) Then Return
            Dim was = mSyncing
            mSyncing = True
            Try
                g.CurrentCell = g(If(g.CurrentCell Is Nothing, 0, g.CurrentCell.ColumnIndex), h)
            Catch ex As InvalidOperationException
            Finally
                mSyncing = was
            End Try
        End Sub

        Friend Sub Grid_CurrentCellChanged()
            Dim g = GridControl.Grid
            If mSyncing OrElse g.CurrentCell Is Nothing Then Return
            CloseEditor()
            FocusedRowHandle = g.CurrentCell.RowIndex
        End Sub
        Friend Sub Grid_CellValueNeeded(e As DataGridViewCellValueEventArgs)
            If e.ColumnIndex >= mShown.Count Then Return
            Dim ci = TryCast(mShown(e.ColumnIndex).ColumnEdit, RepositoryItemCheckEdit)
            e.Value = If(ci Is Nothing, CObj(GetRowCellDisplayText(e.RowIndex, mShown(e.ColumnIndex))), RepositoryItem.SameValue(GetRowCellValue(e.RowIndex, mShown(e.ColumnIndex)), ci.ValueChecked))
        End Sub
        ''' <summary>A click on a check cell ticks it: the item's events first (as the cell editor raises them), then the value is posted.</summary>
        Friend Sub Grid_CellMouseClick(e As DataGridViewCellMouseEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 OrElse e.ColumnIndex >= mShown.Count Then Return
            Dim c = mShown(e.ColumnIndex), ci = TryCast(c.ColumnEdit, RepositoryItemCheckEdit)
            If ci Is Nothing OrElse Not CanEdit(c) OrElse ci.ReadOnly Then Return
            Dim v = If(RepositoryItem.SameValue(GetRowCellValue(e.RowIndex, c), ci.ValueChecked), ci.ValueUnchecked, ci.ValueChecked)
            ci.RaiseChanged(Me, False) : ci.RaiseChanged(Me, True)
            If CompareValues(v, GetRowCellValue(e.RowIndex, c)) <> 0 Then SetRowCellValue(e.RowIndex, c, v)
            GridControl.Grid.InvalidateRow(e.RowIndex)
        End Sub
        Friend Sub Grid_CellValuePushed(e As DataGridViewCellValueEventArgs)
            If e.ColumnIndex >= mShown.Count Then Return
            Dim c = mShown(e.ColumnIndex), text = If(e.Value, "").ToString()
            If text = GetRowCellDisplayText(e.RowIndex, c) Then Return
            Try
                SetRowCellValue(e.RowIndex, c, text)
            Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException
                MessageBox.Show(ex.Message, c.HeaderText)
            End Try
        End Sub
        Friend Sub Grid_CellFormatting(e As DataGridViewCellFormattingEventArgs)
            If e.ColumnIndex >= mShown.Count OrElse e.RowIndex < 0 Then Return
            Dim c = mShown(e.ColumnIndex), a = c.AppearanceCell
            If OptionsView.EnableAppearanceEvenRow AndAlso e.RowIndex Mod 2 = 1 Then
                e.CellStyle.BackColor = If(Appearance.EvenRow.BackColor.IsEmpty, Color.FromArgb(240, 244, 250), Appearance.EvenRow.BackColor)
            End If
            If Not a.BackColor.IsEmpty Then e.CellStyle.BackColor = a.BackColor
            If Not a.ForeColor.IsEmpty Then e.CellStyle.ForeColor = a.ForeColor
            If a.Font IsNot Nothing Then e.CellStyle.Font = a.Font
            Dim v = GetRowCellValue(e.RowIndex, c)
            Select Case a.TextOptions.HAlignment
                Case HorzAlignment.Far : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Case HorzAlignment.Center : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Case HorzAlignment.Near : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                Case Else : If v IsNot Nothing AndAlso Not TypeOf v Is String AndAlso IsNumeric(v) Then e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End Select
            For Each fc In FormatConditions
                If fc.Column IsNot Nothing AndAlso (fc.ApplyToRow OrElse fc.Column Is c) AndAlso fc.Matches(GetRowCellValue(e.RowIndex, fc.Column)) Then
                    If Not fc.Appearance.BackColor.IsEmpty Then e.CellStyle.BackColor = fc.Appearance.BackColor
                    If Not fc.Appearance.ForeColor.IsEmpty Then e.CellStyle.ForeColor = fc.Appearance.ForeColor
                    If fc.Appearance.Font IsNot Nothing Then e.CellStyle.Font = fc.Appearance.Font
                End If
            Next
        End Sub
        Friend Sub Grid_HeaderClick(e As DataGridViewCellMouseEventArgs)
            If e.ColumnIndex >= mShown.Count OrElse e.Button <> MouseButtons.Left Then Return
            Dim c = mShown(e.ColumnIndex), s = SortInfo.FirstOrDefault(Function(x) x.Column Is c)
            Dim o = If(s IsNot Nothing AndAlso s.SortOrder = ColumnSortOrder.Ascending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending)
            SortInfo.Clear() : SortInfo.Add(New GridColumnSortInfo(c, o))
        End Sub
        ''' <summary>Cells with a ColumnEdit are edited in that repository item's own editor, placed over the cell.</summary>
        Friend Sub Grid_CellBeginEdit(e As DataGridViewCellCancelEventArgs)
            If e.ColumnIndex >= mShown.Count Then e.Cancel = True : Return
            Dim c = mShown(e.ColumnIndex)
            If Not CanEdit(c) Then e.Cancel = True : Return
            If c.ColumnEdit Is Nothing Then Return
            e.Cancel = True
            If TypeOf c.ColumnEdit Is RepositoryItemCheckEdit Then Return
            CloseEditor()
            Dim g = GridControl.Grid
            mEditor = c.ColumnEdit.CreateEditor()
            If mEditor Is Nothing Then Return
            mEditRow = e.RowIndex : mEditCol = c
            mEditor.EditValue = GetRowCellValue(e.RowIndex, c)
            mEditor.Bounds = g.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False)
            g.Controls.Add(mEditor)
            AddHandler mEditor.Leave, Sub(s, a) CloseEditor()
            AddHandler mEditor.KeyDown, Sub(s, a)
                                            If a.KeyCode = Keys.Enter Then CloseEditor() : g.Focus()
                                            If a.KeyCode = Keys.Escape Then mEditCol = Nothing : CloseEditor() : g.Focus()
                                        End Sub
            mEditor.Focus()
        End Sub
        Friend Sub CloseEditor()
            Dim ed = mEditor
            If ed Is Nothing Then Return
            mEditor = Nothing
            If mEditCol IsNot Nothing AndAlso CompareValues(ed.EditValue, GetRowCellValue(mEditRow, mEditCol)) <> 0 Then SetRowCellValue(mEditRow, mEditCol, ed.EditValue)
            ed.Parent?.Controls.Remove(ed)
            ed.Dispose()
        End Sub
    End Class
End Namespace
