' Builds customer bills from selected entries, issues them, and lists, reloads and prints them.
' load_billing_controls fills the lookups from one startup data set, keeps the company details
' used on printed invoices, and creates a fresh in-memory line table dt. A bill is built in order:
' btnnew resets the screen and opens the entries panel, and btncontinue derives the client and
' header through check_selection. btnsave_Click and RepositoryDelete_Click add and remove lines in
' dt. btnissue_Click re-runs check_selection, sends the header and dt, flags each selected entry
' with the returned bill number, and resets through load_billing_controls. print_invoice reads a
' stored bill back into the xtraBilling report, and the display grid reloads or reprints existing
' bills.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Repository

Partial Public Class FormBills
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Set by check_selection when the user answers No to the mixed-importer prompt, and reset to
    ''' False at the start of every call; btnissue_Click reads it right after calling
    ''' check_selection to stop the issue.
    ''' </summary>
    Private mselection_declined As Boolean = False

    ''' <summary>
    ''' Besides filling the lookups, this replaces dt with a new empty line table and empties ds, so
    ''' the next btnsave_Click attaches the new table; btnissue_Click calls it again after each
    ''' issued bill to start clean.
    ''' </summary>
    Private Sub load_billing_controls()
        Dim dsx As DataSet
        Dim drx As DataRow
        'included for the Amount_Rate controller.
        dsx = sp_data_entryheader("BILLING_STARTUP", 0, _
                                            "", "", "", "", "", "", "", "", _
                                            "", "", "", "", "", "", "", "", "", "", _
                                            Date.Today, Date.Today, Date.Today, "", "", _
                                            Date.Today, "", "", "", 0, "", "", _
                                            "", "", "", Date.Today, "", "", "", 0, _
                                            "", 0, "", "", 2, "", Date.Today, "", _
                                            Date.Today, "", "", "", "", 0, 0, 0, 0)

        ' The startup set is read by position: table 0 feeds the main search grid, table 1 the
        ' payment terms, table 2 both the item lookup and the grid's item editor, and the first
        ' row of table 3 the company details, so table 3 must hold at least one row.
        mainsearchcontrolgrid.DataSource = dsx.Tables(0)
        With lookuppaymentterms.Properties
            .DataSource = dsx.Tables(1)
            .DisplayMember = "description"
            .ValueMember = "code"
            .NullText = "Select Payment terms"
        End With
        With lookupitems.Properties
            .DataSource = dsx.Tables(2)
            .DisplayMember = "description"
            .ValueMember = "code"
            .NullText = "Select Item from list"
        End With
        With RepositoryItemtype
            .DataSource = dsx.Tables(2)
            .DisplayMember = "description"
            .ValueMember = "code"
            .NullText = "Select Item from list"
        End With

        'configure Customer data
        drx = dsx.Tables(3).Rows(0)
        mcompany_name = drx("customername")
        mcompany_phone = "Tel:" & drx("officetelephone") & "     Cell:" & drx("cellular")
        mcompany_address = drx("businessaddress") & ", " & drx("city")
        ' Appending an empty string lets a null email become text rather than a null value.
        mcompany_email = drx("emailaddress") & ""
        drx = Nothing
        'Creating the bill structure (Line number, quantity, item_code, amount, comments, activity, extentedd).
        dt = New DataTable
        ds.Tables.Clear()
        lin_column = New DataColumn("line_number", Type.GetType("System.Int32"))
        qty_Column = New DataColumn("quantity", Type.GetType("System.Int32"))
        itm_Column = New DataColumn("item_code", Type.GetType("System.String"))
        chg_column = New DataColumn("amount", Type.GetType("System.Decimal"))
        com_column = New DataColumn("comments", Type.GetType("System.String"))
        act_column = New DataColumn("activity", Type.GetType("System.String"))
        ext_column = New DataColumn("extended", Type.GetType("System.Decimal"))
        dt.Columns.Add(lin_column)
        dt.Columns.Add(qty_Column)
        dt.Columns.Add(itm_Column)
        dt.Columns.Add(chg_column)
        dt.Columns.Add(com_column)
        dt.Columns.Add(act_column)
        dt.Columns.Add(ext_column)

        ' The bill list range defaults to the last 90 days up to today and is read by
        ' btndisplay_Click.
        datestarting.EditValue = Date.Today.AddDays(-90)
        dateending.EditValue = Date.Today
    End Sub
    ''' <summary>
    ''' Unlocks line entry, hides the entries panel and locks the client text; when the
    ''' mixed-importer prompt is declined, check_selection returns before touching the header
    ''' fields.
    ''' </summary>
    Private Sub btncontinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncontinue.Click
        'allow the user to select the items (entries to add to the database validating the selection.
        PanelControl1.Enabled = True
        EntriesPanel.HideSliding()
        btnissue.Enabled = True
        textclient.Properties.ReadOnly = True
        btnsave.Enabled = True

        textquantity.EditValue = 1
        textquantity.Focus()
        check_selection()
    End Sub
    ''' <summary>
    ''' Walks every data row of GridView2 whose selected cell is "Y", counting entries, joining
    ''' entry numbers, summing items and settling one client. For example, entries 101 (importer A,
    ''' 3 items) and 102 (importer A, 2 items) give 2 entries, "101, 102", 5 lines and client A; if
    ''' 102 belonged to importer B the client becomes "VARIOUS IMPORTERS" and the importer code is
    ''' emptied.
    ''' </summary>
    Private Sub check_selection()
        Dim mselected As String
        Dim counter As Integer = 0
        Dim mrecord_entries As String
        Dim mtotal_lines As Integer = 0
        Dim item As String
        Dim dsz As DataTable
        'initializing variables
        mselected = ""
        mrecord_entries = ""
        mselection_declined = False

        For k = 0 To GridView2.DataRowCount - 1
            item = GridView2.GetRowCellValue(k, GridView2.Columns("selected"))
            If item = "Y" Then
                counter += 1
                ' The first selected entry starts the list and later ones are appended after ", ".
                If counter > 1 Then
                    mrecord_entries = (mrecord_entries) + ", " & GridView2.GetRowCellValue(k, GridView2.Columns("entry_no"))
                Else
                    mrecord_entries = GridView2.GetRowCellValue(k, GridView2.Columns("entry_no"))
                End If
                mtotal_lines += GridView2.GetRowCellValue(k, GridView2.Columns("items"))
                If mselected = "" Then
                    mselected = GridView2.GetRowCellValue(k, GridView2.Columns("importer"))
                    mimporter_code = GridView2.GetRowCellValue(k, GridView2.Columns("importer_code"))
                Else
                    ' Once the client is "VARIOUS IMPORTERS" it stays so; later rows change
                    ' neither the client nor the importer code.
                    If mselected <> "VARIOUS IMPORTERS" Then
                        If mselected <> GridView2.GetRowCellValue(k, GridView2.Columns("importer")) Then
                            mselected = "VARIOUS IMPORTERS"
                            mimporter_code = ""
                        Else
                            mselected = GridView2.GetRowCellValue(k, GridView2.Columns("importer"))
                            mimporter_code = GridView2.GetRowCellValue(k, GridView2.Columns("importer_code"))
                        End If
                    End If
                End If
            End If
        Next
        ' For mixed importers the address lookup is skipped, so an accepted mix keeps whatever
        ' address and telephone text was already shown.
        If mselected = "VARIOUS IMPORTERS" Then
            If MessageBox.Show("You are combining different importers on this invoice.  Do you want to proceed?", "Different importers selected.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                mselection_declined = True
                Return
            End If
        Else
            '  filtering the addres and telephone (include email also).
            dsz = sp_view_data_bills("IMPORTER_DATA", 0, mimporter_code, "", 0, 0, 0, "", 0, "", "", "", "", "", 0, Date.Today, Date.Today).Tables(0)

            ' Only the first returned row is used; with no rows the address and telephone keep
            ' their previous text.
            If dsz.Rows.Count > 0 Then
                textaddress.Text = dsz.Rows(0).Item("street") & ", " & dsz.Rows(0).Item("city") & ", " & dsz.Rows(0).Item("district")
                texttelephone.Text = dsz.Rows(0).Item("phone") & " / " & dsz.Rows(0).Item("email") & ""
            End If
        End If
        textinvoicedate.EditValue = Date.Today
        textclient.EditValue = mselected
        textcreatedby.EditValue = musername
        textentrycount.EditValue = counter
        textlinecount.EditValue = mtotal_lines
        ' No space follows the colon, so two entries give "Entries Included:101, 102".
        textheadercomments.EditValue = "Entries Included:" & mrecord_entries

    End Sub
    ''' <summary>
    ''' The prompt appears only when a nonzero invoice number is loaded; answering No keeps the
    ''' current invoice and just reopens the entries panel.
    ''' </summary>
    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        If textinvoice.EditValue <> 0 Then
            If MessageBox.Show("Do you want to create a new Invoice?", "New Invoice Prompt", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                EntriesPanel.Show()
                Return
            End If
        End If
        textmode.EditValue = "ADDITION"
        moperation = "ADDITION"
        lookuppaymentterms.EditValue = "28"
        init_screen(0)

        btncostitems.Enabled = True
        btncontinue.Enabled = True
        btnprint.Enabled = False
        btnvoid.Enabled = False
        EntriesPanel.Show()
    End Sub
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Validation runs first, so nothing is added while a required field is missing.
    ''' </summary>
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        If DxValidationProvider1.Validate() = False Then
            MessageBox.Show("Please correct the errors indicated (Missing info.)", "Missing/Invalid Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Try
            'Adding lines to the Data table.
            dr = dt.NewRow()
            ' The new line number follows the grid's row count, for example 4 when three lines
            ' exist; this holds because RepositoryDelete_Click renumbers from 1 after each
            ' removal.
            mcounter = GridView3.RowCount + 1
            dr("line_number") = mcounter
            dr("quantity") = textquantity.EditValue
            dr("item_code") = lookupitems.EditValue
            dr("amount") = textcharges.EditValue
            dr("comments") = textcomments.Text
            ' For example quantity 2 at 15.50 gives an extended value of 31.00.
            dr("extended") = CDec(textquantity.EditValue) * textcharges.EditValue
            dr("activity") = "Delete item"
            dt.Rows.Add(dr)
            ' The line table is attached to ds once per bill (load_billing_controls empties ds);
            ' after that ds.Tables(0) is the same table as dt.
            If ds.Tables.Count = 0 Then
                ds.Tables.Add(dt)
            End If
            GridControl2.DataSource = ds.Tables(0)

            textquantity.EditValue = 1
            lookupitems.EditValue = ""
            textcharges.EditValue = 0.0
            textcomments.EditValue = ""
            ' In this file only btncontinue_Click re-enables the entry panel, so each further line
            ' goes through it again.
            PanelControl1.Enabled = False

        Catch
            ' Failures are emailed to the support address through alreno_email with the user and
            ' database names, then reported to the user.
            merror_message = Err.Description & "Error occurred while Saving Item (Customer Invoicing Manager).  Process attempted by :" & musername & "/" & gdb_customer & "."
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while Saving Item.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving Item.", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the fee_amount of the chosen item's row into the charge box; when the value is
    ''' cleared, as btnsave_Click does, no row matches and the charge is left alone.
    ''' </summary>
    Private Sub lookupitems_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lookupitems.EditValueChanged
        Dim itemRowView As DataRowView = lookupitems.Properties.GetDataSourceRowByKeyValue(lookupitems.EditValue)

        If itemRowView Is Nothing Then
            Return
        End If
        textcharges.EditValue = itemRowView.Item("fee_amount")
        textcharges.Focus()
    End Sub
    Private Sub RepositoryDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryDelete.Click
        Dim dtx As DataTable
        Dim line_selected As Int32
        If MessageBox.Show("Confirm the removal of this item", "Invoice Item Removal", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Return
        End If
        Dim drz As DataRow = GridView3.GetDataRow(GridView3.FocusedRowHandle)
        line_selected = drz.Item("line_number")
        dtx = dt.Copy
        mcounter = 0

        dt.Clear()
        For Each drow As DataRow In dtx.Rows
            If drow.Item("line_number") <> line_selected Then
                'NOW CAPTURE THE ITEMS within the dr datarow (add them to new object) .
                dr = dt.NewRow()
                mcounter = mcounter + 1
                dr("line_number") = mcounter
                dr("quantity") = drow.Item("quantity")
                dr("item_code") = drow.Item("item_code")
                dr("amount") = drow.Item("amount")
                dr("comments") = drow.Item("comments")
                dr("extended") = drow.Item("extended")
                dr("activity") = "Delete item"
                dt.Rows.Add(dr)
            End If
        Next
        If ds.Tables.Count > 0 Then
            GridControl2.DataSource = ds.Tables(0)
        End If
    End Sub
    ''' <summary>
    ''' An invoice needs at least one line in GridView3.
    ''' </summary>
    Private Sub btnissue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnissue.Click
        Dim mbill As Integer
        Dim i As Integer
        If GridView3.RowCount = 0 Then
            MessageBox.Show("Invoice cannot be created without the line items.  Please attach and retry", "Missing Items", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        ' Rebuilds the client, entry list and line count from the current selection so the header
        ' sent with the invoice matches the entries flagged below; answering No to the
        ' mixed-importer prompt stops the issue.
        check_selection()
        If mselection_declined Then
            Return
        End If

        If MessageBox.Show("Please confirm that you want to create this invoice.", "Issue Invoice", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Return
        End If
        Try
            mbill = sp_issue_data_bills(moperation, 0, lookuppaymentterms.EditValue, textclient.EditValue, _
                                      0.0, textlinecount.EditValue, dt, 0, "", 0, "", textaddress.Text, texttelephone.Text, textheadercomments.Text, 0)

            ' sp_issue_data_bills returns the new bill number, which is shown here and later used
            ' by btnprint_Click.
            textinvoice.EditValue = mbill

            ' Each entry still selected in GridView2 is flagged with FLAG_RECORD against the new
            ' bill number.
            For i = 0 To GridView2.DataRowCount - 1
                If GridView2.GetRowCellValue(i, GridView2.Columns("selected")) = "Y" Then
                    sp_view_data_bills("FLAG_RECORD", mbill, "", "", 0, GridView2.GetRowCellValue(i, GridView2.Columns("entry_no")), 0, "", 0, "", "", "", "", "", 0, Date.Today, Date.Today)
                End If
            Next
            ' Performing the  datatable clear and reload.
            load_billing_controls()
            ' The bill and flags are already written at this point, so declining to print leaves
            ' the invoice issued; an error raised by print_invoice here is reported with the
            ' Creating Bill message.
            btnprint.Enabled = True
            If MessageBox.Show("The Invoice has been Created.  Print it now?", "Invoice Printing Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Return
            End If
            print_invoice(mbill)

        Catch
            merror_message = Err.Description & "Error occurred while Creating Bill (Customer Invoicing Manager).  Process attempted by :" & musername & "/" & gdb_customer & "."
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while Creating Bill.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while creating Bill.", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End Try

    End Sub
    ''' <summary>
    ''' Prints whatever invoice number is currently shown in textinvoice.
    ''' </summary>
    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click

        'This event is enabled ONLY for unvoided bills (printing).
        Try
            print_invoice(textinvoice.EditValue)
        Catch
            merror_message = Err.Description & "Error occurred while Printing Bill (Customer Invoicing Manager).  Process attempted by :" & musername & "/" & gdb_customer & "."
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while Printing Bill.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Printing Bill.", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    ''' <summary>
    ''' GET_VIEW returns three tables: table 0 holds the lines bound to the report, the first row of
    ''' table 1 the GST and grand total, and the first row of table 2 the GST rate. The company
    ''' phone, address, email and logo come from the fields set in load_billing_controls, while the
    ''' printed name comes from gcustomerName.
    ''' </summary>
    Private Sub print_invoice(ByVal mselected_invoice As Integer)
        Dim dsx As DataSet
        Dim billreport As xtraBilling
        dsx = sp_view_data_bills("GET_VIEW", mselected_invoice, "", "", 0, 0, 0, "", 0, "", "", "", "", "", 0, Date.Today, Date.Today)
        billreport = New xtraBilling
        billreport.XrPictureBox1.Image = mcompany_logo
        billreport.xrcustomername.Text = gcustomerName
        billreport.xrcustomerphone.Text = mcompany_phone
        billreport.xrcustomeraddress.Text = mcompany_address
        billreport.xrcustomeremail.Text = mcompany_email

        billreport.DataSource = dsx.Tables(0)

        ' FormatCurrency formats the totals with the current culture's currency settings.
        billreport.xrtotalgst.Text = FormatCurrency(dsx.Tables(1).Rows(0).Item("gst_taxes"))
        billreport.xrgrandtotal.Text = FormatCurrency(dsx.Tables(1).Rows(0).Item("grand_total"))
        ' The label changes to "TAX INVOICE" only when the rate is above zero; otherwise the
        ' report's own text stays.
        If dsx.Tables(2).Rows(0).Item("gst_rate") > 0 Then
            billreport.xrinvoicetype.Text = "TAX INVOICE"
        End If
        billreport.ShowPreviewDialog()
    End Sub
    ''' <summary>
    ''' Lists bills between the two chosen dates using the DISPLAY_LIST query.
    ''' </summary>
    Private Sub btndisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndisplay.Click
        'load the results into the gridview.
        GridControl3.DataSource = sp_view_data_bills("DISPLAY_LIST", 0, "", "", 0, 0, 0, "", 0, "", "", "", "", "", 0, datestarting.EditValue, dateending.EditValue).Tables(0)
    End Sub
    ''' <summary>
    ''' Rows whose status is not ACTIVE are ignored without a message.
    ''' </summary>
    Private Sub RepositoryActivity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryActivity.Click
        'Re-print the selected invoice when its current status is active.
        'get the selected row.
        Dim drz As DataRow = GridView4.GetDataRow(GridView4.FocusedRowHandle)
        If drz.Item("current_status") = "ACTIVE" Then
            print_invoice(drz.Item("bill_no"))
        End If
    End Sub

    ''' <summary>
    ''' Loads the double-clicked bill into the screen; an empty list is skipped because there is no
    ''' focused row to read.
    ''' </summary>
    Private Sub GridControl3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl3.DoubleClick
        If GridView4.RowCount = 0 Then
            Return
        End If
        Dim drz As DataRow = GridView4.GetDataRow(GridView4.FocusedRowHandle)
        mselected_invoice = drz.Item("bill_no")
        init_screen(mselected_invoice)
        ' Issue is disabled in both branches, so a loaded bill can't be issued again from here;
        ' only ACTIVE bills can be voided or printed.
        If drz.Item("current_status") = "ACTIVE" Then
            btnvoid.Enabled = True
            btnissue.Enabled = False
            btnprint.Enabled = True
            textmode.EditValue = "MODIFY"
        Else
            btnvoid.Enabled = False
            btnissue.Enabled = False
            btnprint.Enabled = False
            textmode.EditValue = "VOIDED"
        End If
        EntriesPanel.HideImmediately()
    End Sub
End Class
