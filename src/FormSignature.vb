''' <summary>
''' Shows and replaces the stored signature image for the login in mlogin_name, which must be set
''' before the form loads. Locate shows a chosen file and enables Save. Save sends that file's path,
''' with the login and current user, to sp_Save_employee_signature. On failure it emails support and
''' warns the user.
''' </summary>
Public Class FormSignature
    Dim mpath As String = ""
    Public mlogin_name As String = ""
    Dim merror_message As String = ""

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub btnlocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlocate.Click
        mpath = get_image_path()
        If mpath = "" Then Exit Sub
        Dim old_image As System.Drawing.Image = PictureEdit1.Image
        ' The file bitmap is copied and then disposed, so the image file is not held locked while
        ' its copy is displayed.
        Using file_image As New System.Drawing.Bitmap(mpath)
            PictureEdit1.Image = New System.Drawing.Bitmap(file_image)
        End Using
        If old_image IsNot Nothing Then old_image.Dispose()
        btnsave.Enabled = True
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            sp_Save_employee_signature("ADDITION", mpath, mlogin_name, musername)
            ' Save is disabled after success, so the same file is not added again until another
            ' one is located.
            btnsave.Enabled = False
        Catch ex As Exception
            Me.merror_message = Err.Description & "Error occurred while Saving Declarant's Signature.  Process attempted by :" & musername & "/" & gdb_customer & "."
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while Saving Declarant's Signature.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving Declarant's Signature.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub FormSignature_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureEdit1.Image = locate_employee_signature(mlogin_name)
    End Sub

End Class
