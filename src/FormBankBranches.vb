' Maintains bank branch records against the sp_cat_bank_branches routine. On load, one "STARTUP"
' call feeds both bank lookups from its first table and the grid from its second. New resets the
' editors for an "ADDITION", and double-clicking a grid row loads that row for a "MODIFY" with its
' key fields locked. Save validates, sends moperation and the editor values to the same routine,
' then rebinds the grid. moperation is the state shared by these handlers and is set only by New
' and double-click.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Public Class FormBankBranches
    Dim moperation As String = "ADDITION"
    Dim mbranch_id As String = ""
    Dim merror_message As String = ""

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub FormBankBranches_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' "STARTUP" leaves every other argument empty; table 0 is expected to hold bank
        ' code/description pairs and table 1 the branch rows.
        Dim ds As DataSet = sp_cat_bank_branches("STARTUP", "", "", "", "", "", "")
        With Me.lookupbank.Properties
            .DataSource = ds.Tables(0)
            .DisplayMember = "description"
            .ValueMember = "code"
            .NullText = "Select Bank from List"
        End With
        'rebind list
        With Me.RepositoryBanks
            ' Binding the grid's repository editor to the same bank table lets the grid show the
            ' bank description in place of the stored code.
            .DataSource = ds.Tables(0)
            .DisplayMember = "description"
            .ValueMember = "code"
            .NullText = "Select Bank from List"
        End With

        Me.GridControl1.DataSource = ds.Tables(1)

    End Sub

    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        Me.btnsave.Enabled = True
        moperation = "ADDITION"
        mbranch_id = ""
        Me.init_screen("", "", "", "", "")
        Me.lookupbank.Properties.ReadOnly = False
        Me.textbranchcode.Properties.ReadOnly = False
        Me.lookupbank.Focus()

    End Sub

    Private Sub init_screen(ByVal mbank_code As String, ByVal mbranch_code As String, ByVal mbranch_name As String, ByVal mstreet As String, ByVal mcity As String)

        Me.lookupbank.EditValue = mbank_code
        Me.textbranchcode.EditValue = mbranch_code
        Me.textbranchname.EditValue = mbranch_name
        Me.textstreet.Text = mstreet
        Me.textcity.Text = mcity


    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' With no rows there is no focused data row to read, so the handler stops here.
        If Me.GridView1.RowCount = 0 Then
            Exit Sub
        End If
        Dim dr As DataRow = Me.GridView1.GetDataRow(Me.GridView1.FocusedRowHandle)
        With dr
            Me.init_screen(.Item("bank_code"), .Item("branch_code"), .Item("branch_name"), .Item("address1"), .Item("address2"))
            moperation = "MODIFY"
            Me.btnsave.Enabled = True
            ' Locking bank and branch code keeps the key of the record being modified from
            ' changing.
            Me.lookupbank.Properties.ReadOnly = True
            Me.textbranchcode.Properties.ReadOnly = True
        End With
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        If DxValidationProvider1.Validate() = False Then
            MessageBox.Show("Errors / Missing data encountered.  Please correct and retry.", "Errors Encountered.", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        'Save record
        Try
            ' For example, bank "BNK " and branch "001" give "BNK-001"; the value is kept in the
            ' form but is not passed to the routine.
            mbranch_id = Me.lookupbank.EditValue.ToString.Trim & "-" & Me.textbranchcode.EditValue
            Dim ds As DataSet = sp_cat_bank_branches(moperation, Me.lookupbank.EditValue, Me.textbranchcode.EditValue, Me.textbranchname.EditValue, Me.textstreet.EditValue, Me.textcity.EditValue, musername)
            ' Unlike the load, which used table 1, the grid here binds to table 0 of the save
            ' result.
            Me.GridControl1.DataSource = ds.Tables(0)
            ' Save stays disabled until New or a grid double-click enables it again, which blocks
            ' resubmitting the same record.
            Me.btnsave.Enabled = False

        Catch ex As Exception
            ' The support email gets the raw error text plus the user and customer, while the user
            ' only sees a generic message.
            Me.merror_message = Err.Description & "Error occurred while Saving Record(Bank Branch).  Process attempted by :" & musername & "/" & gdb_customer & "."
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while Saving Bank Branch.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving Bank Branch.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub
End Class
