Public Class formTemplates

    ''' <summary>
    ''' Headings of the tariff spreadsheet that Upload to Remote Tariff (utilities.import_tariff)
    ''' reads: column N of the template is the column the import takes that value from; row 1
    ''' is skipped there as headings. Unread columns stay blank.
    ''' </summary>
    Private ReadOnly mtariff_columns As New Dictionary(Of Integer, String) From {
        {1, "Tariff Code"}, {2, "Line No"}, {3, "Tariff Level 0"}, {4, "MFN"}, {5, "MFN Rate"}, {6, "CAR Rate"}, {7, "EPA Rate"},
        {8, "GUA Rate"}, {10, "Description"}, {12, "Description 2"}, {13, "Description 3"}, {14, "MFN Value"}, {15, "MFN C3 Basis"},
        {16, "MFN Duty Code"}, {17, "MFN 4 References"}, {18, "Choice Code"}, {21, "Cess Level 0"}, {22, "MFN 5 References"},
        {23, "Exchange Rate"}, {24, "UOM"}, {29, "Invoice Value"}, {31, "Rate"}}

    ''' <summary>
    ''' Writes the heading row as a comma-separated sheet, which Excel (and the import) opens as a workbook.
    ''' </summary>
    Private Sub create_template(ByVal mfilename As String)
        Dim mheadings(mtariff_columns.Keys.Max - 1) As String
        For Each mcolumn In mtariff_columns
            mheadings(mcolumn.Key - 1) = """" & mcolumn.Value & """"
        Next
        IO.File.WriteAllText(mfilename, String.Join(",", mheadings) & Environment.NewLine)
    End Sub

    Private Sub btnbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbrowse.Click
        Dim File As SaveFileDialog = New SaveFileDialog()
        File.Title = "AlreNo Entries File Locator"
        File.Filter = "Excel (CSV) files (*.csv)|*.csv"
        File.FileName = "tariff_template.csv"
        If File.ShowDialog() = DialogResult.OK Then textfilename.Text = File.FileName
    End Sub

    Private Sub btncreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncreate.Click
        If textfilename.Text.Trim.Length = 0 Then
            MessageBox.Show("Please choose where to save the template.", "Excel Template", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try
            create_template(textfilename.Text.Trim)
            MessageBox.Show("The template has been saved to " & textfilename.Text.Trim & ".", "Excel Template", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch
            MessageBox.Show("Errors were encountered while creating the template: " & Err.Description, "Excel Template", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

End Class
