''' <summary>
''' Shows and edits the process dates for one entry. On load it fetches a dataset for mentrynumber,
''' fills the date editors, comments and status from the first row of table 0, and binds tables 1 to
''' 4 to the four grids. Saving sends back the actual drop-off, payment and goods delivery dates
''' plus the comments through an UPDATE_PROCESS call, with the other arguments blank or defaulted.
''' </summary>
Public Class FormProcessManager
    ''' <summary>
    ''' Must be set before the form loads, because both Load and Save read it.
    ''' </summary>
    Public mentrynumber As Integer = 0

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub FormProcessManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myds As DataSet = sp_data_entryheader_loader("TRACKING", mentrynumber, musername, 0)

        ' Only the first row of table 0 is read, so that table must hold at least one row.
        With myds.Tables(0).Rows(0)
            Me.startdate.EditValue = .Item("date_created")
            Me.InvoiceDate.EditValue = .Item("invoice_date")
            Me.DocumentDate.EditValue = .Item("document_date")
            Me.ProposedDropOffDate.EditValue = .Item("due_date")
            Me.VesselArrival.EditValue = .Item("arrival_date")
            Me.departuredate.EditValue = .Item("departure_date")
            Me.ActualDropOffDate.EditValue = .Item("actual_dropoff")
            Me.paymentdate.EditValue = .Item("payment_date")
            Me.AssessmentDate.EditValue = .Item("entry_assessed")
            Me.goodsdeliverydate.EditValue = .Item("cargo_delivery")
            ' Appending an empty string turns a DBNull comment into empty text.
            Me.memocomments.Text = .Item("comments") & ""
            ' The status is shown with a leading asterisk, so a status of X appears as *X.
            Me.textstatus.Text = "*" & .Item("entry_status")
        End With

        Me.GridControl1.DataSource = myds.Tables(1)
        Me.GridControl2.DataSource = myds.Tables(2)
        Me.GridControl3.DataSource = myds.Tables(3)
        Me.GridControl4.DataSource = myds.Tables(4)
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Try
            Dim myds As DataSet = sp_data_entryheader("UPDATE_PROCESS", mentrynumber, "", "", "", "", "", "", "", "", "", _
                                                       "", "", "", "", "", "", "", "", "", _
convert_date_to_string(ActualDropOffDate.EditValue), convert_date_to_string(paymentdate.EditValue), _
convert_date_to_string(goodsdeliverydate.EditValue), "", musername, convert_date_to_string(Date.Today), _
musername, "", "", 0, "", "", "", "", "", convert_date_to_string(Date.Today), "", "", "", 0, musername, 0, _
memocomments.Text, "", 0, "", Date.Today, "", Date.Today, _
gbol_nature_code, gbol_type_code, gbol_freight_code, "", 0, 0, 0, 0)

        Catch

            ' On any failure the error text, user and customer go by email to the support address,
            ' then a message box tells the user and the form stays open.
            Dim email_message As String = ""
            Dim mreport As String = "Process Manager."
            email_message = Err.Description & "Error occurred while Saving " & mreport & "  Process attempted by :" & _
            musername & "/" & gdb_customer & "."
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, email_message, "")
            MessageBox.Show("Errors were encountered while Saving " & mreport & "  Please check with the Systems Administrator.  Process Halted.", _
                          "Error encountered while Saving " & mreport, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub


End Class
