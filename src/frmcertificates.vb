''' <summary>
''' Form that, when it loads, fills the Control_files dataset's cat_certificates table through its
''' table adapter, and that closes itself when the exit button is clicked.
''' </summary>
Public Class frmcertificates

    Private Sub frmcertificates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cat_certificatesTableAdapter.Fill(Me.Control_files.cat_certificates)

    End Sub


    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

    End Sub
End Class
