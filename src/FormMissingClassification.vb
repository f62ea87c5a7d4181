' Reads a fixed Excel workbook through interop, scanning the first sheet's top two rows over 450
' columns and keeping values from the last column with a filled first-row cell.
Imports System.Data
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Public Class FormMissingClassification

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Dim appXL As Microsoft.Office.Interop.Excel.Application
        Dim wbXl As Microsoft.Office.Interop.Excel.Workbook
        Dim shXL As Microsoft.Office.Interop.Excel.Worksheet
        Dim raXL As Microsoft.Office.Interop.Excel.Range
        Dim lastRow As Integer
        Dim lastCol As Integer
        Dim i_location As Integer
        appXL = New Microsoft.Office.Interop.Excel.Application
        Dim count_col_1 As Integer
        Dim table_row As DataRow
        Dim id_rack As String = ""
        Dim rack_name As String = ""
        Dim old_id_rack As Integer = 0
        Dim old_rack_name As String = ""
        wbXl = appXL.Workbooks.Open("C:\data_folder\excel_documents\entry_17113_a.xls")
        Dim wshNum As Integer = wbXl.Sheets.Count

        Dim sheet_number As Integer = 1

        ' Sheet indexes start at 1, so this takes the first sheet.
        shXL = wbXl.Sheets.Item(sheet_number)
        count_col_1 = 0

        count_col_1 = 1
        ' count_col_1 advances one column per pass, so columns 1 to 450 are read.
        For index = 1 To 450
            ' An empty cell's Value is Nothing, which VB compares equal to "", so blank columns
            ' are skipped and the earlier values are kept.
            If shXL.Cells.Item(1, count_col_1).value <> "" Then
                old_id_rack = shXL.Cells.Item(1, count_col_1)
                id_rack = shXL.Cells.Item(2, count_col_1)
            End If

            count_col_1 = count_col_1 + 1

        Next index
        wbXl.Close()
        appXL.Quit()
    End Sub
End Class
