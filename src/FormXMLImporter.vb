''' <summary>
''' Lets the user pick an XML file, passes its trimmed path to
''' AsycudaXmlExporter.import_generic_xml, and reports either the entry number that call returns or
''' the error text.
''' </summary>
Public Class FormXMLImporter

    Private Sub btnbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbrowse.Click
        Dim File As OpenFileDialog = New OpenFileDialog()
        File.Title = "AlreNo Entries File Locator"
        File.Filter = "XML files (*.xml)|*.xml|All files (*.*)|*.*"
        File.InitialDirectory = galreno_path
        File.RestoreDirectory = True
        If File.ShowDialog() = DialogResult.OK Then textfilename.Text = File.FileName
    End Sub

    Private Sub btnimport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnimport.Click
        ' An empty box also fails this check, so the import never starts without an existing file.
        If Not IO.File.Exists(textfilename.Text.Trim) Then
            MessageBox.Show("Please select the XML file to import.", "XML Importation", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim mentry_number As Integer = AsycudaXmlExporter.import_generic_xml(textfilename.Text.Trim)
            ' The cursor is reset here and again in Catch, so it returns to normal whether the
            ' import succeeds or throws.
            Me.Cursor = Cursors.Default
            MessageBox.Show("The file " & textfilename.Text.Trim & " has been imported as Entry No. " & mentry_number & ".", "XML Importation", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch
            Me.Cursor = Cursors.Default
            ' Err.Description carries the message of the exception caught by this bare Catch.
            MessageBox.Show("Errors were encountered while importing the XML file: " & Err.Description, "XML Importation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

End Class
