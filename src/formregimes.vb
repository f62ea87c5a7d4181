' Maintains customs regime records on a grid-and-form screen, with every database call going
' through the stored procedure sp_cat_regimes via manage_regimes. On load the grid is filled by a
' "SELECTION" call. New or a grid double-click sets the pending operation to "ADDITION" or
' "MODIFY" and fills the edit fields. Save sends that operation with the field values and rebinds
' the grid to the first returned table. If saving fails, the error is emailed to the support
' address and a message box is shown.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Public Class formregimes
    ''' <summary>
    ''' Pending operation for Save, set only by btnnew_Click ("ADDITION") or
    ''' GridControl1_DoubleClick ("MODIFY"); it starts empty.
    ''' </summary>
    Dim moperation As String = ""
    Dim merror_message As String = ""
    ''' <summary>
    ''' When "SOCIAL", double-clicking a row closes the form instead of loading the row for editing.
    ''' </summary>
    Public mregime_caller As String = ""
    Private Sub formregimes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GridControl1.DataSource = manage_regimes("SELECTION", "", "", "", "", "", "", "", musername, "N").Tables(0)
    End Sub
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        If Me.DxValidationProvider1.Validate = False Then
            MessageBox.Show("Please correct the highlighted error and retry.", "Error encountered while Saving Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try
            ' Checkbox states become "Y"/"N" flags in the order manage_regimes expects. Save is
            ' disabled after a successful call, so the same operation can't be resent until New or
            ' a double-click enables it again.
            GridControl1.DataSource = manage_regimes(moperation, textregime.Text, textdescription.Text, textdefaultcpc.Text, IIf(checkzeroout.Checked = True, "Y", "N"), IIf(checkapplyadmin.Checked = True, "Y", "N"), IIf(checkduedate.Checked = True, "Y", "N"), IIf(checkbond.Checked = True, "Y", "N"), musername, IIf(CheckSocialFee.Checked = True, "Y", "N")).Tables(0)
            btnsave.Enabled = False
        Catch
            ' The message combines the runtime error text with the user and customer, so support
            ' can tell who hit the failure.
            merror_message = Err.Description & "Error occurred while Saving Customs Regime.  Process attempted by :" & musername & "/" & gdb_customer & "."
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while Saving Customs Regime.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving Customs Regime.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
    Private Function manage_regimes(ByVal moperation As String, ByVal mcode As String, ByVal mdescription As String, ByVal mdefault_cpc_code As String, ByVal mzero_out As String, _
                                       ByVal madmin_fee As String, ByVal mdue_date As String, ByVal mbond As String, ByVal mperformed_by As String, ByVal msocial_fee As String) As DataSet
        Dim dsregimes As New DataSet
        ' mfields and mvalues are parallel arrays, so name i pairs with value i; both must keep
        ' the same order and length of ten.
        Dim mfields As String() = New String() {"moperation", "mcode", "mdescription", "mdefault_cpc_code", "mzero_out", "madmin_fee", "mdue_date", "mbond", "mperformed_by", "msocial_fee"}
        Dim mvalues As String() = New String() {moperation, mcode, mdescription, mdefault_cpc_code, mzero_out, madmin_fee, mdue_date, mbond, mperformed_by, msocial_fee}
        dsregimes = generic_dataset(CommandType.StoredProcedure, "sp_cat_regimes", mfields, mvalues)
        Return dsregimes
    End Function
    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Dim drcurrent_row As DataRow
        ' An empty grid has no focused row to read.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        drcurrent_row = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        If mregime_caller = "SOCIAL" Then
            Me.Close()
            Exit Sub
        End If
        With drcurrent_row
            textregime.Text = drcurrent_row.Item("code")
            textdescription.Text = drcurrent_row.Item("description")
            textdefaultcpc.Text = drcurrent_row.Item("default_cpc_code")
            ' Each flag is checked only when the column equals "Y"; any other value, such as "N",
            ' leaves it unchecked.
            checkapplyadmin.Checked = IIf(drcurrent_row.Item("adminfee") = "Y", True, False)
            checkzeroout.Checked = IIf(drcurrent_row.Item("set_to_zero") = "Y", True, False)
            checkduedate.Checked = IIf(drcurrent_row.Item("requires_duedate") = "Y", True, False)
            checkbond.Checked = IIf(drcurrent_row.Item("bond") = "Y", True, False)
            CheckSocialFee.Checked = IIf(drcurrent_row.Item("social_fee") = "Y", True, False)
        End With
        ' The regime code cannot be changed while modifying; btnnew_Click enables it again for
        ' additions.
        textregime.Enabled = False
        btnsave.Enabled = True
        moperation = "MODIFY"
        DockPanel1.HideImmediately()
    End Sub

    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        ' All fields and flags are cleared so a new regime starts with no values from a previously
        ' selected row.
        moperation = "ADDITION"
        textregime.Text = ""
        textdescription.Text = ""
        textdefaultcpc.Text = ""
        btnsave.Enabled = True
        textregime.Enabled = True
        checkzeroout.Checked = False
        checkapplyadmin.Checked = False
        checkduedate.Checked = False
        checkbond.Checked = False
        CheckSocialFee.Checked = False
        textregime.Focus()
    End Sub
End Class
