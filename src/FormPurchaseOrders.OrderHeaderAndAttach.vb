Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors
Imports Entries.utilities
Partial Public Class FormPurchaseOrders
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds each order line flagged "Y" with a received quantity above zero to entry mentry_number,
    ''' then recalculates that entry's taxes once, after all lines are added.
    ''' </summary>
    Sub attach_items_to_entry(ByVal minvoice_number As String, ByVal mregime_code As String, _
                            ByVal mcpc_code As String, ByVal mprocedure_code As String, ByVal mrepresentative As String)
        ' Only lines ticked "Y" with a received quantity above zero become entry items, and a line
        ' with no rate row for its tariff is skipped. The tax recalculation after the loop always
        ' runs, even when nothing was added.
        Dim count As Integer
        Dim row As System.Data.DataRow
        Dim adp As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim ds As DataSet
        Dim mnet_value As Decimal = 0.0
        Dim mval As Decimal = 0.0
        Dim mvqty As Decimal = 0.0
        Dim mtariff_code As String = ""
        Dim mstock_code As String
        Dim mpackage_code As String = ""
        Dim mconnum As Integer
        Dim mbonded As String = ""

        ' The entry number is read once and passed as the entry for every update_entry_items call,
        ' while the tax refresh after the loop reads mentry_number itself.
        mconnum = mentry_number

        ' The loop walks row handles 0 to DataRowCount - 1, so it reads the data rows in the order
        ' the view lists them.
        count = GridView1.DataRowCount
        Dim mpr_code As String
        For i As Integer = 0 To count - 1
            ' Only the exact value "Y" includes a line.
            If GridView1.GetRowCellValue(i, "include") = "Y" Then
                ' CDec throws on a null or non-numeric received value, and nothing here catches
                ' it, so the error goes to the caller. Zero or negative quantities skip the line.
                If CDec(GridView1.GetRowCellValue(i, "received")) > 0 Then
                    ' The received quantity is passed twice to update_entry_items: as the item
                    ' quantity and again after the agreement code.
                    mvqty = GridView1.GetRowCellValue(i, "received")
                    ' For example, 10 received at a price of 2.50 gives a net value of 25.00.
                    mnet_value = CDec(mvqty * GridView1.GetRowCellValue(i, "price")) 'note no freight here
                    ' The tariff number selects the rate row looked up below, so a wrong tariff
                    ' gives wrong duty and tax rates for that item.
                    mtariff_code = GridView1.GetRowCellValue(i, "tariff_no")
                    mstock_code = GridView1.GetRowCellValue(i, "stock_no")
                    mpackage_code = GridView1.GetRowCellValue(i, "package_code")

                    ' These weights are form-level fields, so each line overwrites them and the
                    ' last added line's values remain after the loop.
                    mgross_weight = GridView1.GetRowCellValue(i, "gross_weight")
                    ' These weights are assigned before the rate check, so a line skipped for lack
                    ' of rates still leaves its weights in the form fields.
                    mnet_weight = GridView1.GetRowCellValue(i, "net_weight")
                    mbonded = GridView1.GetRowCellValue(i, "bonded")
                    ' The rates depend on the agreement currently selected, and only the first row
                    ' returned is used.
                    ds = sp_cat_tariff_book("RATES", mtariff_code, "", cboagreement.EditValue, "", "", "", "", "", _
                                             "", "", "", "")
                    ' A missing table or an empty rate table skips only this line, and the loop
                    ' goes on to the next row.
                    If ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then Continue For
                    ' Currency, exchange rate, country, supplier and order number come from the
                    ' form, so every item added in this call shares them.
                    update_entry_items("ADDITION", "", mstock_code, mtariff_code, mvqty, GridView1.GetRowCellValue(i, "description"), _
                                       mgross_weight, mnet_weight, mpackage_code, mnet_value, 0, 0, lookupcurrency.EditValue, _
                                       CDec(textxchrate.EditValue), mregime_code, mcpc_code, mprocedure_code, 0.0, "", "1", 1, _
                                       lookupcountry.EditValue, ds.Tables(0).Rows(0).Item("rpt_unit").ToString, "", minvoice_number, _
                                       1, textordernumber.Text, "", CDec(ds.Tables(0).Rows(0).Item("id_rate")), CDec(ds.Tables(0).Rows(0).Item("gst_rate")), _
                                       CDec(ds.Tables(0).Rows(0).Item("et_rate")), CDec(ds.Tables(0).Rows(0).Item("rrd_rate")), cboagreement.EditValue, _
                                       mvqty, ds.Tables(0).Rows(0).Item("rrd_mode").ToString, ds.Tables(0).Rows(0).Item("supplementary1").ToString, _
                                       0, 0, 0, 0, 0, ds.Tables(0).Rows(0).Item("calculation_mode").ToString, 0, "", "", "", "", "", _
                                       0, "", "", 0, "", "", 0, "", "", mbonded, mconnum, 0, 0, 0, _
                                       convert_date_to_string(Date.Today), mrepresentative, musername, LookUpSupplier.EditValue, 0, _
                                       0, CInt(ds.Tables(0).Rows(0).Item("excise_rate")), CDec(ds.Tables(0).Rows(0).Item("rrdrate_id")), 0, 0, 0, 0, 0, 0, 0, 0, 0, "N", "P", 1, 0, 0, 0, "", "", "")
                End If
            End If

        Next
        ' make sure gst etc all pick up all

        refresh_tax_rates(mentry_number, False)


    End Sub
    ''' <summary>
    ''' Marks every grid row as included.
    ''' </summary>
    Private Sub btninclude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btninclude.Click
        For i As Integer = 0 To GridView1.RowCount - 1
            Dim dr As System.Data.DataRow
            dr = GridView1.GetDataRow(i)
            ' The flag is written to the bound DataRow, which is where attach_items_to_entry later
            ' reads the "include" cell.
            dr("include") = "Y"
            ' Accepting changes leaves the row unchanged in the DataTable, so this flag is not
            ' seen as a pending edit.
            dr.AcceptChanges()

        Next

    End Sub

    Private Sub FormPurchaseOrders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One stored procedure call returns every control table, and the code picks them by fixed
        ' position: 0 countries, 2 suppliers, 3 currencies, 4 regimes, 12 packages, 13 vessels, 17
        ' agreements, 18 document types and 24 the company row. A change in the procedure's table
        ' order rebinds the wrong lists.
        Dim ds As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_entry_controls", New String() {"moperation", "mcurrent_user", "mentry_no"}, New String() {"ENTRIES", musername, "0"})
        bind_lookup(lookupcountry, ds.Tables(0), "description", "code")
        bind_lookup(LookUpSupplier, ds.Tables(2), "name", "code")
        bind_lookup(lookupcurrency, ds.Tables(3), "description", "code")
        bind_lookup(cbo_cat_regimes, ds.Tables(4), "description", "code")
        bind_lookup(lookuppackages, ds.Tables(12), "description", "code")
        bind_lookup(lookupvessels, ds.Tables(13), "vessel_name", "vessel_code")
        bind_lookup(cboagreement, ds.Tables(17), "description", "code")
        ' Both agreement combos share table 17, so they offer the same list.
        bind_lookup(cbo_cat_agreements, ds.Tables(17), "description", "code")
        bind_lookup(cbo_cat_document_type, ds.Tables(18), "description", "code")
        ' The grid's package editor shares table 12 with lookuppackages.
        RepositoryPackages.DataSource = ds.Tables(12)
        ' Without a company row, the name, address and city fields keep their previous values.
        If ds.Tables(24).Rows.Count > 0 Then
        With ds.Tables(24).Rows(0)
            mcustomername = .Item("CustomerName").ToString
            maddress = .Item("BusinessAddress").ToString
            mcity = .Item("City").ToString
        End With
        End If
        ' Attaching and bulk-including are offered only when the form was opened by the entry
        ' screen, since attaching adds items to the entry held in mentry_number.
        BtnAttach.Enabled = (mcalled_by = "ENTRY")
        btninclude.Enabled = BtnAttach.Enabled
        ' The open-orders list needs only the operation and user; every other argument is a
        ' placeholder.
        GridControl2.DataSource = update_order_header("ACTIVES", 0, "N", musername, "", 0, 0, 0, 0, "", "", "", 0, 0, "", "", 0, "", "", "", "", "", "").Tables(0)
    End Sub

    ''' <summary>
    ''' Sets the data source and the display and value columns; the lookup's null text is left as it
    ''' is.
    ''' </summary>
    Private Sub bind_lookup(ByVal mlookup As LookUpEdit, ByVal mtable As DataTable, ByVal mdisplay As String, ByVal mvalue As String)
        mlookup.Properties.DataSource = mtable
        mlookup.Properties.DisplayMember = mdisplay
        mlookup.Properties.ValueMember = mvalue
    End Sub

    ''' <summary>
    ''' Maintains the order header (sp_data_purchase_orders): ADDITION issues the order number, MODIFY and CLOSE
    ''' update it; each returns the order (SELECTION the same), ACTIVES the open orders.
    ''' </summary>
    Function update_order_header(ByVal moperation As String, ByVal morder_number As Integer, ByVal mclosed As String, ByVal musername As String, _
            ByVal mcomments As String, ByVal mfreight As Decimal, ByVal mxchrate As Decimal, ByVal mentry_ratio As Decimal, ByVal mfob_value As Decimal, _
            ByVal msupplier_code As String, ByVal mcountry As String, ByVal mreference As String, ByVal minsurance_rate As Decimal, ByVal minsurance As Decimal, _
            ByVal mexpected_arrival As String, ByVal mexpected_vessel As String, ByVal mentry_number As Integer, ByVal mcurrency_code As String, _
            ByVal magreement_code As String, ByVal mdocument_type As String, ByVal mdocument_number As String, ByVal minvoice_number As String, _
            ByVal mregime_code As String) As DataSet
        ' Names and values are parallel arrays matched by index, so a new parameter must go at the
        ' same position in both. Numeric arguments become strings through VB's implicit conversion
        ' as the value array is built.
        Dim mselectedparameter() As String = {"moperation", "morder_number", "mclosed", "musername", "mcomments", "mfreight", "mxchrate", "mentry_ratio", _
            "mfob_value", "msupplier_code", "mcountry", "mreference", "minsurance_rate", "minsurance", "mexpected_arrival", "mexpected_vessel", "mentry_number", _
            "mcurrency_code", "magreement_code", "mdocument_type", "mdocument_number", "minvoice_number", "mregime_code"}
        Dim mselectedvalue() As String = {moperation, morder_number, mclosed, musername, mcomments, mfreight, mxchrate, mentry_ratio, mfob_value, _
            msupplier_code, mcountry, mreference, minsurance_rate, minsurance, mexpected_arrival, mexpected_vessel, mentry_number, mcurrency_code, _
            magreement_code, mdocument_type, mdocument_number, minvoice_number, mregime_code}
        ' Callers read Tables(0) of the result, which for ADDITION, MODIFY, CLOSE and SELECTION is
        ' the order row.
        Return generic_dataset(CommandType.StoredProcedure, "sp_data_purchase_orders", mselectedparameter, mselectedvalue)
    End Function

    Private Sub btnneworder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnneworder.Click
        ' A zero order number makes the next save an ADDITION rather than a MODIFY.
        mpurchase_order = 0
        mclosed = "N"
        textordernumber.EditValue = 0
        dateissued.EditValue = Date.Today
        textreference.Text = ""
        memocomments.Text = ""
        textfreight.EditValue = 0
        textinsurancerate.EditValue = 0
        ' Clearing the items grid keeps lines from the previous order from showing under the new
        ' one.
        GridControl1.DataSource = Nothing
        btnsaveorder.Enabled = True
        LookUpSupplier.Focus()
    End Sub

    Private Sub btnsaveorder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsaveorder.Click
        Dim mdataset As DataSet
        ' Val(x & "") turns an empty or null box into 0, so "" gives 0 and "12.5" gives 12.5. The
        ' insurance-rate box is sent as minsurance while minsurance_rate gets 0, and load_order
        ' reads the insurance column back into the same box. An invalid expected date is sent as
        ' today.
        mdataset = update_order_header(IIf(mpurchase_order = 0, "ADDITION", "MODIFY"), mpurchase_order, mclosed, musername, memocomments.Text, _
                  Val(textfreight.EditValue & ""), Val(textxchrate.EditValue & ""), 0, 0, LookUpSupplier.EditValue & "", lookupcountry.EditValue & "", textreference.Text, 0, _
                  Val(textinsurancerate.EditValue & ""), convert_date_to_string(IIf(IsDate(dateexpected.EditValue), dateexpected.EditValue, Date.Today)), _
                  lookupvessels.EditValue & "", mentry_number, lookupcurrency.EditValue & "", cboagreement.EditValue & "", cbo_cat_document_type.EditValue & "", _
                  textdocumentnumber.Text, textinvoicenumber.Text, cbo_cat_regimes.EditValue & "")
        ' Reloading from the returned order number shows the number a new order was just given,
        ' and it also applies the closed-order button rules. Rows(0) assumes the procedure returns
        ' the saved order as its first row.
        load_order(mdataset.Tables(0).Rows(0).Item("order_number"))
    End Sub

    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick
        ' With an empty list there is no focused row to read.
        If GridView3.RowCount = 0 Then Exit Sub
        load_order(GridView3.GetDataRow(GridView3.FocusedRowHandle).Item("order_number"))
        PurchaseOrderPanels.HideImmediately()
    End Sub

    ''' <summary>
    ''' Shows one order's header and items, and opens the buttons that work on it.
    ''' </summary>
    Private Sub load_order(ByVal morder_number As Integer)
        ' Rows(0) requires the order to exist, and an unknown number throws here.
        With update_order_header("SELECTION", morder_number, "N", musername, "", 0, 0, 0, 0, "", "", "", 0, 0, "", "", 0, "", "", "", "", "", "").Tables(0).Rows(0)
            mpurchase_order = .Item("order_number")
            textordernumber.EditValue = mpurchase_order
            dateissued.EditValue = .Item("date_issued")
            ' Only a status of exactly "CLOSED" marks the order closed; any other status counts as
            ' open.
            mclosed = IIf(.Item("current_status").ToString = "CLOSED", "Y", "N")
            checkclosed.Checked = (mclosed = "Y")
            memocomments.Text = .Item("comments").ToString
            textfreight.EditValue = .Item("freight")
            LookUpSupplier.EditValue = .Item("supplier_code").ToString
            lookupcountry.EditValue = .Item("country").ToString
            textreference.Text = .Item("reference").ToString
            textinsurancerate.EditValue = .Item("insurance")
            dateexpected.EditValue = .Item("expected_arrival")
            lookupvessels.EditValue = .Item("expected_vessel").ToString
            lookupcurrency.EditValue = .Item("currency_code").ToString
            ' The rate is set after the currency because changing the currency runs
            ' lookupcurrency_EditValueChanged, which replaces the rate with get_exchange_rate.
            ' With this order, the order's saved rate is what stays on screen.
            textxchrate.EditValue = .Item("xchrate")
            cboagreement.EditValue = .Item("agreement_code").ToString
            cbo_cat_document_type.EditValue = .Item("document_type").ToString
            textdocumentnumber.Text = .Item("document_number").ToString
            textinvoicenumber.Text = .Item("invoice_number").ToString
            cbo_cat_regimes.EditValue = .Item("regime_code").ToString
        End With
        GridControl1.DataSource = update_order_item("SELECTION", mpurchase_order, "", 0, 0, musername, 0, 0, 0, 0, 0, "", 0, "N", 0, "", "", 0, 0, 0).Tables(0)
        ' A closed order locks saving, closing, adding, receiving and importing. Modifying items,
        ' printing and tax calculation stay available either way.
        btnsaveorder.Enabled = (mclosed = "N")
        btncloseorder.Enabled = btnsaveorder.Enabled
        btnaddItem.Enabled = btnsaveorder.Enabled
        btnreceiveall.Enabled = btnsaveorder.Enabled
        btnimport.Enabled = btnsaveorder.Enabled
        btnmodifyitems.Enabled = True
        btnPrintOrder.Enabled = True
        btncalculatetaxes.Enabled = True
    End Sub

    Private Sub btnaddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaddItem.Click
        ' The picker gets the order's agreement, supplier, currency and exchange rate, runs in
        ' ORDER mode, and is shown as a dialog owned by this form.
        Dim frmSelection As New FrmInventory
        frmSelection.magreement_type = cboagreement.EditValue & ""
        frmSelection.mcalling_mode = "ORDER"
        frmSelection.mponumber = textordernumber.Text
        frmSelection.msupplier_code = LookUpSupplier.EditValue & ""
        frmSelection.mcurrency_code = lookupcurrency.EditValue & ""
        frmSelection.mdefault_rate = Val(textxchrate.EditValue & "")
        frmSelection.StartPosition = FormStartPosition.CenterParent
        Me.AddOwnedForm(frmSelection)
        frmSelection.ShowDialog()
        ' After the dialog closes, the items grid is reloaded from the database, so whatever the
        ' picker saved appears here.
        GridControl1.DataSource = update_order_item("SELECTION", mpurchase_order, "", 0, 0, musername, 0, 0, 0, 0, 0, "", 0, "N", 0, "", "", 0, 0, 0).Tables(0)
    End Sub

    Private Sub btnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclear.Click
        ' Only hides the panel; the order fields keep their values.
        PurchaseOrderPanels.HideImmediately()
    End Sub

    Private Sub lookupcurrency_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lookupcurrency.EditValueChanged
        ' Every currency change, including one made by load_order, fetches a fresh rate for the
        ' selected code, and an empty selection is passed as "".
        textxchrate.EditValue = get_exchange_rate(lookupcurrency.EditValue & "")
    End Sub
End Class
