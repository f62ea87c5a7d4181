' Spreads an invoice-level additional charge or discount over the selected item rows of a data
' entry, in proportion to each item's invoice_amount. Per-row updates go straight to
' data_entry_items through one MySQL connection per click. A summary query then reports the stored
' total and a last_record, and the rounding remainder is added to that record so the allocated
' total equals the amount typed. Row selection is kept in the "selected" column of GridView1's
' rows, and every allocation sums and updates only rows marked "Y". The grids are reloaded
' afterwards through the utilities loaders.
Imports MySql.Data.MySqlClient
Public Class frmratio
    ''' <summary>
    ''' Must be set before the form loads, since Load and every loader and update call filter on
    ''' this entry number.
    ''' </summary>
    Public mentry_number As Integer
    ''' <summary>
    ''' Holds the share per unit of invoice_amount. It is shared by the additional and discount
    ''' handlers, and each run overwrites it.
    ''' </summary>
    Dim mratio As Decimal = 0.0

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub frmratio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The STARTUP query returns the invoice-level ratio rows for the entry, and the first
        ' table becomes the top grid's source.
        GridControl1.DataSource = utilities.maintain_entry_ratio("STARTUP", mentry_number, "").Tables(0)
    End Sub

    ''' <summary>
    ''' Marks every row in GridView1 as selected. Only rows flagged "Y" are summed and updated by
    ''' the allocation handlers.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnselect.Click
        Dim mrecord As DataRow

        For i = 0 To GridView1.RowCount - 1
            mrecord = GridView1.GetDataRow(i)
            mrecord("selected") = "Y"
            ' Accepting the change leaves the row unmodified, so the selection flag is not kept as
            ' a pending edit of the bound table.
            mrecord.AcceptChanges()
        Next
    End Sub

    Private Sub btnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclear.Click
        Dim mrecord As DataRow
        For i = 0 To GridView1.RowCount - 1
            mrecord = GridView1.GetDataRow(i)
            mrecord("selected") = "N"
            mrecord.AcceptChanges()
        Next
    End Sub

    Private Sub btnreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnreset.Click
        reset_button()

    End Sub
    ''' <summary>
    ''' Does nothing unless the user confirms. Otherwise it runs RATIO_RESET for the current
    ''' invoice, then refreshes the ratio view and item grid so they show the cleared values.
    ''' </summary>
    Private Sub reset_button()
        If MessageBox.Show("Do you want to reset Additional Cost and Discount?", "Reset Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Return
        End If

        utilities.sp_data_entry_items_loader("RATIO_RESET", mentry_number, 0, textinvoice.Text, 0D, "")
        Vw_ratio_viewTableAdapter.FillByEntryNo(Control_files.vw_ratio_view, mentry_number)
        display_invoice_items(textinvoice.Text, mentry_number)
        btnreset.Enabled = False
    End Sub

    Private Sub btnadditional_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadditional.Click
        Dim mdifference, mselected_amount As Decimal
        Dim mrecord_found As Long
        Dim mitem_table As DataTable
        Dim conw As MySqlConnection
        Dim mquery, mrecord_query As String
        Dim mrow As DataRow
        Dim mmysqlcommand As MySqlDataAdapter

        Dim mrecord As DataRow
        ' A zero or negative amount stops here, because the ratio below would give no charge or a
        ' reversed one.
        If CDec(textadditional.Text) <= 0 Then
            MessageBox.Show("Please enter the additional amount for this invoice", "Missing amount", MessageBoxButtons.OK, MessageBoxIcon.Information)
            textadditional.Focus()
            Return
        End If
        mselected_amount = 0
        ' Adds up invoice_amount over the selected rows to get the base the charge is spread
        ' across.
        For i = 0 To GridView1.RowCount - 1
            mrecord = GridView1.GetDataRow(i)
            If mrecord("Selected") = "Y" Then
                mselected_amount = mselected_amount + CDec(mrecord("invoice_amount").ToString)
            End If
        Next
        If mselected_amount = 0 Then
            MessageBox.Show("Please select the records with the additional cost", "Record Selection", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Return
        End If
        mitem_table = New DataTable
        mquery = "update data_entry_items set additional_charge = invoice_amount * @madditional_ratio " & _
                " where record_number = @mrecord"

        mrecord_query = "update data_entry_items set additional_charge = additional_charge + @mdifference where record_number = @mrecord"
        mrecord_found = 0
        mratio = 0
        mdifference = 0

        ' For example, an additional amount of 50 over selected amounts of 200 and 300 gives 50 /
        ' 500 = 0.1. The rows then get 20 and 30.
        mratio = CDec(textadditional.EditValue) / mselected_amount
        conw = New MySqlConnection(utilities.get_connection_string())
        conw.Open()


        mmysqlcommand = New MySqlDataAdapter
        mmysqlcommand.SelectCommand = conw.CreateCommand

        mmysqlcommand.SelectCommand.CommandText = mquery
        mmysqlcommand.SelectCommand.CommandType = CommandType.Text

        ' Each selected row is updated on its own. The parameters are cleared first so each
        ' command carries only this row's values.
        For i = 0 To GridView1.RowCount - 1
            mrecord = GridView1.GetDataRow(i)
            If mrecord("Selected") = "Y" Then
                mrecord_found = mrecord("record_number")
                mmysqlcommand.SelectCommand.Parameters.Clear()
                ' The ratio is rounded to 12 decimal places before it is sent. Together with the
                ' column's own rounding, the stored sum can miss the entered amount by a small
                ' remainder.
                mmysqlcommand.SelectCommand.Parameters.AddWithValue("@madditional_ratio", Math.Round(mratio, 12))

                mmysqlcommand.SelectCommand.Parameters.AddWithValue("@mrecord", mrecord_found)
                mmysqlcommand.SelectCommand.ExecuteNonQuery()
            End If
        Next
        ' The first row must hold the stored "additional" total and "last_record"; Rows(0) throws
        ' if the table is empty.
        mitem_table = utilities.calculate_additional(mentry_number, textinvoice.Text)
        mrow = mitem_table.Rows(0)
        ' Remainder between what was typed and what was stored. For example, if the stored total
        ' is 49.99 against 50, then 0.01 is added to the last record so the total matches exactly.
        mdifference = CDec(textadditional.EditValue) - CDec(mrow("additional").ToString)
        '=============== record_number query ================
        mmysqlcommand.SelectCommand.CommandText = mrecord_query
        mmysqlcommand.SelectCommand.Parameters.Clear()
        mmysqlcommand.SelectCommand.Parameters.AddWithValue("@mdifference", mdifference)
        mmysqlcommand.SelectCommand.Parameters.AddWithValue("@mrecord", mrow("last_record"))
        mmysqlcommand.SelectCommand.ExecuteNonQuery()
        conw.Close()
        ' With no ratio rows there is nothing to refresh, so the view reload and confirmation are
        ' skipped.
        If ratioView.RowCount = 0 Then
            Exit Sub
        End If
        Vw_ratio_viewTableAdapter.FillByEntryNo(Control_files.vw_ratio_view, mentry_number)


        display_invoice_items(textinvoice.Text, mentry_number)

        MessageBox.Show("Additional Charges/Discount Ratio has been Completed", "Cost Adjustment", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub
    ''' <summary>
    ''' Handles clicks on either grid. It copies the focused ratio row into the edit boxes and then
    ''' loads that invoice's items.
    ''' </summary>
    Private Sub ratioView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ratioView.Click, GridControl1.Click
        Dim myrow As DataRow
        If ratioView.RowCount = 0 Then
            Exit Sub
        End If
        myrow = ratioView.GetDataRow(ratioView.FocusedRowHandle)
        With myrow
            textinvoice.Text = .Item("invoice_number").ToString
            textdiscount.Text = .Item("discount").ToString
            textadditional.Text = .Item("additional_charge").ToString
            textinvoicefob.Text = .Item("invoice_amount").ToString
            ' Net FOB is invoice + additional − discount; for example 1000 + 50 − 20 = 1030. The
            ' display_invoice_items call below then replaces both FOB boxes with the loader's
            ' totals.
            texttotalfob.Text = _
                 CDec(.Item("invoice_amount").ToString) + CDec(.Item("additional_charge").ToString) - CDec(.Item("discount").ToString)
        End With

        display_invoice_items(textinvoice.Text, mentry_number)

    End Sub
    ''' <summary>
    ''' The INVOICE loader must return three tables: the item rows, then a single-row invoice FOB
    ''' total, then a single-row net total. Rows(0) on an empty second or third table throws.
    ''' </summary>
    Private Sub display_invoice_items(ByVal invoice_number As String, ByVal entry_number As String)
        Dim mtable_dataset As DataSet
        mtable_dataset = utilities.sp_data_entry_items_loader("INVOICE", entry_number, 0, invoice_number, 0D, "")


        GridControl2.DataSource = mtable_dataset.Tables(0)
        textinvoicefob.Text = mtable_dataset.Tables(1).Rows(0).Item("total_fob")
        texttotalfob.Text = mtable_dataset.Tables(2).Rows(0).Item("total_fob")
        ' Select, clear and reset are useful only when there are item rows, so their enabled state
        ' follows GridView1's row count.
        If GridView1.RowCount = 0 Then
            btnselect.Enabled = False
            btnclear.Enabled = False
            btnreset.Enabled = False
        Else
            btnselect.Enabled = True
            btnclear.Enabled = True
            btnreset.Enabled = True
        End If
    End Sub

    Private Sub btndiscounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndiscounts.Click
        Dim mdifference, mselected_amount As Decimal
        Dim mrecord_found As Long
        Dim mitem_table As DataTable
        Dim conw As MySqlConnection
        Dim mquery, mrecord_query As String
        Dim mrow As DataRow

        Dim mmysqlcommand As MySqlDataAdapter

        Dim mrecord As DataRow
        ' Same allocation as the additional charge, applied to the discount column. The same zero
        ' or negative guard applies.
        If CDec(textdiscount.Text) <= 0 Then
            MessageBox.Show("Please enter the discount amount for this invoice", "Missing amount", MessageBoxButtons.OK, MessageBoxIcon.Information)
            textdiscount.Focus()
            Exit Sub
        End If

        mselected_amount = 0
        For i = 0 To GridView1.RowCount - 1
            mrecord = GridView1.GetDataRow(i)
            If mrecord("Selected") = "Y" Then
                mselected_amount = mselected_amount + CDec(mrecord("invoice_amount").ToString)
            End If
        Next
        If mselected_amount = 0 Then
            MessageBox.Show("Please select the records with the discounts", "Record Selection", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Exit Sub
        End If
        mitem_table = New DataTable
        mquery = "update data_entry_items set discount = invoice_amount * @mdiscount_ratio " & _
                " where record_number = @mrecord"

        mrecord_query = "update data_entry_items set discount = discount + @mdifference where record_number = @mrecord"
        mrecord_found = 0
        mdifference = 0

        ' Discount share per unit of invoice_amount. For example, a discount of 25 over a selected
        ' base of 500 gives 0.05.
        mratio = CDec(textdiscount.Text) / mselected_amount
        conw = New MySqlConnection(utilities.get_connection_string())
        conw.Open()


        mmysqlcommand = New MySqlDataAdapter
        mmysqlcommand.SelectCommand = conw.CreateCommand

        mmysqlcommand.SelectCommand.CommandText = mquery
        mmysqlcommand.SelectCommand.CommandType = CommandType.Text

        For i = 0 To GridView1.RowCount - 1
            mrecord = GridView1.GetDataRow(i)
            If mrecord("Selected") = "Y" Then
                mrecord_found = mrecord("record_number")
                mmysqlcommand.SelectCommand.Parameters.Clear()
                mmysqlcommand.SelectCommand.Parameters.AddWithValue("@mdiscount_ratio", Math.Round(mratio, 12))
                mmysqlcommand.SelectCommand.Parameters.AddWithValue("@mrecord", mrecord_found)
                mmysqlcommand.SelectCommand.ExecuteNonQuery()
            End If
        Next
        ' The first row must hold the stored "discount" total and "last_record". The difference
        ' computed next is added to that record.
        mitem_table = utilities.calculate_discount(mentry_number, textinvoice.Text)
        mrow = mitem_table.Rows(0)
        mdifference = CDec(textdiscount.Text) - CDec(mrow("discount").ToString)
        mmysqlcommand.SelectCommand.CommandText = mrecord_query
        mmysqlcommand.SelectCommand.Parameters.Clear()
        mmysqlcommand.SelectCommand.Parameters.AddWithValue("@mdifference", mdifference)
        mmysqlcommand.SelectCommand.Parameters.AddWithValue("@mrecord", mrow("last_record"))
        mmysqlcommand.SelectCommand.ExecuteNonQuery()
        conw.Close()
        display_invoice_items(textinvoice.Text, mentry_number)
    End Sub

    Private Sub btnprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprint.Click

    End Sub

    Private Sub refresh_invoice_charges()
        Dim myrow As DataRow
        ' The item grid is emptied first, so it stays blank when there is no ratio row to focus.
        GridControl2.DataSource = Nothing

        If ratioView.RowCount = 0 Then
            Exit Sub
        End If
        myrow = ratioView.GetDataRow(ratioView.FocusedRowHandle)
        ' ===================== maintain the entry ratio ======
        GridControl2.DataSource = _
            utilities.maintain_entry_ratio("INVOICES", mentry_number, myrow("invoice_number")).Tables(0)
        If GridView1.RowCount > 0 Then
            btnselect.Enabled = True
            btnclear.Enabled = True
            btnreset.Enabled = True
        Else
            btnselect.Enabled = False
            btnclear.Enabled = False
            btnreset.Enabled = False
        End If
    End Sub
    Private Sub textadditional_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textadditional.EditValueChanged
        ' Any nonzero value enables the button. A negative value enables it too, but the click
        ' handler rejects it.
        If textadditional.EditValue <> 0 Then
            btnadditional.Enabled = True
        Else
            btnadditional.Enabled = False
        End If
    End Sub

    Private Sub textdiscount_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textdiscount.EditValueChanged
        ' Mirrors the additional-charge rule. A nonzero discount enables the button, and the click
        ' handler still refuses values at or below zero.
        If textdiscount.EditValue <> 0 Then
            btndiscounts.Enabled = True
        Else
            btndiscounts.Enabled = False
        End If
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' Setting the source to Nothing first forces the grid to rebind to the freshly loaded
        ' table.
        GridControl1.DataSource = Nothing
        GridControl1.DataSource = utilities.maintain_entry_ratio("STARTUP", mentry_number, "").Tables(0)

        ' Reloads the item grid for whichever ratio row is focused after the refresh.
        refresh_invoice_charges()

    End Sub
End Class
