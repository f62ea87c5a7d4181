''' <summary>
''' Moves one line of an entry to a new line number. On load, the entry's record count sets the
''' highest allowed target. The Reposition button then checks the target, gets the affected rows
''' from the reset procedure, and updates each row. Last, it refreshes the owning main form. A
''' failure is emailed to support and reported to the user.
''' </summary>
Public Class FormInsert
    ' vars 
    Public mentrynumber As Integer = 0


    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub FormInsert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' retrieve the record count of acceptance record
        Dim mrecordset As DataSet
        mrecordset = sp_data_entryheader_loader("RECORD COUNT", mentrynumber, musername, 0)
        ' If no row comes back, the maximum stays unset.
        If mrecordset.Tables(0).Rows.Count > 0 Then
            textmaxlines.EditValue = mrecordset.Tables(0).Rows(0).Item("record_count")
        End If
    End Sub

    Private Sub Reposition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reposition.Click
        Dim minsertline As Integer
        Dim mselectedline As Integer

        ' The target must fall between 1 and the loaded record count.
        If textrecord.EditValue <= 0 Then
            MessageBox.Show("Invalid Line Number provided.  Please correct and try again.", "Invalid Number", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If textrecord.EditValue > textmaxlines.EditValue Then
            MessageBox.Show("Invalid Line Number provided.  Please correct and try again.", "Invalid Number", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim frm As FrmMain
        frm = Me.Owner

        minsertline = textrecord.EditValue
        mselectedline = textselection.EditValue
        Dim mprocessmode = ""
        Dim mOldrecId As Integer = 0
        Dim moffset As Integer = 0
        If textselection.EditValue > textrecord.EditValue Then
            mprocessmode = "TO_LOWER_NUMBER"
            moffset = 1
        Else
            mprocessmode = "TO_HIGHER_NUMBER"
            moffset = -1
        End If
        Dim tbl As DataSet

        Try

            tbl = sp_reset_entry_invoices(mprocessmode, "", "", Date.Today, 0, mselectedline, minsertline, mentrynumber, moffset)

            For Each rw As DataRow In tbl.Tables(0).Rows
                ' The returned row holding the selected line gets INSERTION with the target
                ' number, and every other row gets RESEQUENCE. Both are keyed by record_number and
                ' use the same offset.
                If rw.Item("line_number") = mselectedline Then
                    sp_reset_entry_invoices("INSERTION", "", "", Date.Today, 0, minsertline, rw.Item("record_number"), mentrynumber, moffset)
                Else
                    sp_reset_entry_invoices("RESEQUENCE", "", "", Date.Today, 0, mselectedline, rw.Item("record_number"), mentrynumber, moffset)
                End If
            Next

            ' This runs only after every call succeeds, so on an exception the form stays open.
            frm.load_selection(mentrynumber)
            Me.Close()

        Catch ex As Exception
            Dim mailbody As String = ""
            Dim mfunction As String = "Line Item (Inserting)."
            mailbody = Err.Description & "Error occurred while Saving " & mfunction & "  Process attempted by :" & musername & "/" & gdb_customer & "."
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, mailbody, "")
            MessageBox.Show("Errors were encountered while Saving " & mfunction & "  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving " & mfunction, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub
End Class
