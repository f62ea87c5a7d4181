' A Windows form that lets the user pick a picture file, shows a copy of it, and stores it as JPEG
' bytes in a database column chosen by called_by. The caller sets called_by, muser_id and
' mcompanycode before showing the form. Load shows the stored picture for that caller. Save passes
' the user id or company code to savePicture, which fills a DataTable through a MySqlDataAdapter,
' replaces the image in the first row and writes it back through a MySqlCommandBuilder. Save
' errors are rethrown to the click handler, which emails support and warns the user.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient

Public Class Formdocuments
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Recognised values are DEFAULT_VALUES, USERS, COMPANY, STOCKIMAGE and COAT_OF_ARMS; any other
    ''' value makes Load and Save do nothing.
    ''' </summary>
    Public called_by As String
    Public muser_id As String
    Public mcompanycode As String

    ''' <summary>
    ''' Built in the save click handler only, then sent by email to the support address.
    ''' </summary>
    Private merror_message As String = ""

    Private Sub btnObtain_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
        Handles btnobtain.Click

        Dim dialogfile As OpenFileDialog
        Dim bitmImage As Image
        Try
            btnsave.Enabled = True

            dialogfile = New OpenFileDialog
            ' The first filter entry combines all four extensions, so it is the one selected when
            ' the dialog opens.
            dialogfile.Filter = "All Pictures|*.bmp;*.gif;*.jpg;*.png|" & _
                                "Bitmaps|*.bmp|GIFs|*.gif|JPEGs|*.jpg|PNGs|*.png"

            If dialogfile.ShowDialog() = Windows.Forms.DialogResult.OK Then
                lblpath.Text = dialogfile.FileName

                Cursor = Cursors.WaitCursor
                ' A Bitmap made from a file keeps that file locked while the image is in use,
                ' so a copy is shown and the file is released at once.
                bitmImage = pictimage.Image
                Using fileImage As New Bitmap(dialogfile.FileName)
                    pictimage.Image = New Bitmap(fileImage)
                End Using
                ' The old image is disposed only after the new copy is in the PictureBox, so the
                ' control never holds a disposed image; if loading fails, the old picture stays
                ' shown.
                If bitmImage IsNot Nothing Then bitmImage.Dispose()
            End If

        Catch ex As Exception
            MessageBox.Show("Error")
        Finally
            bitmImage = Nothing
            dialogfile = Nothing

            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
            Handles btnsave.Click

        Try
            ' Only these callers save. For any other called_by value, the click does
            ' nothing.
            Select Case called_by
                Case "DEFAULT_VALUES"
                    savePicture(muser_id, pictimage.Image, "SAVE", called_by)

                Case "USERS"
                    savePicture(muser_id, pictimage.Image, "SAVE", called_by)

                Case "COMPANY"
                    savePicture(mcompanycode, pictimage.Image, "SAVE", called_by)

                Case "STOCKIMAGE"
                    savePicture(muser_id, pictimage.Image, "SAVE", called_by)
                    ' Only works when the owner form is a FrmDefaultValues; otherwise CType throws
                    ' and the catch below reports it as a save error. The owner gets its own copy,
                    ' not the bitmap shown here.
                    CType(Me.Owner, FrmDefaultValues).PictureEdit1.Image = If(pictimage.Image Is Nothing, Nothing, New Bitmap(pictimage.Image))

                Case "COAT_OF_ARMS"
                    savePicture(muser_id, pictimage.Image, "SAVE", called_by)

            End Select

        Catch
            ' Err.Description is joined to the fixed text with no separator.
            merror_message = Err.Description & _
                "Error occurred while Saving Image (Document / Image Handler)." & _
                "  Process attempted by :" & main.musername & _
                "/" & main.gdb_customer & "."
            utilities.alreno_email(main.gsupport_email, "Ce Errors - " & main.gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while Saving Image.  " & _
                            "Please check with the Systems Administrator.  Process Halted.", _
                            "Error encountered while Saving Image.", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' musername is used only as the query key for USERS and COMPANY; the query itself is chosen
    ''' from the form's called_by field.
    ''' </summary>
    Private Sub savePicture(ByVal musername As String, _
                            ByVal myImage As Image, _
                            ByVal moperation As String, _
                            ByVal mcaller As String)
        Dim data() As Byte
        Dim mySQL As String = ""
        Dim insertCommand As MySqlCommandBuilder
        Dim picbytestream As System.IO.MemoryStream

        ' The three cat_default_values cases have no WHERE clause, so every row is read but only
        ' the first is changed. The command builder derives its UPDATE from this select.
        If called_by = "DEFAULT_VALUES" Then
            mySQL = "select record_number, companylogo from cat_default_values"
        ElseIf called_by = "USERS" Then
            mySQL = "select photograph, login_name from security_officers where login_name = @musername"
        ElseIf called_by = "COMPANY" Then
            mySQL = "select company_code, companylogo from cat_companies where company_code = @musername"
        ElseIf called_by = "STOCKIMAGE" Then
            mySQL = "select record_number, stockimage from cat_default_values"
        ElseIf called_by = "COAT_OF_ARMS" Then
            mySQL = "select record_number, emblem from cat_default_values"
        End If

        Dim connString As String = utilities.get_connection_string()
        Dim cn As New MySqlConnection(connString)

        Dim dtPicture As New DataTable
        Dim myInfo As MySqlCommand
        Dim myDa As MySqlDataAdapter
        Dim mySaveAdapter As Boolean = False

        Try
            myInfo = New MySqlCommand(mySQL, cn)

            ' Only the two filtered queries contain the @musername placeholder.
            If called_by = "USERS" Or called_by = "COMPANY" Then
                myInfo.Parameters.AddWithValue("@musername", musername)
            End If

            myDa = New MySqlDataAdapter(myInfo)
            myDa.Fill(dtPicture)

            ' With no matching row, for example a company code missing from cat_companies, nothing
            ' is written and no error is raised.
            If dtPicture.Rows.Count > 0 Then
                picbytestream = New System.IO.MemoryStream
                ' The image is always re-encoded as JPEG, whatever format the source file had.
                myImage.Save(picbytestream, System.Drawing.Imaging.ImageFormat.Jpeg)
                data = picbytestream.ToArray()

                Select Case called_by
                    Case "STOCKIMAGE"
                        dtPicture.Rows(0)("stockimage") = data
                    Case "COAT_OF_ARMS"
                        dtPicture.Rows(0)("emblem") = data
                    Case "USERS"
                        dtPicture.Rows(0)("photograph") = data
                    ' Covers DEFAULT_VALUES and COMPANY, which both write companylogo, each in its
                    ' own table.
                    Case Else
                        dtPicture.Rows(0)("companylogo") = data
                End Select

                ' Creating the builder on the adapter supplies the UPDATE command that Update
                ' needs; the variable itself is not read again.
                insertCommand = New MySqlCommandBuilder(myDa)
                myDa.Update(dtPicture)
            End If

        Catch ex As Exception
            ' Rethrowing keeps the original exception for btnsave_Click to report.
            Throw
        Finally
            data = Nothing
            picbytestream = Nothing
            dtPicture = Nothing
            insertCommand = Nothing
            myInfo = Nothing
            myDa = Nothing
            ' Only the connection is disposed; Fill and Update open and close it themselves.
            cn.Dispose()
        End Try
    End Sub

    Private Sub Formdocuments_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Shows the current stored picture before any change; an unrecognised caller leaves the
        ' box empty.
        Select Case called_by
            Case "DEFAULT_VALUES"
                pictimage.Image = utilities.read_logo("XXX")

            Case "USERS"
                pictimage.Image = utilities.read_photograph(muser_id)

            Case "COMPANY"
                pictimage.Image = utilities.read_logo(mcompanycode)

            Case "STOCKIMAGE"
                pictimage.Image = utilities.read_logo("X")

            Case "COAT_OF_ARMS"
                pictimage.Image = utilities.read_coat_of_arms()

        End Select
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Closing does not save; an unsaved picture is discarded.
        Me.Close()
    End Sub

End Class
