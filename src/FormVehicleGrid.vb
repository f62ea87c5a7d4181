''' <summary>
''' Shows the vehicle details of one entry's lines in an editable grid and writes edited rows back.
''' sp_vehicle_grid is the single path to the stored procedure. Load calls it with SELECTION to fill
''' the grid, and Save calls it with MODIFY once for each modified row. The row states of the bound
''' DataTable decide what Save sends.
''' </summary>
Public Class FormVehicleGrid

    ''' <summary>
    ''' Set before showing the form: the entry whose item lines' vehicle details are edited.
    ''' </summary>
    Public mentry_number As Integer = 0
    Dim merror_message As String = ""

    Private Function sp_vehicle_grid(ByVal moperation As String, ByVal mrow As DataRow) As DataSet
        Dim mselectedparameter() As String = {"moperation", "mentry_no", "mrecord_number", "mvin_number", "mvehicle_year", "mvehicle_make", "mvehicle_color", "mvehicle_mileage", "mvehicle_gvw", "mvehicle_enginecapacity", "mvehicle_class", "mvehicle_passengers", "mvehicle_license", "mbill_of_sale", "mvehicle_price", "mvehicle_type", "mengine_size"}
        ' Index 0 holds the operation and index 1 the entry number. Indexes 2 to 16 line up with
        ' the parameter list and stay Nothing when no row is given.
        Dim mselectedvalue(16) As String
        mselectedvalue(0) = moperation
        mselectedvalue(1) = mentry_number
        ' SELECTION sends no line; MODIFY sends the changed row's own values, matched by record_number.
        If mrow IsNot Nothing Then
            For i As Integer = 2 To 16
                ' Dropping the leading m gives the column name, so mvin_number reads column
                ' vin_number. Appending an empty string turns DBNull into an empty value.
                mselectedvalue(i) = mrow.Item(mselectedparameter(i).Substring(1)) & ""
            Next
        End If
        Return DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_vehicle_grid", mselectedparameter, mselectedvalue)
    End Function

    Private Sub FormVehicleGrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Vehicle Details - Entry No. " & mentry_number
        GridControl1.DataSource = sp_vehicle_grid("SELECTION", Nothing).Tables(0)
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        Dim mtable As DataTable = CType(GridControl1.DataSource, DataTable)
        ' Only rows in the Modified state are sent, so rows added or deleted in the grid are left
        ' out.
        Dim mchanges As DataTable = mtable.GetChanges(DataRowState.Modified)
        If mchanges Is Nothing Then
            MessageBox.Show("No Changes were made to the records", "Vehicle Details", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try
            For Each mrow As DataRow In mchanges.Rows
                sp_vehicle_grid("MODIFY", mrow)
            Next
            ' Row states are cleared only after every row has been sent. If any call fails, all
            ' modified rows stay modified and the next Save sends them again.
            mtable.AcceptChanges()
            MessageBox.Show("Changes have been Saved to Database", "Vehicle Details", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch
            merror_message = Err.Description & "Error occurred while Saving Vehicle Details.  Process attempted by :" & musername & "/" & gdb_customer & "."
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while Saving Vehicle Details: " & Err.Description, "Vehicle Details", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

End Class
