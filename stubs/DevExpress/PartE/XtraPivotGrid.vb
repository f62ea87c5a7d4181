' Stand-in for DevExpress DevExpress.XtraPivotGrid (no part of DevExpress): written from the calls of the Entries program.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports DevExpress.Data.PivotGrid
Imports DevExpress.Utils

Namespace DevExpress.Data.PivotGrid
    Public Enum PivotSummaryType
        Count
        Sum
        Min
        Max
        Average
    End Enum
End Namespace

Namespace DevExpress.XtraPivotGrid
    Public Enum PivotArea
        RowArea
        ColumnArea
        FilterArea
        DataArea
    End Enum

    Public Class PivotGridField
        Inherits Component
        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Area As PivotArea = PivotArea.FilterArea
        Public Property AreaIndex As Integer
        Public Property SummaryType As PivotSummaryType = PivotSummaryType.Sum
        Friend ReadOnly Property shown_caption As String
            Get
                Return If(Caption <> "", Caption, FieldName)
            End Get
        End Property
        Friend Function summary(ByVal rows As IEnumerable(Of DataRow)) As Object
            Dim mvalues = rows.Select(Function(r) r(FieldName)).Where(Function(v) Not IsDBNull(v)).ToList()
            If SummaryType = PivotSummaryType.Count Then Return mvalues.Count
            If mvalues.Count = 0 Then Return DBNull.Value
            Dim mnums = mvalues.Select(Function(v) CDec(v))
            Select Case SummaryType
                Case PivotSummaryType.Min : Return mnums.Min()
                Case PivotSummaryType.Max : Return mnums.Max()
                Case PivotSummaryType.Average : Return mnums.Average()
            End Select
            Return mnums.Sum()
        End Function
    End Class

    Public Class PivotGridFieldCollection
        Inherits List(Of PivotGridField)
    End Class

    Public Class Prefilter
        Public Property CriteriaString As String = ""
    End Class

    Public Class PivotGridAppearances
        Public ReadOnly Property FilterHeaderArea As New AppearanceObject
        Public ReadOnly Property HeaderArea As New AppearanceObject
        Public ReadOnly Property HeaderGroupLine As New AppearanceObject
        Public ReadOnly Property Lines As New AppearanceObject
        Public ReadOnly Property RowHeaderArea As New AppearanceObject
    End Class

    ''' <summary>
    ''' Groups the DataSource rows (those passing the Prefilter) by the row-area fields down and the column-area fields
    ''' across, and shows each data-area field's summary per cell with grand totals, in a read-only DataGridView.
    ''' </summary>
    Public Class PivotGridControl
        Inherits Control
        Implements ISupportInitialize
        Private mdata_source As Object, minit As Boolean
        Private ReadOnly mgrid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
        Public ReadOnly Property Fields As New PivotGridFieldCollection
        Public ReadOnly Property Prefilter As New Prefilter
        Public ReadOnly Property Appearance As New PivotGridAppearances
        Public Sub New()
            Controls.Add(mgrid)
        End Sub
        Public Property DataSource As Object
            Get
                Return mdata_source
            End Get
            Set(ByVal value As Object)
                mdata_source = value
                If Not minit Then mgrid.DataSource = pivot_table()
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            minit = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            minit = False : mgrid.DataSource = pivot_table()
        End Sub

        Friend Function pivot_table() As DataTable
            Dim mresult As New DataTable("pivot")
            Dim msource = If(TypeOf mdata_source Is DataSet AndAlso DirectCast(mdata_source, DataSet).Tables.Count > 0, DirectCast(mdata_source, DataSet).Tables(0), TryCast(mdata_source, DataTable))
            If TypeOf mdata_source Is DataView Then msource = DirectCast(mdata_source, DataView).ToTable()
            If msource Is Nothing Then Return mresult
            Dim in_area = Function(a As PivotArea) Fields.Where(Function(f) f.Area = a AndAlso msource.Columns.Contains(f.FieldName)).OrderBy(Function(f) f.AreaIndex).ToList()
            Dim mrow_fields = in_area(PivotArea.RowArea), mcol_fields = in_area(PivotArea.ColumnArea), mdata_fields = in_area(PivotArea.DataArea)
            Dim mrows As IEnumerable(Of DataRow) = msource.Select()
            Dim mcriteria = If(Prefilter.CriteriaString, "")
            For Each f In Fields
                mcriteria = mcriteria.Replace("[" & f.Name & "]", "[" & f.FieldName & "]")
            Next
            If mcriteria <> "" Then
                Try
                    mrows = msource.Select(mcriteria)
                Catch ex As Exception
                    mrows = msource.Select()
                End Try
            End If
            Dim key_of = Function(r As DataRow, flds As List(Of PivotGridField)) String.Join(" | ", flds.Select(Function(f) Convert.ToString(r(f.FieldName))))
            Dim mcol_keys = mrows.Select(Function(r) key_of(r, mcol_fields)).Distinct().OrderBy(Function(k) k).ToList()
            For Each f In mrow_fields
                mresult.Columns.Add(f.shown_caption)
            Next
            For Each ck In If(mcol_fields.Count > 0, mcol_keys, New List(Of String))
                For Each d In mdata_fields
                    mresult.Columns.Add(ck & If(mdata_fields.Count > 1, " | " & d.shown_caption, ""), GetType(Object))
                Next
            Next
            For Each d In mdata_fields
                mresult.Columns.Add("Grand Total" & If(mdata_fields.Count > 1, " | " & d.shown_caption, ""), GetType(Object))
            Next
            Dim add_line = Sub(cells As List(Of Object), group As List(Of DataRow))
                               For Each ck In If(mcol_fields.Count > 0, mcol_keys, New List(Of String))
                                   Dim mcell = group.Where(Function(r) key_of(r, mcol_fields) = ck).ToList()
                                   cells.AddRange(mdata_fields.Select(Function(d) If(mcell.Count = 0, DBNull.Value, d.summary(mcell))))
                               Next
                               cells.AddRange(mdata_fields.Select(Function(d) d.summary(group)))
                               mresult.Rows.Add(cells.ToArray())
                           End Sub
            For Each g In mrows.GroupBy(Function(r) key_of(r, mrow_fields)).OrderBy(Function(x) x.Key)
                If mrow_fields.Count > 0 Then add_line(mrow_fields.Select(Function(f) g.First()(f.FieldName)).ToList(), g.ToList())
            Next
            If mresult.Columns.Count > 0 AndAlso (mdata_fields.Count > 0 OrElse mrow_fields.Count = 0) Then
                add_line(mrow_fields.Select(Function(f, k) CObj(If(k = 0, "Grand Total", ""))).ToList(), mrows.ToList())
            End If
            Return mresult
        End Function
    End Class
End Namespace
