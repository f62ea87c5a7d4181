' Loads the line items of one data entry into the item grid by calling the
' sp_data_entry_items_loader procedure through DataAccessLayer.generic_selecter. It then fills the
' invoice-amount and line-count editors from the grid's column summaries and focuses one row.
' Focus goes to the last row when the form's mrecord_number field is 0, and otherwise to the row
' whose record_number equals that field. Once rows load, the form's moperation is set to MODIFY.
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports
Imports DevExpress.XtraPivotGrid
Imports System.Management
Imports System.Deployment.Application
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports MySql.Data.MySqlClient


Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

#Region "ENTRIES"
    Public Sub load_entry_items(ByVal selection_mode As String, ByVal entry_number As Double, ByVal record_number As Double, ByVal mentry_code As String)

        ' Each parameter name in MArray pairs by index with the value in Larray, so both arrays
        ' must keep the same order.
        Dim MArray(0 To 5) As String
        MArray(0) = "moperation"
        MArray(1) = "mentry_no"
        MArray(2) = "mrecord"
        MArray(3) = "minvoice_number"
        MArray(4) = "madditional_ratio"
        MArray(5) = "mentry_code"

        Dim Larray(0 To 5) As String
        Larray(0) = selection_mode
        Larray(1) = CStr(entry_number)
        Larray(2) = CStr(record_number)
        ' The invoice number "X" and additional ratio 0 are fixed values, sent whatever the caller
        ' passes.
        Larray(3) = "X"
        Larray(4) = CStr(0)
        Larray(5) = mentry_code

        Dim dt As DataTable = DataAccessLayer.generic_selecter(4, "sp_data_entry_items_loader", MArray, Larray)

        ' An empty result unbinds the grid and leaves the totals, focus and moperation as they
        ' were.
        If dt.Rows.Count <= 0 Then

            Me.LineItemGridControl.DataSource = Nothing


            Return

        Else

            Me.LineItemGridControl.DataSource = dt
            Me.GridView1.BestFitColumns()
            BEIFob.EditValue = Me.GridView1.Columns("invoice_amount").SummaryItem.SummaryValue
            BEILineCount.EditValue = Me.GridView1.Columns("line_number").SummaryItem.SummaryValue

            Me.moperation = "MODIFY"
            Dim mrecord As Integer = 0
            Dim mcount As Integer = 0
            ' This test reads the form field mrecord_number, not the record_number parameter,
            ' which only goes to the loader.
            If Me.mrecord_number = 0 Then

                mrecord = Me.GridView1.RowCount - 1
                Me.GridView1.FocusedRowHandle = mrecord


                Dim row As DataRow
                row = Me.GridView1.GetDataRow(Me.GridView1.FocusedRowHandle)
                ' Only this branch refreshes the row id and country of origin; CDbl throws if
                ' record_number holds DBNull.
                Me.textrowid.EditValue = CDbl(row("record_number"))
                Me.textlinenumber.EditValue = row("line_number")
                Me.cbocountryofOrigin.EditValue = row("country_code")

            Else


                Dim rows As Integer
                Dim Column As DevExpress.XtraGrid.Columns.GridColumn

                rows = Me.GridView1.DataRowCount
                Column = Me.GridView1.Columns.ColumnByFieldName("record_number")


                ' The last matching row wins. With no match, focus falls back to row 0. This
                ' branch refreshes only the line-number field among the detail fields.
                For mcount = 0 To rows - 1

                    If GridView1.GetRowCellValue(mcount, Column) = mrecord_number Then
                        mrecord = mcount
                    End If

                Next
                Me.textlinenumber.EditValue = Me.GridView1.GetRowCellValue(mrecord, "line_number")


            End If
            Me.GridView1.FocusedRowHandle = mrecord
            BEILineCount.EditValue = Me.textlinenumber.EditValue.ToString + "/" + Me.GridView1.Columns("line_number").SummaryItem.SummaryValue.ToString

        End If


    End Sub
    Private Sub display_entry_items(ByVal selection_mode As String, ByVal entry_number As Double, ByVal record_number As Double)


    End Sub

#End Region

End Class
