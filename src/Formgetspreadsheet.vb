' On load, opens the workbook named by mfilename in a new Excel instance, lists its sheets, then
' closes it unsaved and quits Excel; mfilename must be set before showing.
Imports DevExpress.XtraEditors
Imports Microsoft.Office.Interop
Public Class Formgetspreadsheet
    Public mfilename As String = ""

    Private Sub Formgetspreadsheet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim excelapp As Excel.Application
        excelapp = New Excel.Application
        Dim mworkbook As Excel.Workbook
        Dim mnumsheets As Integer
        mworkbook = excelapp.Workbooks.Open(mfilename)
        mnumsheets = mworkbook.Sheets.Count
        Dim i As Integer
        For i = 0 To mworkbook.Sheets.Count - 1
            ' Excel sheets are 1-based, so entry i shows Sheets(i + 1): the first sheet lists as
            ' "0" plus its name.
            ListBoxControl1.Items.Add(i & "  " & CStr(CallByName(mworkbook.Sheets(i + 1), "Name", CallType.Get)))
        Next
        mworkbook.Close(False)
        excelapp.Quit()
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub
End Class
