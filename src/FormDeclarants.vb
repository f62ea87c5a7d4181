' Maintains declarant records through a grid and an edit panel, with every read and write going
' through sp_cat_declarants and an operation string. Loading fills the grid via "SELECTION". New
' sets moperation to "ADDITION"; double-clicking a row loads it via "LOCATE" and sets "MODIFY".
' Save then sends moperation with the field values and rebinds the grid to the result.
Imports DevExpress.XtraEditors.DXErrorProvider
Public Class FormDeclarants
    ''' <summary>
    ''' Operation sent on save; only New or a grid double-click sets it, so one of them must come
    ''' first.
    ''' </summary>
    Private moperation As String = ""
    ''' <summary>
    ''' Filled only when a save fails, as the body of the support email.
    ''' </summary>
    Private merror_message As String = ""
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click

        ' Blanks every field; "N" leaves the inactive box unchecked.
        init_screen("", "", "", "", "", "", "", "", "", "", "", "N")
        btnsave.Enabled = True
        ' Acquire is enabled only after a record has been located by double-click.
        btnacquire.Enabled = False
        Me.moperation = "ADDITION"
        ' The code can be typed only when adding; modify mode locks it.
        textcode.Properties.ReadOnly = False
        textcode.Focus()

    End Sub
    Private Sub init_screen(ByVal mcode As String, ByVal mname As String, ByVal mstreet As String, ByVal mcity As String, ByVal mdistrict As String, ByVal mpobox As String, ByVal mtelephone As String, ByVal mfax As String, ByVal memail As String, ByVal mcellular As String, ByVal macronym As String, ByVal minactive As String)

        ' Concatenating with "" turns a Nothing argument into an empty string.
        textcode.EditValue = mcode & ""
        textname.EditValue = mname & ""
        textstreet.EditValue = mstreet & ""
        textcity.EditValue = mcity & ""
        textdistrict.EditValue = mdistrict & ""
        textpobox.EditValue = mpobox & ""
        textphone.EditValue = mtelephone & ""
        textfax.EditValue = mfax & ""
        textcellular.EditValue = mcellular & ""
        textemail.EditValue = memail & ""
        textacronym.EditValue = macronym & ""
        ' Any value other than "Y", including empty, unchecks the box.
        checkinactive.Checked = IIf(minactive = "Y", True, False)

        Brokerspanel.HideImmediately()
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click

        ' If validation fails, the user is told and the procedure is never called.
        If DxValidationProvider1.Validate() Then
        Else
            MessageBox.Show("Please correct the errors hightlighted in red.", "Error / Missing data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Try

            ' The procedure's first table is bound as the refreshed list. Save is disabled until
            ' New or a double-click enables it again.
            Dim ds As DataSet = sp_cat_declarants(Me.moperation, textcode.EditValue, textname.EditValue, textstreet.EditValue, textcity.EditValue, textdistrict.EditValue, textpobox.EditValue, textphone.EditValue, textfax.EditValue, textcellular.EditValue, textemail.EditValue, main.musername, textacronym.EditValue, IIf(checkinactive.Checked, "Y", "N"))
            GridControl1.DataSource = ds.Tables(0)
            btnsave.Enabled = False
        Catch
            ' The exception text, user and customer are emailed to support. Save stays enabled, so
            ' the user can retry.
            Me.merror_message = Err.Description & "Error occurred while Saving Declarant Record.  Process attempted by :" & main.musername & "/" & main.gdb_customer & "."
            alreno_email(main.gsupport_email, "Ce Errors - " & main.gdb_name, Me.merror_message, "")

            MessageBox.Show("Errors were encountered while Saving Declarant Record.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving Declarant Record.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub FormDeclarants_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' "SELECTION" with blank fields and inactive "N" fetches the list.
        Dim ds As DataSet = sp_cat_declarants("SELECTION", "", "", "", "", "", "", "", "", "", "", main.musername, "", "N")
        GridControl1.DataSource = ds.Tables(0)
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick

        ' An empty grid has no focused row to read.
        If GridView1.RowCount = 0 Then
            Return
        End If
        Dim drow As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        ' The full record is reread by code, and only its first row is used.
        Dim ds As DataSet = sp_cat_declarants("LOCATE", drow("code"), "", "", "", "", "", "", "", "", "", main.musername, "", "N")
        ' When no row comes back, the form and the mode stay as they were.
        If ds.Tables(0).Rows.Count > 0 Then
            Dim drow1 As DataRow = ds.Tables(0).Rows(0)
            init_screen(drow1("code") & "", drow1("description") & "", drow1("street") & "", drow1("city") & "", drow1("district") & "", drow1("pobox") & "", drow1("workphone") & "", drow1("fax") & "", drow1("emailaddress") & "", drow1("cellular") & "", drow1("acronym") & "", drow1("inactive"))
            moperation = "MODIFY"
            btnsave.Enabled = True
            btnacquire.Enabled = True
            textcode.Properties.ReadOnly = True
            Brokerspanel.HideImmediately()

            drow1 = Nothing
        End If


    End Sub

    Private Sub btnacquire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnacquire.Click
        Using mtab As New FormSignature
            ' The signature form gets the current code as its login name; Using disposes it after
            ' the dialog closes.
            mtab.mlogin_name = textcode.EditValue
            mtab.ShowDialog(Me)
        End Using
    End Sub

End Class
