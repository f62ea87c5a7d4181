Imports System.Windows.Forms
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Xunit

' The program's own forms (designer code as written) with the DevExpress stand-in's grid.
Public Class GridTests
    ''' <summary>
    ''' Controls.Find with True searches nested containers too, so a grid inside panels or docks is
    ''' found; when no control has that name the empty result makes the (0) index throw, and a
    ''' control of another type makes the cast throw.
    ''' </summary>
    Private Shared Function grid_of(f As Form, name As String) As GridControl
        Return CType(f.Controls.Find(name, True)(0), GridControl)
    End Function

    <Fact>
    Public Sub FormVessels_grid_lists_rows_and_follows_the_chosen_row()
        Using f As New Entries.FormVessels
            ' The view, not the control, is what the assertions read: row count, focused row and
            ' cell values.
            Dim mgrid = grid_of(f, "GridControl1"), mview = CType(mgrid.MainView, GridView)
            Dim t As New DataTable
            For Each c In {"vessel_code", "vessel_name", "country_code", "transport_code"} : t.Columns.Add(c) : Next
            t.Rows.Add("V1", "Ocean Star", "JM", "1") : t.Rows.Add("V2", "Bay Queen", "US", "1") : t.Rows.Add("V3", "Sea Lark", "JM", "1")
            ' Binding sets the focus on the first row, so the view reports "Ocean Star" before any
            ' selection is made.
            mgrid.DataSource = t
            Assert.Equal(3, mview.RowCount)
            Assert.Equal("Ocean Star", mview.GetFocusedRowCellValue("vessel_name"))
            ' Single requires the grid to host exactly one DataGridView.
            Dim mdgv = mgrid.Controls.OfType(Of DataGridView)().Single()
            ' Reading Handle creates the window, and DoEvents runs the pending messages, so the
            ' inner DataGridView builds its rows although the form is never shown.
            Dim mhandle = mgrid.Handle : Application.DoEvents() ' the grid sits in a hidden dock panel
            Assert.Equal(3, mdgv.RowCount)
            ' Moving the current cell to row 2 is what must move the view's focused row handle to
            ' 2 and its cell and DataRow reads to the third vessel.
            mdgv.CurrentCell = mdgv(0, 2) ' the user picks the third row
            Assert.Equal(2, mview.FocusedRowHandle)
            Assert.Equal("Sea Lark", mview.GetFocusedRowCellValue("vessel_name"))
            Assert.Equal("V3", mview.GetDataRow(mview.FocusedRowHandle)("vessel_code"))
        End Using
    End Sub

    <Fact>
    Public Sub FormSummary_column_summary_adds_up_its_column()
        Using f As New Entries.FormSummary
            Dim mgrid = grid_of(f, "GridControl4"), mview = CType(mgrid.MainView, GridView)
            Dim t As New DataTable
            t.Columns.Add("insurance", GetType(Decimal))
            t.Rows.Add(10.5D) : t.Rows.Add(2.25D) : t.Rows.Add(100D)
            mgrid.DataSource = t
            ' The summary is 10.5 + 2.25 + 100 = 112.75.
            Assert.Equal(112.75D, CDec(mview.Columns("insurance").SummaryItem.SummaryValue))
            mview.SetRowCellValue(0, mview.Columns("insurance"), 0.5D)
            ' Setting row 0 from 10.5 to 0.5 drops the total by 10 to 102.75, so the summary is
            ' recomputed after a cell edit.
            Assert.Equal(102.75D, CDec(mview.Columns("insurance").SummaryItem.SummaryValue))
        End Using
    End Sub
End Class
