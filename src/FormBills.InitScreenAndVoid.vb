' Loads a bill into the form's header fields and entry grid, voids the selected bill, and collects
' ticked cost sheet entries into a per-user temporary area before opening FormPreviousCost as an
' owned dialog. Every database action goes through sp_view_data_bills, with the first argument
' selecting the action and the unused parameters passed as blanks, zeros and today's date.
' Failures while voiding or gathering costs are emailed to the support address and shown in a
' message box instead of being raised.
Partial Public Class FormBills
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub init_screen(ByVal mbill_no As Integer)
        Dim ds As DataSet
        '
        '   Get invoice header and entries for this invoice
        '
        ds = sp_view_data_bills("SELECTED", mbill_no, "", "", 0, 0, 0, "", 0, "", "", "", "", "", 0, Today, Today)
        ' The SELECTED result is read as three tables: the header, the entry count and the entry
        ' lines. With no tables at all, both the screen and the grid are left unchanged.
        If ds.Tables.Count = 0 Then Exit Sub
        ' When there is no header row the fields are reset to defaults, but the grid below is
        ' still bound to the third table.
        If ds.Tables(0).Rows.Count = 0 Then
            textinvoice.Text = 0
            textinvoicedate.EditValue = Now
            textcreatedby.EditValue = ""
            textinvoicetotal.EditValue = 0
            textlinecount.EditValue = 0
            lookuppaymentterms.EditValue = 0
            textheadercomments.EditValue = 0
            textentrycount.EditValue = 0
        Else
            Dim drow As DataRow
            drow = ds.Tables(0).Rows(0)
            textinvoice.Text = drow.Item("bill_no")
            textinvoicedate.EditValue = drow.Item("date_created")
            textcreatedby.EditValue = drow.Item("created_by")
            ' The total shown includes tax, so an invoice_total of 100 with gst_taxes of 5
            ' displays 105.
            textinvoicetotal.EditValue = drow.Item("invoice_total") + drow.Item("gst_taxes")
            textlinecount.EditValue = drow.Item("line_count")
            lookuppaymentterms.EditValue = drow.Item("payment_terms")
            textheadercomments.EditValue = drow.Item("comments")
            drow = Nothing

            Dim drowb As DataRow
            ' This assumes the count table has a row whenever a header row was found; otherwise
            ' Rows(0) throws.
            drowb = ds.Tables(1).Rows(0)
            textentrycount.EditValue = drowb.Item("entries")
            drowb = Nothing
        End If

        ' Both branches reach this line, so the result must hold at least three tables once any
        ' table is returned.
        GridControl2.DataSource = ds.Tables(2)
    End Sub

    Private Sub btnvoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnvoid.Click
        'CONFIRM VOIDING.

        'VOID BILL.

        'RESET GRID WITH BILLS.

        If MessageBox.Show("Please confirm the voiding of the selected bill", "Void Confirmation.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        Try
            ' mselected_invoice goes through CInt, so it must hold a whole-number value before the
            ' void is sent.
            sp_view_data_bills("VOID_BILL", CInt(mselected_invoice), "", "", 0, 0, 0, "", 0, "", "", "", "", "", 0, Today, Today)
            ' The list is reloaded for the dates currently in datestarting and dateending so the
            ' voided bill shows its new state.
            GridControl3.DataSource = sp_view_data_bills("DISPLAY_LIST", 0, "", "", 0, 0, 0, "", 0, "", "", "", "", "", 0, datestarting.EditValue, dateending.EditValue).Tables(0)
            MessageBox.Show("Selected Invoice has been Voided", "Voiding Invoice", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' These buttons are disabled only after a successful void; on failure they stay
            ' enabled.
            btnvoid.Enabled = False
            btnprint.Enabled = False
        Catch
            merror_message = Err.Description & "Error occurred while Voiding Bill (Customer Invoicing Manager).  Process attempted by :" & musername & "/" & gdb_customer & "."
            Call alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while Voiding Bill.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Voiding Bill.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btncostitems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncostitems.Click
        Dim mvalue As String
        Dim mbill_no As Integer
        Dim dt As DataTable
        Dim frm_previouscost As FormPreviousCost
        Dim k As Integer

        mvalue = ""
        mbill_no = 0

        Try
            ' Clears this user's temporary entries so that only the rows ticked now are costed.
            Call sp_view_data_bills("CLEAN_TEMP", 0, "", "", 0, 0, 0, "", 0, "", musername, "", "", "", 0, Today, Today)
            '
            '   Identify all selected items (cost sheet entries and place into the temp entries area.
            '
            For k = 0 To GridView2.DataRowCount - 1
                mvalue = GridView2.GetRowCellValue(k, GridView2.Columns("selected"))
                If mvalue = "Y" Then
                    ' mbill_no ends up holding the entry_no of the last ticked row, or stays 0 if
                    ' no row is ticked, and that value is what PREVIOUS_COST receives.
                    mbill_no = GridView2.GetRowCellValue(k, GridView2.Columns("entry_no"))
                    Call sp_view_data_bills("ADDITION_TEMP", mbill_no, "", "", 0, 0, 0, "", 0, "", musername, "", "", "", 0, Today, Today)
                End If
            Next k
            '
            '   Assemble data for previous cost screen.
            '
            dt = sp_view_data_bills("PREVIOUS_COST", mbill_no, "", "", 0, 0, 0, "", 0, "", musername, "", "", "", 0, Today, Today).Tables(0)
            If dt.Rows.Count = 0 Then
                MessageBox.Show("No Previous Costings found for the selected entries.", "Previous Cost", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            frm_previouscost = New FormPreviousCost
            frm_previouscost.GridControl1.DataSource = dt
            ' Owning the dialog lets FormPreviousCost write back to this form through Owner.
            Me.AddOwnedForm(frm_previouscost)
            ' Seeding the counter with the grid's row count makes the new line numbers follow the
            ' existing ones.
            frm_previouscost.mcounter = GridView3.RowCount
            frm_previouscost.ShowDialog()
            ' ShowDialog blocks until the dialog closes, so its changes are already applied before
            ' it is removed and disposed.
            Me.RemoveOwnedForm(frm_previouscost)
            frm_previouscost.Dispose()
        Catch
            merror_message = Err.Description & "Error occurred while Adding Cost Sheet Items (Customer Invoicing Manager).  Process attempted by :" & musername & "/" & gdb_customer & "."
            Call alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while Adding Cost Sheet Items.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while adding cost sheet items.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnhide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhide.Click
        EntriesPanel.HideImmediately()
    End Sub

    Private Sub btnhidehistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhidehistory.Click
        BillHistoryPanel.HideImmediately()
    End Sub
End Class
