''' <summary>
''' Reopens a previously posted entry, identified by the public mentry_no field (which starts at 0).
''' The reopen button first checks the user's REOPEN_ENTRY right and asks for confirmation. It then
''' asks update_warehouse_contents for usage counts with the CHECK_USAGE operation. If items were
''' taken out, the reopen is blocked; committed items only need a second confirmation. The
''' sp_approve_entry stored procedure is then run with the REOPEN_ENTRY operation, and any exception
''' is emailed to support and shown to the user.
''' </summary>
Public Class FormReopen
    Public mentry_no As Integer = 0

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub btnreopen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnreopen.Click
        If Not SecuritySystem.check_rights("REOPEN_ENTRY", musergroup, permissions_table) Then Exit Sub

        If MessageBox.Show("Do you want to reopen entry # " & mentry_no, "Reopen previously posted entry.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        Try
            'Check if the entry has taken any items from the warehouse

            Dim check_dataset As DataSet = update_warehouse_contents("CHECK_USAGE", "", mentry_no, "", "", 0D, "", 0, 0D, 0D, "", 0D, 0D, 0D, "", "", "", "", 0D, "", "", 0, "", "", 0, "", 0, 0, 0D, 0D, 0D, 0D, "", 0D, "", "", 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, "", "", "", "", 0D, "", "", "", "", "", 0D, "", "", 0, "", "", 0D, 0D, "", "", Date.Today, 0D, 0D, 0, 0D, 0D, 0D, 0D, "", Date.Today, "", 0L, 0, "", 0)

            ' The first row of table 0 carries taken_out, and any count above zero stops the
            ' reopen before anything is changed.
            If check_dataset.Tables(0).Rows(0).Item("taken_out") > 0 Then
                System.Windows.Forms.MessageBox.Show("Transaction not allowed.  Items have already been removed from Warehouse.", "Invalid Transaction", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
                Exit Sub
            End If

            ' Unlike taken_out, the committed_items count in table 1 only warns, so the user can
            ' still continue.
            If check_dataset.Tables(1).Rows(0).Item("committed_items") > 0 Then
                If MessageBox.Show("Items have already been committed from this Entry.  Do you still want to proceed?", "Invalid Transaction", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            End If

            ' Fields and values pair by position, so both arrays must keep the same length and
            ' order.
            Dim fields() As String = {"moperation", "mentry_number", "mentry_code", "massessment_number", "massessment_date", "musername", "mdate_paid", "mdate_delivered", "mwarehouse_code", "mexpiry_date"}
            Dim values() As String = {"REOPEN_ENTRY", mentry_no, 0, "", convert_date_to_string(Date.Today), musername, convert_date_to_string(Date.Today), convert_date_to_string(Date.Today), "", convert_date_to_string(Now)}
            Dim result_ds As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_approve_entry", fields, values)

            MessageBox.Show("Process Completed.  The Entry has been reopened.", "Reopen Transaction", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            Dim log_subject As String = ""
            Dim site_code As String = "Customs Entry (Reopen)."

            ' The email subject joins the error text with the user name and gdb_customer, so
            ' support can see who attempted the reopen.
            log_subject = Err.Description & "Error occurred while Saving " & site_code & "  Process attempted by :" & musername & "/" & gdb_customer & "."
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, log_subject, "")
            MessageBox.Show("Errors were encountered while Saving " & site_code & "  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving " & site_code, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

End Class
