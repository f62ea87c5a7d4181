''' <summary>
''' Loads the rate comparison rows for one entry through utilities.sp_entry_verify_rates and flags
''' rows that disagree with the other rows in their entry group. The user then corrects exchange
''' rates one row at a time. Double-clicking a grid row selects it and enables the currency lookup.
''' Picking a currency fills in its rate and enables the update button, which saves the rate for the
''' selected record and patches the shown row. mentrynumber must be set before the form loads,
''' because every procedure call is keyed on it.
''' </summary>
Public Class FormErrorChecker
    Public mentrynumber As Integer = 0
    ''' <summary>
    ''' Record number of the row last double-clicked; btnupdaterate_Click saves the exchange rate
    ''' against it.
    ''' </summary>
    Dim mrecord_number As Integer = 0
    Dim selected_row As DataRow
    Private Sub FormErrorChecker_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Call load_records("STARTUP")
    End Sub

    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Only the "STARTUP" mode binds the currency lookup, so reloads keep the user's current
    ''' currency list and selection.
    ''' </summary>
    Private Sub load_records(ByVal mcurrent_mode As String)

        Dim wait As DevExpress.Utils.WaitDialogForm = New DevExpress.Utils.WaitDialogForm(main.gprograme_name)
        wait.SetCaption("Locating Errors . . .")
        Try
        Dim mentry_group As Integer = 0
        Dim mtemp_exchange_rate As Decimal = 0
        Dim mtemp_package_code As String = ""
        Dim mtemp_suppl_desc As String = ""
        ' Tables(0) holds the rows to check and Tables(1) holds the currencies offered in the
        ' lookup.
        Dim mtable As DataSet = CType(utilities.sp_entry_verify_rates("COMPARE_RATES", mentrynumber, 0, 0, 0, 0, 0, 0, "", "", "", 0), DataSet)
        Me.GridControl1.DataSource = mtable.Tables(0)
        Dim mrow As DataRow
        ' The first row seeds the group baseline; on an empty grid this is Nothing and the
        ' defaults stay.
        mrow = Me.GridView1.GetDataRow(0)
        If mrow IsNot Nothing Then
            mentry_group = mrow("entry_group")
            mtemp_exchange_rate = mrow("exchange_rate")
            mtemp_package_code = mrow("package_code")
            mtemp_suppl_desc = mrow("suppl_desc")
        End If

        If Me.GridView1.RowCount > 0 Then
            ' The baseline resets only when entry_group changes, so rows must arrive ordered by
            ' group. For group 5 with rates 1.2, 1.2, 1.3, only the third row gets
            ' invalid_exchange.
            For i As Integer = 0 To Me.GridView1.RowCount - 1
                mrow = Me.GridView1.GetDataRow(i)
                If mrow("entry_group") = mentry_group Then
                    If mrow("exchange_rate") <> mtemp_exchange_rate Then
                        mrow("invalid_exchange") = "Y"
                        ' AcceptChanges commits the flag so it does not stay a pending edit on the
                        ' row.
                        mrow.AcceptChanges()
                    End If
                    If mrow("package_code") <> mtemp_package_code Then
                        mrow("invalid_package") = "Y"
                        mrow.AcceptChanges()
                    End If
                    If mrow("suppl_desc") <> mtemp_suppl_desc Then
                        mrow("invalid_desc") = "Y"
                        mrow.AcceptChanges()
                    End If
                Else
                    mentry_group = mrow("entry_group")
                    mtemp_exchange_rate = mrow("exchange_rate")
                    mtemp_package_code = mrow("package_code")
                    mtemp_suppl_desc = mrow("suppl_desc")

                End If
                ' A quantity is invalid when suppl_qty is zero while any of the three modes is
                ' "D".
                If (mrow("suppl_qty") = 0 And mrow("calculation_mode") = "D") Or (mrow("suppl_qty") = 0 And mrow("rrd_base_mode") = "D") Or (mrow("suppl_qty") = 0 And mrow("ex_base_mode") = "D") Then mrow("invalid_qty") = "Y" : mrow.AcceptChanges()
            Next
            wait.Close()
        Else
            wait.Close()
            MessageBox.Show("No records found", "Whoops")
        End If
        If mcurrent_mode = "STARTUP" Then
            With Me.lookupcurrencies.Properties
                .DataSource = mtable.Tables(1)
                .DisplayMember = "description"
                .ValueMember = "code"
                .NullText = "Currency"
            End With
        End If

        ' Grouping is applied after binding, and every group is expanded so the flagged rows show.
        Me.GridColumn2.GroupIndex = 0
        GridView1.ExpandAllGroups()
        Catch
            ' Closes the wait dialog before rethrowing so it does not stay open.
            wait.Close()
            Throw
        End Try
    End Sub
    Private Sub btnchange_Click(sender As System.Object, e As System.EventArgs) Handles btnchange.Click
        ' Fetches fresh rows and sends each row's cat_ rates, tariff and mode back as
        ' UPDATE_RATES, then reloads without rebinding currencies.
        Dim mtable As DataSet = CType(utilities.sp_entry_verify_rates("COMPARE_RATES", mentrynumber, 0, 0, 0, 0, 0, 0, "", "", "", 0), DataSet)
        Dim mrow As DataRow
        For Each mrow In mtable.Tables(0).Rows
            With mrow
                utilities.sp_entry_verify_rates("UPDATE_RATES", mentrynumber, .Item("record_number"), .Item("cat_id_rate"), .Item("cat_et_rate"), .Item("cat_gst_rate"), .Item("cat_rrdrate_id"), .Item("cat_excise_rate"), .Item("tariff_no"), .Item("cat_rrd_mode"), "", 0)
            End With
        Next
        load_records("")
    End Sub

    Private Sub GridControl1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridControl1.DoubleClick

        If GridView1.RowCount = 0 Then Exit Sub
        ' The update stays disabled until a currency is chosen for the newly selected row.
        btnupdaterate.Enabled = False
        Dim mfocused_row As DataRow = Me.GridView1.GetDataRow(Me.GridView1.FocusedRowHandle)
        If mfocused_row Is Nothing Then Exit Sub
        selected_row = mfocused_row
        Me.textlinenumber.EditValue = selected_row.Item("line_number")
        mrecord_number = selected_row.Item("record_number")
        Me.lookupcurrencies.Enabled = True
        Me.lookupcurrencies.Focus()

    End Sub

    Private Sub lookupcurrencies_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles lookupcurrencies.EditValueChanged

        Dim mcurrency_row As DataRowView = CType(Me.lookupcurrencies.Properties.GetDataSourceRowByKeyValue(Me.lookupcurrencies.EditValue), DataRowView)
        ' A cleared or unmatched lookup gives Nothing, which disables updating.
        If mcurrency_row Is Nothing Then btnupdaterate.Enabled = False : Exit Sub
        Me.textexchangerate.Text = mcurrency_row.Item("exchange_rate")
        btnupdaterate.Enabled = True

    End Sub

    Private Sub btnupdaterate_Click(sender As System.Object, e As System.EventArgs) Handles btnupdaterate.Click
        Dim msubject As String = ""
        Dim msubject2 As String = "Exchange Rates."
        Try

            utilities.sp_entry_verify_rates("UPDATE_EXCHANGE", mentrynumber, mrecord_number, 0, 0, 0, 0, 0, "", "", Me.lookupcurrencies.EditValue, Me.textexchangerate.EditValue)
            ' The row is looked up again by record_number because a reload may have replaced the
            ' bound table since the double-click. If no row is found, the earlier selected_row is
            ' kept.
            Dim mshown_rows() As DataRow = CType(Me.GridControl1.DataSource, DataTable).Select("record_number = " & mrecord_number)
            If mshown_rows.Length > 0 Then selected_row = mshown_rows(0)
            With selected_row
                .Item("exchange_rate") = Me.textexchangerate.EditValue

            End With
            selected_row.AcceptChanges()

        Catch
            ' On failure, support is emailed and the user is warned, and the shown row keeps its
            ' old rate.
            msubject = ""
            msubject = Err.Description & "Error occurred while Saving " & msubject2 & _
            "  Process attempted by :" & main.musername & "/" & main.gdb_customer & "."

            utilities.alreno_email(main.gsupport_email, "Ce Errors - " & main.gdb_name, msubject, "")
            MessageBox.Show("Errors were encountered while Saving " & msubject2 & "  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving " & msubject2, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End Try

    End Sub

    Private Sub GridView1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridView1.DoubleClick

    End Sub
End Class
