''' <summary>
''' Maintains one lookup table, chosen by control_mode, through the single stored procedure
''' sp_controls_generic, which receives an operation word together with the code, description and
''' exchange-rate fields. Load lists the table with SELECTION. New prepares an ADDITION,
''' double-clicking a grid row loads that row as a MODIFY, and Delete switches to DELETE after the
''' user confirms. save_control sends whichever operation moperation holds and rebinds the grid to
''' the table the procedure returns. control_mode must be set before the form loads, because Load
''' reads it.
''' </summary>
Public Class frmControlsGeneric

    ''' <summary>
    ''' Holds the operation that the next save_control sends; only New, a grid double-click or
    ''' Delete set it.
    ''' </summary>
    Dim moperation As String = ""
    Dim mcontrol_mode As String = ""
    Dim merror_message As String = ""

    ''' <summary>
    ''' The menu caption naming the control table. It is also the Tag, so IsOpen finds an open
    ''' window of the same table (the callers pass the same literal).
    ''' </summary>
    Public Property control_mode As String
        Get
            Return mcontrol_mode
        End Get
        Set(ByVal value As String)
            mcontrol_mode = value
            Me.Tag = value
        End Set
    End Property

    ''' <summary>
    ''' The parameter hides the field. All five values go as strings on every call in the same order
    ''' as the names, including fields the operation does not use.
    ''' </summary>
    Private Function sp_controls_generic(ByVal moperation As String) As DataSet
        Dim mselectedparameter() As String = {"moperation", "mcontrol_mode", "mcode", "mdescription", "mexchange_rate"}
        ' The exchange rate is sent even when its editor is hidden for non-currency tables.
        Dim mselectedvalue() As String = {moperation, control_mode, textcode.Text.Trim, textdescription.Text.Trim, textexchangerate.Text.Trim}
        Return DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_controls_generic", mselectedparameter, mselectedvalue)
    End Function

    Private Sub frmControlsGeneric_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the currency table carries a value beside its description.
        Dim mcurrency As Boolean = control_mode.ToUpper = "CURRENCY DEFINITION"
        textexchangerate.Visible = mcurrency
        LabelControl3.Visible = mcurrency
        GroupControl1.Text = control_mode
        GridControl1.DataSource = sp_controls_generic("SELECTION").Tables(0)
    End Sub

    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        moperation = "ADDITION"
        textcode.EditValue = ""
        textdescription.EditValue = ""
        textexchangerate.EditValue = ""
        textcode.Properties.ReadOnly = False
        btnsave.Enabled = True
        btndelete.Enabled = False
        textcode.Focus()
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.DoubleClick
        ' With an empty grid there is no focused row, so GetDataRow would yield Nothing.
        If GridView1.RowCount = 0 Then Exit Sub
        Dim myrow As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        textcode.EditValue = myrow.Item("code").ToString
        textdescription.EditValue = myrow.Item("description").ToString
        ' Non-currency tables lack this column, so the field keeps its earlier text.
        If myrow.Table.Columns.Contains("exchange_rate") Then textexchangerate.EditValue = myrow.Item("exchange_rate").ToString
        ' The code identifies the row being changed, so it stays locked until New.
        textcode.Properties.ReadOnly = True
        moperation = "MODIFY"
        btnsave.Enabled = True
        btndelete.Enabled = True
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        ' Whitespace-only input counts as empty, and the exchange rate is not checked.
        If textcode.Text.Trim.Length = 0 Or textdescription.Text.Trim.Length = 0 Then
            MessageBox.Show("Please enter the Code and its Description.", control_mode, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        save_control("Saving")
    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        If MessageBox.Show("Please confirm that you want to remove " & textcode.Text & " from " & control_mode & ".", control_mode, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If
        moperation = "DELETE"
        save_control("Removing")
    End Sub

    Private Sub save_control(ByVal maction As String)
        Try
            ' Every operation returns the refreshed list.
            GridControl1.DataSource = sp_controls_generic(moperation).Tables(0)
            ' After a success, saving again needs New or a double-click, and both of these set
            ' moperation afresh.
            btnsave.Enabled = False
            btndelete.Enabled = False
            ' In a single-line If, every colon-joined statement is conditional, so the fields
            ' clear only after a delete.
            If moperation = "DELETE" Then textcode.EditValue = "" : textdescription.EditValue = "" : textexchangerate.EditValue = ""
        Catch
            merror_message = Err.Description & "Error occurred while " & maction & " " & control_mode & ".  Process attempted by :" & musername & "/" & gdb_customer & "."
            ' Support is emailed before the user sees the message.
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while " & maction & " " & control_mode & ": " & Err.Description, "Control Files", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

End Class
