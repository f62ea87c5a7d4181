''' <summary>
''' Maintains the cat_social_extensions records that tie a regime, CPC code and tariff number to a
''' fee, where mcode_type picks whether fees come from cat_fees_additional ("SOCIAL") or
''' cat_fees_admin (any other value, including the empty default). Load fills the fee lookup and the
''' grid. New or a grid double-click puts the form into ADDITION or MODIFY mode through moperation
''' and mrecord_number. Save sends those two fields with the editors to
''' maintain_social_fee_exceptions and rebinds the grid from what it returns. The grid query is
''' built once in Load and stored in sql1_view, so Load must run before any save.
''' </summary>
Public Class FormSocialExemptions
    ''' <summary>
    ''' Holds "ADDITION" or "MODIFY"; maintain_social_fee_exceptions uses it to choose the insert or
    ''' update statement.
    ''' </summary>
    Dim moperation As String = ""
    ''' <summary>
    ''' Key of the record being edited; it is 0 for an addition and is only used in the update's
    ''' where clause.
    ''' </summary>
    Dim mrecord_number As Integer = 0
    Public mcode_type As String = ""
    Dim sql1_view As String = ""
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
    Private Sub FormSocialExemptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each left join matches only for its own code_type, so coalesce takes the description
        ' from the additional-fee table for SOCIAL rows and from the admin table otherwise. The
        ' where clause drops rows whose fee is missing from its table, and the comma join drops
        ' rows whose tariff_code has no cat_tariff_book entry.
        sql1_view = "SELECT e.record_number, e.regime_code, e.cpc_code, e.tariff_code, "
        sql1_view &= "  concat(t.item, ' --', t.description) as tariff_desc,  e.fee_code, coalesce(a.description, m.description) as description, "
        sql1_view &= " e.current_status, e.date_created, code_type FROM  cat_social_extensions e left join cat_fees_additional a on e.fee_code = a.fee_code and e.code_type = 'SOCIAL' left join cat_fees_admin m on e.fee_code = m.fee_code and e.code_type <> 'SOCIAL', cat_tariff_book t"
        sql1_view &= "  where (a.fee_code is not null or m.fee_code is not null) and e.tariff_code = t.tariff_no order by e.record_number desc;"
        Dim ds_results As DataSet
        ' The batch runs three selects, so the DataSet holds Tables(0) additional fees, Tables(1)
        ' admin fees and Tables(2) the grid view, in that order.
        Dim sql01 As String = "select fee_code, description from cat_fees_additional; select fee_code, description from cat_fees_admin; " & sql1_view
        ' Zero-length arrays mean the batch is sent with no parameters.
        Dim marr_parnames(-1) As String, marr_parvalues(-1) As String
        ds_results = generic_dataset(CommandType.Text, sql01, marr_parnames, marr_parvalues)
        labelmode.Text = ""
        If mcode_type = "SOCIAL" Then
            With cbosocialfee.Properties
                .DataSource = ds_results.Tables(0)
                .DisplayMember = "description"
                .ValueMember = "fee_code"
                .NullText = "Social Fee"
                .Columns(0).Caption = "Social Fee"
            End With
        Else
            With cbosocialfee.Properties
                .DataSource = ds_results.Tables(1)
                .DisplayMember = "description"
                .ValueMember = "fee_code"
                .NullText = "Admin Fee"
                .Columns(0).Caption = "Admin Fee"
            End With
        End If
        GridControl1.DataSource = ds_results.Tables(2)
    End Sub
    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        ' Everything below resets the editors for a new record; record number 0 keeps the form
        ' from pointing at an existing row.
        moperation = "ADDITION"
        Dim ds_results As DataSet
        Dim sql01 = ""
        ' Only the fee table for the current mcode_type is reloaded, so its result is always
        ' Tables(0).
        If mcode_type = "SOCIAL" Then
            sql01 = "select fee_code, description from cat_fees_additional"
        Else
            sql01 = "select fee_code, description from cat_fees_admin; "
        End If
        Dim marr_parnames(-1) As String, marr_parvalues(-1) As String
        ds_results = generic_dataset(CommandType.Text, sql01, marr_parnames, marr_parvalues)

        With cbosocialfee.Properties
            .DataSource = ds_results.Tables(0)
            .DisplayMember = "description"
            .ValueMember = "fee_code"
            If mcode_type = "SOCIAL" Then
                .NullText = "Social Fee"
                .Columns(0).Caption = "Social Fee"
            Else
                .NullText = "Admin Fee"
                .Columns(0).Caption = "Admin Fee"
            End If
        End With
        ' The new record takes its code type from the form's mode, not from any grid row.
        textcodetype.Text = mcode_type
        labelmode.Text = moperation
        textexceptionid.Text = ""
        checkactive.Checked = True
        mrecord_number = 0
        labelmode.Text = moperation
        checkactive.Checked = True
        ' The tariff picker opens modally, and Dispose runs only after the user closes it.
        Dim newform = New frmTariff
        newform.mmode = "EXCEPTION"
        GroupControl1.Enabled = True
        btnsave.Enabled = True
        newform.WindowState = FormWindowState.Normal
        newform.StartPosition = FormStartPosition.CenterParent
        Me.AddOwnedForm(newform)
        newform.ShowDialog()
        newform.Dispose()
    End Sub
    ''' <summary>
    ''' Opens the same tariff dialog as New, without resetting the mode or the editors.
    ''' </summary>
    Private Sub btntariff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntariff.Click
        Dim newform = New frmTariff
        newform.mmode = "EXCEPTION"
        newform.WindowState = FormWindowState.Normal
        newform.StartPosition = FormStartPosition.CenterParent
        Me.AddOwnedForm(newform)
        newform.ShowDialog()
        newform.Dispose()
    End Sub
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        ' The validation provider's rules on the editors must pass before anything is written.
        If Not DxValidationProvider1.Validate() Then
            MessageBox.Show("Please Correct the errors highlighted by the red dot.", "Missing Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try
            ' The returned DataSet's first table is the refreshed grid view, because the insert or
            ' update ahead of it yields no result set. The active check becomes "Y" or "N".
            GridControl1.DataSource = maintain_social_fee_exceptions(moperation, textregime.Text, textcpccode.Text, texttariffnumber.Text, IIf(checkactive.Checked, "Y", "N"), cbosocialfee.EditValue, mrecord_number, textcodetype.Text).Tables(0)
            ' Save stays disabled until New or a grid double-click enables it again, so one
            ' addition is not inserted twice by repeated clicks.
            btnsave.Enabled = False
            MessageBox.Show("Record has been Saved/Updated.", "Social Fee Exception Feature.", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Err.Description carries the same message as ex; the save button stays enabled so the
            ' user can retry.
            MessageBox.Show(Err.Description, "Error Saving Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End Try
    End Sub
    Private Function maintain_social_fee_exceptions(ByVal moperation As String, ByVal mregime As String, ByVal mcpc As String, ByVal mtariffnumber As String, ByVal mstatus As String, ByVal mfee_code As String, ByVal mrecord_number As Integer, ByVal mcode_type As String) As DataSet
        Dim ds_results As DataSet
        Dim sql01 As String = ""
        ' For any other moperation value no write statement is added, and only the view query
        ' runs.
        Select Case moperation
            Case "ADDITION"
                sql01 = "insert into cat_social_extensions (regime_code, cpc_code, tariff_code, fee_code, current_status, date_created, code_type) values"
                sql01 &= "(@mregime, @mcpc, @mtariffnumber, @mfee_code, @mstatus, curdate(), @mcode_type); "
            Case "MODIFY"
                ' A modify changes tariff, fee, status and code type only; regime and CPC code
                ' keep their stored values.
                sql01 = "update cat_social_extensions set tariff_code = @mtariffnumber, fee_code = @mfee_code, current_status = @mstatus, code_type = @mcode_type "
                sql01 &= " where record_number = @mrecord_number; "
        End Select
        ' The view query is appended so one round trip both writes the record and returns the
        ' refreshed list.
        sql01 &= sql1_view

        ' Names and values are paired by index; both arrays have eight entries, indices 0 to 7.
        Dim marr_parnames(7) As String
        marr_parnames(0) = "@moperation"
        marr_parnames(1) = "@mregime"
        marr_parnames(2) = "@mcpc"
        marr_parnames(3) = "@mtariffnumber"
        marr_parnames(4) = "@mfee_code"
        marr_parnames(5) = "@mstatus"
        marr_parnames(6) = "@mrecord_number"
        marr_parnames(7) = "@mcode_type"

        Dim marr_parvalue(7) As String
        marr_parvalue(0) = moperation
        marr_parvalue(1) = mregime
        marr_parvalue(2) = mcpc
        marr_parvalue(3) = mtariffnumber
        marr_parvalue(4) = mfee_code
        marr_parvalue(5) = mstatus
        ' The integer record number is stored as its string form in the String array.
        marr_parvalue(6) = mrecord_number
        marr_parvalue(7) = mcode_type

        ds_results = generic_dataset(CommandType.Text, sql01, marr_parnames, marr_parvalue)
        Return ds_results
    End Function
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        Dim sql01 As String = ""
        ' The record comes from the focused row, so a double-click acts on whichever row has
        ' focus.
        Dim objrow As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        If objrow Is Nothing Then Exit Sub
        labelmode.Text = "MODIFY"
        moperation = "MODIFY"
        With objrow
            ' The row's own code_type, not the form's mcode_type, chooses which fee list fills the
            ' lookup.
            If objrow("code_type") = "SOCIAL" Then
                sql01 = "select fee_code, description from cat_fees_additional;"
            Else
                sql01 = "select fee_code, description from cat_fees_admin; "
            End If
            ' The second select reloads the record by key, so the editors show stored values
            ' rather than the grid's joined columns.
            sql01 &= " select * from cat_social_extensions where record_number = @mrecord_number"
            Dim marr_parnames(0) As String
            marr_parnames(0) = "@mrecord_number"
            Dim marr_parvalue(0) As String
            marr_parvalue(0) = objrow("record_number")
            Dim ds_results As DataSet
            ds_results = generic_dataset(CommandType.Text, sql01, marr_parnames, marr_parvalue)

            With cbosocialfee.Properties
                .DataSource = ds_results.Tables(0)
                .DisplayMember = "description"
                .ValueMember = "fee_code"
                If objrow("code_type") = "SOCIAL" Then
                    .NullText = "Social Fee"
                    .Columns(0).Caption = "Social Fee"
                Else
                    .NullText = "Admin Fee"
                    .Columns(0).Caption = "Admin Fee"
                End If
            End With
            ' Rows(0) expects the record to still exist.
            With ds_results.Tables(1).Rows(0)
                ' Keeping the key here is what lets the later save update this row.
                mrecord_number = .Item("record_number")
                textexceptionid.Text = .Item("record_number")
                textregime.Text = .Item("regime_code")
                textcpccode.Text = .Item("cpc_code")
                texttariffnumber.Text = .Item("tariff_code")
                textcodetype.Text = .Item("code_type")
                cbosocialfee.EditValue = .Item("fee_code")
                ' Only a status of "Y" checks the box; any other stored value leaves it cleared.
                checkactive.Checked = IIf(.Item("current_status") = "Y", True, False)
            End With
            GroupControl1.Enabled = True
            btnsave.Enabled = True
            btntariff.Focus()

        End With
    End Sub
End Class
