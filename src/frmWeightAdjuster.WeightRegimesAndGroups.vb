' Lets the user rescale one entry's item weights to a target total, optionally based on CIF value,
' and reset regimes or groups on its entries. load_records fetches one multi-table DataSet through
' weight_selection and binds its tables to grids and lookups by position. The weight button calls
' adjust_weights and then reloads. Each change handler sets mregroup_required, and the weight
' handler also sets mchange, so other code can tell what was modified.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frmWeightAdjuster
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub btnweight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnweight.Click
        Dim mrecord As Integer
        Dim mdifference As Decimal = 0.0000
        Dim mquery As String = ""
        Dim sqr As String
        Dim mnew_item As Boolean

        sqr = "update data_entry_items set gross_weight = gross_weight + @mdifference, " & _
              "net_weight = net_weight + @mdifference " & _
              "where record_number = @mrecord"

        ' A zero target needs explicit confirmation. Button2 ("No") is the default, so pressing
        ' Enter cancels and returns focus to the weight box.
        If Me.textweight.EditValue = 0 Then
            Dim md As DialogResult

            md = MessageBox.Show("The target weight is 0.  All relative weights will be lost.", _
                                    "Are you sure ?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If md = DialogResult.No Then
                textweight.Focus()
                Exit Sub
            End If
        End If


        ' The CIF-based path needs its own confirmation and a CIF value from an earlier duty
        ' calculation. Both blank text and zero are rejected. The blank check runs first, so an
        ' empty box is caught before its EditValue is compared with zero.
        If chkCIFValue.Checked Then
            Dim mdialog_result As DialogResult

            mdialog_result = MessageBox.Show("This Action will erase all previous weight estimates.  Do you want to Continue?", _
                                            "Weight Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If mdialog_result = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            If textcifvalue.Text.Trim.Length = 0 Then
                MessageBox.Show("Please calculate duties before adjusting Weights", "CIF Based Calculation", _
                                                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            If Me.textcifvalue.EditValue = 0 Then
                MessageBox.Show("Please calculate duties before adjusting Weights", "CIF Based Calculation", _
                                                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

        End If


        Dim wait As New WaitDialogForm(gprograme_name)
        wait.SetCaption("Reseting weights . . .")

        ' Receives the entry number, the target total and whether to distribute by CIF value.
        adjust_weights(mentry_number, Me.textweight.EditValue, chkCIFValue.Checked)

        ' Reloads the grids and totals from the database so they show the adjusted weights and the
        ' new total.
        load_records()

        wait.Close()

        ' Flags the change for code outside this handler, since adjusted weights can require the
        ' items to be regrouped.
        mregroup_required = True
        mchange = "weight"

        MessageBox.Show("Weight adjustment has been Completed", "Weight Adjustment", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub frmWeightAdjuster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        load_records()

    End Sub
    ''' <summary>
    ''' Binds tables by fixed index, so the DataSet must hold at least eleven tables in this order.
    ''' Table 0 has header totals and line_count, 3 has regimes, 4 to 6 feed grids, 7 has
    ''' total_weight, 8 and 9 have social and admin fees, and 10 has countries. Tables 0 and 7 need
    ''' at least one row.
    ''' </summary>
    Private Sub load_records()
        Dim ds As New DataSet

        ds = weight_selection(mentry_number)

        Me.textnetweight.Text = ds.Tables(0).Rows(0).Item("net_weight").ToString
        Me.textgrossweight.Text = ds.Tables(0).Rows(0).Item("gross_weight").ToString
        Me.textcifvalue.Text = ds.Tables(0).Rows(0).Item("cif_value").ToString

        GridControl1.DataSource = ds.Tables(6)
        regimescontrol.DataSource = ds.Tables(3)

        GridControl2.DataSource = ds.Tables(4)
        GridControl3.DataSource = ds.Tables(5)

        btnweight.Enabled = True

        dateInvoice.EditValue = CDate(Today)

        ' Defaults the target to the current total, so pressing the button without editing keeps
        ' the overall weight unchanged.
        textweight.EditValue = ds.Tables(7).Rows(0).Item("total_weight")

        ' Tables 8 and 9 each feed two controls. The combos show a prompt when empty, while the
        ' lookups stay blank.
        With Me.cbosocialfee.Properties
            .DataSource = ds.Tables(8)
            .DisplayMember = "description"
            .ValueMember = "fee_code"
            .NullText = "Social Fee"
        End With


        With Me.cboadminfee.Properties
            .DataSource = ds.Tables(9)
            .DisplayMember = "description"
            .ValueMember = "fee_code"
            .NullText = "Admin Fee"
        End With

        With Me.lookupsocialfee.Properties
            .DataSource = ds.Tables(8)
            .DisplayMember = "description"
            .ValueMember = "fee_code"
            .NullText = ""
        End With

        With Me.Lookupadminfee.Properties
            .DataSource = ds.Tables(9)
            .DisplayMember = "description"
            .ValueMember = "fee_code"
            .NullText = ""
        End With

        With Me.cbo_Cat_countries
            .Properties.DataSource = ds.Tables(10)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Country of Origin"
        End With

        Me.textstartingnumber.EditValue = 1
        Me.textendingnumber.EditValue = ds.Tables(0).Rows(0).Item("line_count")
        cbo_Cat_countries.EditValue = "US"

    End Sub


    Private Sub regimescontrol_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles regimescontrol.Click

    End Sub

    ''' <summary>
    ''' Copies the focused regime row into the edit fields and enables the reset button. The reset
    ''' button therefore stays disabled until a regime has been chosen here. An empty grid does
    ''' nothing.
    ''' </summary>
    Private Sub regimescontrol_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles regimescontrol.DoubleClick
        If GridView3.RowCount = 0 Then
            Exit Sub
        End If

        Dim dr As DataRow = GridView3.GetDataRow(GridView3.FocusedRowHandle)

        With dr
            textregime.Text = .Item("regime")
            textregimedescription.Text = .Item("regime_description")
            textcpc.Text = .Item("code")
            textcpcdescription.Text = .Item("cpc_description")
            cbosocialfee.EditValue = .Item("default_social_fee_code")
            cboadminfee.EditValue = .Item("default_admin_fee_code")
            btnresetregime.Enabled = True
        End With


    End Sub

    ''' <summary>
    ''' Applies the regime, CPC and fee codes chosen by double-click to every entry row marked
    ''' selected. Each selected row gets its own reset_entry_regimes call.
    ''' </summary>
    Private Sub btnresetregime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnresetregime.Click
        Dim ds As DataSet
        Dim mentry_code As String
        Dim dr As DataRow

        For I As Integer = 0 To Me.GridView2.RowCount - 1

            dr = GridView2.GetDataRow(I)

            ' The row is reset only when "selected" exactly equals "Y".
            If dr.Item("selected") = "Y" Then
                mentry_code = dr.Item("entry_code")

                ds = reset_entry_regimes(mentry_number, mentry_code, Me.textregime.Text, textcpc.Text, Me.cbosocialfee.EditValue, Me.cboadminfee.EditValue)

            End If

        Next

        mregroup_required = True

        MessageBox.Show("The Selected Entry has been Reset.", "Modify Regime", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Runs the stored procedure in "GROUPS" mode for the whole entry, leaving the code parameters
    ''' blank. Field names and values pair by array position.
    ''' </summary>
    Private Sub btnresetgroups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnresetgroups.Click
        Dim mfields(), mvalues() As String, ds As DataSet
        mfields = {"moperation", "mentry_number", "mentry_code", _
                   "mregime_code", "mcpc_code", "msocial_fee_code", "madmin_fee_code"}
        mvalues = {"GROUPS", mentry_number, "", "", "", "", ""}

        ds = generic_dataset(CommandType.StoredProcedure, "sp_reset_entry_regimes", mfields, mvalues)

        Erase mfields, mvalues

        mregroup_required = True

    End Sub

End Class
