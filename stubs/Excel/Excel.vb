' Stand-in for the Microsoft.Office.Interop.Excel types the program calls; no part of Excel or its interop assembly.
' A workbook is one CSV file per sheet: the opened path itself holds sheet 1, sheet N beside it as <name>.N.csv
' (book.xls -> book.2.csv). Unquoted numbers read as Double, quoted fields as text, empty fields as Nothing.
Imports System.Globalization
Imports System.IO
Imports System.Text
Namespace Microsoft.Office.Interop.Excel
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        ''' <summary>
        ''' Quit does nothing in this stub, whereas Excel's Application.Quit shuts down the Excel
        ''' application.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Public Function Open(ByVal Filename As String) As Workbook
            Return New Workbook(Filename)
        End Function
    End Class

    Public Class Workbook
        Private mpath As String
        Public ReadOnly Property Sheets As New Sheets
        Public ReadOnly Property Worksheets As Sheets
            Get
                Return Sheets
            End Get
        End Property
        Public ReadOnly Property Name As String
            Get
                Return Path.GetFileName(mpath)
            End Get
        End Property

        Friend Sub New(ByVal Filename As String)
            mpath = Filename
            Sheets.Add(New Worksheet(File.ReadAllText(Filename), Filename.EndsWith(".xls", StringComparison.OrdinalIgnoreCase)) With {.Name = Path.GetFileNameWithoutExtension(Filename)})
            While File.Exists(sheet_path(Filename, Sheets.Count + 1))
                Sheets.Add(New Worksheet(File.ReadAllText(sheet_path(Filename, Sheets.Count + 1)), Sheets(1).mold_format) With {.Name = Path.GetFileNameWithoutExtension(sheet_path(Filename, Sheets.Count + 1))})
            End While
        End Sub

        Private Shared Function sheet_path(ByVal mbook As String, ByVal mnumber As Integer) As String
            Return If(mnumber = 1, mbook, Path.ChangeExtension(mbook, mnumber & ".csv"))
        End Function

        Public Sub SaveAs(ByVal Filename As String)
            mpath = Filename
            For mnumber = 1 To Sheets.Count
                File.WriteAllText(sheet_path(Filename, mnumber), Sheets(mnumber).to_csv())
            Next
        End Sub

        ''' <summary>
        ''' Close ignores SaveChanges and does nothing here, while Excel closes the workbook and
        ''' first saves it when SaveChanges is True.
        ''' </summary>
        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing)
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly msheets As New List(Of Worksheet)
        Public ReadOnly Property Count As Integer
            Get
                Return msheets.Count
            End Get
        End Property
        ''' <summary>
        ''' Only a 1-based number picks a sheet in this stub; Excel's Sheets.Item also accepts a
        ''' sheet name.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal Index As Integer) As Worksheet
            Get
                Return msheets(Index - 1)
            End Get
        End Property
        Friend Sub Add(ByVal msheet As Worksheet)
            msheets.Add(msheet)
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly mrows As New List(Of List(Of Object))
        Friend ReadOnly mold_format As Boolean
        ' Excel names a sheet opened from a CSV file after the file.
        Public Property Name As String

        Friend Sub New(ByVal mcsv As String, ByVal mxls As Boolean)
            mold_format = mxls
            Dim mrow As New List(Of Object), mfield As New StringBuilder, mquoted = False, mopen = False, mi = 0
            While mi < mcsv.Length
                Dim mc = mcsv(mi)
                If mopen Then
                    If mc = """"c AndAlso mi + 1 < mcsv.Length AndAlso mcsv(mi + 1) = """"c Then
                        mfield.Append(mc) : mi += 1
                    ElseIf mc = """"c Then
                        mopen = False
                    Else
                        mfield.Append(mc)
                    End If
                ElseIf mc = """"c Then
                    mopen = True : mquoted = True
                ElseIf mc = ","c OrElse mc = ControlChars.Lf Then
                    mrow.Add(cell_value(mfield.ToString(), mquoted)) : mfield.Clear() : mquoted = False
                    If mc = ControlChars.Lf Then mrows.Add(mrow) : mrow = New List(Of Object)
                ElseIf mc <> ControlChars.Cr Then
                    mfield.Append(mc)
                End If
                mi += 1
            End While
            If mfield.Length > 0 OrElse mquoted OrElse mrow.Count > 0 Then mrow.Add(cell_value(mfield.ToString(), mquoted)) : mrows.Add(mrow)
        End Sub

        Private Shared Function cell_value(ByVal mtext As String, ByVal mquoted As Boolean) As Object
            Dim mnumber As Double
            If mquoted Then Return mtext
            If mtext = "" Then Return Nothing
            If Double.TryParse(mtext, NumberStyles.Float, CultureInfo.InvariantCulture, mnumber) Then Return mnumber
            Return mtext
        End Function

        Friend Function to_csv() As String
            Dim mout As New StringBuilder
            For Each mrow In mrows
                mout.AppendLine(String.Join(",", mrow.Select(Function(v) If(v Is Nothing, "", If(TypeOf v Is String, """" & CStr(v).Replace("""", """""") & """", Convert.ToString(v, CultureInfo.InvariantCulture))))))
            Next
            Return mout.ToString()
        End Function

        ' The whole grid, as Excel gives it: 65536 rows in an .xls workbook, 1048576 otherwise.
        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Me, 1, 1, If(mold_format, 65536, 1048576))
            End Get
        End Property
        Public ReadOnly Property Cells As Range
            Get
                Return Rows
            End Get
        End Property
    End Class

    ' A cell (row, column) of a sheet; Item(r, c) counts from this cell, as Excel's Range.Item does.
    Public Class Range
        Private ReadOnly msheet As Worksheet
        Private ReadOnly mrow, mcolumn As Integer
        Public ReadOnly Property Count As Integer

        Friend Sub New(ByVal sheet As Worksheet, ByVal row As Integer, ByVal column As Integer, ByVal count As Integer)
            msheet = sheet : mrow = row : mcolumn = column : Me.Count = count
        End Sub

        Default Public ReadOnly Property Item(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Range
            Get
                Return New Range(msheet, mrow + RowIndex - 1, mcolumn + ColumnIndex - 1, 1)
            End Get
        End Property

        ''' <summary>
        ''' Value here reads or writes only the range's top-left cell, even for Rows or Cells, while
        ''' Excel gives a multi-cell range's Value as a two-dimensional array.
        ''' </summary>
        Public Property Value As Object
            Get
                If mrow > msheet.mrows.Count OrElse mcolumn > msheet.mrows(mrow - 1).Count Then Return Nothing
                Return msheet.mrows(mrow - 1)(mcolumn - 1)
            End Get
            Set(ByVal v As Object)
                While msheet.mrows.Count < mrow : msheet.mrows.Add(New List(Of Object)) : End While
                Dim mcells = msheet.mrows(mrow - 1)
                While mcells.Count < mcolumn : mcells.Add(Nothing) : End While
                mcells(mcolumn - 1) = v
            End Set
        End Property

        ' A cell read into a variable gives its value, as Excel's default member does.
        Public Shared Narrowing Operator CType(ByVal r As Range) As String
            Return CStr(r.Value)
        End Operator
        Public Shared Narrowing Operator CType(ByVal r As Range) As Integer
            Return CInt(r.Value)
        End Operator
    End Class
End Namespace
