''' <summary>
''' Lists fee items and lets the user add a new one or edit an existing one, all through
''' sp_cat_fees_other. On load the grid is filled from a "SELECTION" call. New clears the fields and
''' sets moperation to "ADDITION". Double-clicking a grid row fills the fields from that row and
''' sets moperation to "MODIFY". Save validates, sends moperation with the field values, and rebinds
''' the grid to the table that comes back.
''' </summary>
Public Class FormAdditionalItems
    Dim moperation As String = ""

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub FormAdditionalItems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim ds As DataSet
        ' Only the operation matters here; the other arguments are blank, zero or "N". The first
        ' table of the result feeds the grid.
        ds = sp_cat_fees_other("SELECTION", "", 0, "", "", "", "", "", "N")
        GridControl2.DataSource = ds.Tables(0)
    End Sub

    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        moperation = "ADDITION"
        btnsave.Enabled = True
        mainpanel.Enabled = True
        ' All flags are "N", and "N" is not "ACTIVE", so every checkbox starts unchecked.
        init_screen("", "", 0, "N", "N", "N", "N", "N")
        textitemcode.Enabled = True
        textitemcode.Focus()

    End Sub
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        ' validate 
        If DxValidateItems.Validate() = False Then
            MessageBox.Show("Please correct/provide the items highlighted in red.", "Missing / Invalid data", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim ds As DataSet
        ' The argument order differs from init_screen: description, cost, default, status, code,
        ' loss, GST, schedule.
        ds = sp_cat_fees_other(moperation, textitemdescription.EditValue, textitemcost.EditValue, IIf(checkdefault.Checked = True, "Y", "N"), IIf(checkactive.Checked = True, "ACTIVE", "INACTIVE"), textitemcode.EditValue, IIf(checkloss.Checked = True, "Y", "N"), IIf(checkgst.Checked = True, "Y", "N"), IIf(checkschedule.Checked = True, "Y", "N"))
        GridControl2.DataSource = ds.Tables(0)
        ' Another save needs New or a row double-click first.
        btnsave.Enabled = False
    End Sub

    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick

        If GridView2.RowCount = 0 Then
            Exit Sub
        End If
        Dim row As DataRow = GridView2.GetDataRow(GridView2.FocusedRowHandle)
        With row
            textitemcode.EditValue = .Item("fee_code")
            textitemdescription.EditValue = .Item("fee_description")
            textitemcost.EditValue = .Item("fee_amount")
            ' This repeats the three text values just set and also sets the checkboxes from the
            ' row's "Y" or "ACTIVE" flags.
            init_screen(.Item("fee_code"), .Item("fee_description"), .Item("fee_amount"), .Item("default_cost"), .Item("calculate_loss"), .Item("apply_gst"), .Item("fee_status"), .Item("third_schedule"))
            btnsave.Enabled = True
            moperation = "MODIFY"
            mainpanel.Enabled = True
            ' The code identifies the record being modified, so it is locked.
            textitemcode.Enabled = False
            textitemdescription.Focus()
        End With


    End Sub

    Private Sub init_screen(ByVal mfee_code As String, ByVal mfee_description As String, ByVal mfee_amount As Decimal, ByVal mdefault_cost As String, ByVal mcalculate_loss As String, ByVal mapply_gst As String, ByVal mfee_status As String, ByVal mthird_schedule As String)
        textitemcode.EditValue = mfee_code
        textitemdescription.EditValue = mfee_description
        textitemcost.EditValue = mfee_amount
        ' Only an exact "Y" checks the box; any other value clears it.
        checkdefault.Checked = IIf(mdefault_cost = "Y", True, False)
        checkloss.Checked = IIf(mcalculate_loss = "Y", True, False)
        checkgst.Checked = IIf(mapply_gst = "Y", True, False)
        checkactive.Checked = IIf(mfee_status = "ACTIVE", True, False)
        checkschedule.Checked = IIf(mthird_schedule = "Y", True, False)
    End Sub
End Class
