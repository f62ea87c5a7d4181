' Manages one purchase order on a single form: loading, editing and removing its line items,
' receiving them, closing the order, printing it, building a duty worksheet, and passing received
' lines to the main form for an import entry. Every line-item action goes through
' utilities.update_order_item with an operation word, and most of those calls rebind GridControl1
' to the first table returned. Double-clicking a grid row loads that line into the editors, stores
' its line_no in mitem_rowid and sets mitem_operation to "MODIFY", which enables save and remove.
' The save and remove handlers send mitem_rowid back and disable their buttons again. Class fields
' such as mpurchase_order, mclosed, mentry_number and the company fields feed the header, print,
' worksheet and attach code.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Partial Public Class FormPurchaseOrders
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Purchase Order Items "

    ''' <summary>
    ''' Copies one stored order line into the item editors. Row values reach this method as Object
    ''' and are converted to each parameter's type during the call. Lookups and combos receive codes
    ''' or ids, not captions, so the stored code must exist in each lookup's list for a caption to
    ''' appear.
    ''' </summary>
    Private Sub init_po_items(ByVal mquantity As Integer, ByVal mreceived As Integer, ByVal mstock_number As String, _
                                             ByVal mmemoitemname As String, _
                                             ByVal mmemotariffdescription As String, _
                                             ByVal mtariff_number As String, _
                                             ByVal mprice As Decimal, _
                                             ByVal mitem_rowid As Integer, _
                                             ByVal mimport_duty As Decimal, _
                                             ByVal mrrd As Integer, _
                                             ByVal met As Decimal, _
                                             ByVal mgst As Decimal, _
                                             ByVal mexciserate_id As Integer, _
                                             ByVal msupplementary1 As String, _
                                             ByVal mrpt_unit As String, _
                                             ByVal mpackage_code As String, _
                                             ByVal magreement_code As String, _
                                             ByVal mgross_weight As Decimal, _
                                             ByVal mnet_weight As Decimal, _
                                             ByVal mbonded As String, _
                                             ByVal mother_name As String)

        textquantity.EditValue = mquantity
        textreceived.EditValue = mreceived
        textstocknumber.Text = mstock_number
        MemoItemName.Text = mmemoitemname
        memotariffdescription.Text = mmemotariffdescription
        texttariffnumber.Text = mtariff_number
        textprice.EditValue = mprice
        textidrate.EditValue = mimport_duty
        lookuprrdtax.EditValue = mrrd
        textetrate.EditValue = met
        textgstrate.EditValue = mgst

        lookupexcisetax.EditValue = mexciserate_id
        textsupplDescription.Text = msupplementary1
        textrptunits.EditValue = mrpt_unit
        lookuppackages.EditValue = mpackage_code
        cbo_cat_agreements.EditValue = magreement_code


        textgrossweight.EditValue = mgross_weight
        textnetweight.EditValue = mnet_weight
        textitemdescription.Text = mother_name
        ' Only an exact "Y" ticks the box, so "y", "N", "" or any other value leaves it cleared.
        checkbonded.Checked = IIf(mbonded = "Y", True, False)

    End Sub

    ''' <summary>
    ''' Saves the line currently in the editors, using the operation in mitem_operation and the row
    ''' id in mitem_rowid, both set when a row is double-clicked.
    ''' </summary>
    Private Sub btnsaveitem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsaveitem.Click
        Dim mdataset As DataSet

        ' Arguments are positional, so their order must match update_order_item's parameter list.
        ' The bonded flag is sent back as "Y" or "N", the same form init_po_items reads.
        mdataset = utilities.update_order_item(mitem_operation, _
                                                    textordernumber.EditValue, _
                                                    textstocknumber.Text, _
                                                    textquantity.EditValue, _
                                                    textprice.EditValue, _
                                                    main.musername, _
                                                    textidrate.EditValue, _
                                                    textgstrate.EditValue, _
                                                    lookuprrdtax.EditValue, _
                                                    textetrate.EditValue, _
                                                    textreceived.EditValue, _
                                                    texttariffnumber.Text, _
                                                    mitem_rowid, _
                                                    IIf(checkbonded.Checked = True, "Y", "N"), _
                                                    lookupexcisetax.EditValue, _
                                                    lookuppackages.EditValue, _
                                                    cbo_cat_agreements.EditValue, _
                                                    textgrossweight.EditValue, _
                                                    textnetweight.EditValue, _
                                                    0)
        ' The grid shows the item list returned by the call, so the row just saved appears with
        ' its stored values.
        GridControl1.DataSource = mdataset.Tables(0)
        ' Both buttons stay off until another row is double-clicked, which prevents a second save
        ' or remove from reusing the old mitem_rowid.
        btnsaveitem.Enabled = False
        btnremove.Enabled = False

    End Sub

    ''' <summary>
    ''' Public variant for callers that choose the operation themselves. It always passes 0 as the
    ''' row id, ignores the returned dataset so the grid is not rebound, and disables only the save
    ''' button.
    ''' </summary>
    Public Sub save_order_item(ByVal mcurrent_operation As String)

        utilities.update_order_item(mcurrent_operation, _
                              textordernumber.EditValue, _
                              textstocknumber.Text, _
                              textquantity.EditValue, _
                              textprice.EditValue, _
                              main.musername, _
                              textidrate.EditValue, _
                              textgstrate.EditValue, _
                              lookuprrdtax.EditValue, _
                              textetrate.EditValue, _
                              textreceived.EditValue, _
                              texttariffnumber.Text, _
                              0, _
                              IIf(checkbonded.Checked = True, "Y", "N"), _
                              lookupexcisetax.EditValue, _
                              lookuppackages.EditValue, _
                              cbo_cat_agreements.EditValue, _
                              textgrossweight.EditValue, _
                              textnetweight.EditValue, _
                              0)

        btnsaveitem.Enabled = False


    End Sub



    ''' <summary>
    ''' Loads the focused grid line from the database, not from the grid's own copy, so the editors
    ''' show the stored values.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Dim mdataset As DataSet
        Dim myrow As DataRow




        ' Without this guard GetDataRow would return Nothing, and reading line_no from it would
        ' throw.
        If GridView1.RowCount = 0 Then Exit Sub

        myrow = GridView1.GetDataRow(GridView1.FocusedRowHandle)

        With myrow

            ' Kept in a class field because save and remove run later, in other handlers, and must
            ' target this same line.
            mitem_rowid = myrow("line_no")

            ' For "SELECTION" only the line number and user name carry meaning. Every other
            ' argument is a zero, empty or "N" placeholder that fills the positional list.
            mdataset = utilities.update_order_item("SELECTION", _
                                                     0, _
                                                     "", _
                                                     0, _
                                                     0, _
                                                     main.musername, _
                                                     0, _
                                                     0, _
                                                     0, _
                                                     0, _
                                                     0, _
                                                     "", _
                                                     myrow("line_no"), _
                                                     "N", _
                                                     0, _
                                                     "", _
                                                     "", _
                                                     0, _
                                                     0, _
                                                     0)

            ' When no row comes back, the editors keep their previous contents and the operation
            ' and buttons are left unchanged.
            If mdataset.Tables(0).Rows.Count > 0 Then

                With mdataset.Tables(0).Rows(0)


                    ' Only other_name is guarded with & "" against DBNull; a DBNull in any other
                    ' field fails conversion to that parameter's type and throws before any editor
                    ' is filled. The agreement argument is taken from the row like the others.
                    Call init_po_items(.Item("quantity"), _
                                       .Item("received"), _
                                       .Item("stock_no"), _
                                       .Item("item_name"), _
                                       .Item("tariff_description"), _
                                       .Item("tariff_no"), _
                                       .Item("price"), _
                                       .Item("line_no"), _
                                       .Item("import_duty"), _
                                       .Item("rrd"), _
                                       .Item("et"), _
                                       .Item("gst"), _
                                       .Item("exciserate_id"), _
                                       .Item("supplementary1"), _
                                       .Item("rpt_unit"), _
                                       .Item("package_code"), _
                                       .Item("agreement_code"), _
                                       .Item("gross_weight"), _
                                       .Item("net_weight"), _
                                       .Item("bonded"), _
                                       .Item("other_name") & "")

                End With
                ' Marks later saves as edits of an existing line rather than new ones.
                mitem_operation = "MODIFY"
                btnsaveitem.Enabled = True
                btnremove.Enabled = True

            End If

        End With


    End Sub

    ''' <summary>
    ''' Closing only closes the form; editor contents that have not been saved are not sent
    ''' anywhere.
    ''' </summary>
    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Prints the order through the XtraPurchaseOrder report. Detail rows come from
    ''' view_purchase_orders, and the header labels copy the editors' display text.
    ''' </summary>
    Private Sub btnPrintOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintOrder.Click

        Dim mdataset As DataSet
        ' The order number is bound as a parameter rather than concatenated into the SQL text.
        Dim mpurchases_sql As String = "select * from view_purchase_orders where order_number = @morder_number"
        Dim mparameters(0) As String
        Dim mvalues(0) As String
        Dim myreport = New XtraPurchaseOrder

        mparameters(0) = "@morder_number"
        ' EditValue is converted to String here because the parameter values array is typed
        ' String.
        mvalues(0) = textordernumber.EditValue
        mdataset = DataAccessLayer.generic_dataset(CommandType.Text, mpurchases_sql, mparameters, mvalues)

        myreport.DataSource = mdataset.Tables(0)

        myreport.xrcompanyname.Text = mcustomername
        myreport.xraddress.Text = maddress
        myreport.xrcity.Text = mcity
        ' The company name doubles as a horizontal watermark. Transparency 230 on DevExpress's
        ' 0–255 scale makes it very faint.
        myreport.Watermark.Text = mcustomername
        myreport.Watermark.TextDirection = DevExpress.XtraPrinting.Drawing.DirectionMode.Horizontal
        myreport.Watermark.TextTransparency = 230

        myreport.xrorder.Text = textordernumber.Text
        myreport.xrreference.Text = textreference.Text
        ' Lookups contribute their display Text, so the report prints captions rather than codes.
        myreport.xrsupplier.Text = LookUpSupplier.Text

        myreport.xrcountry.Text = lookupcountry.Text
        myreport.xrcurrency.Text = lookupcurrency.Text
        myreport.xrdateexpected.Text = dateexpected.Text
        myreport.xrdateissued.Text = dateissued.Text
        ' ShowPreview opens a non-modal preview, so this handler returns while the preview stays
        ' open.
        myreport.ShowPreview()

    End Sub

    ''' <summary>
    ''' Flags every line of the order as received in a single call. Only the order number and user
    ''' name carry meaning. The grid is rebound to the returned list.
    ''' </summary>
    Private Sub btnreceiveall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnreceiveall.Click
        Dim mdataset As DataSet

        ' Answering No leaves the order untouched.
        If MessageBox.Show("Receive ALL the items ordered?", "Flag Items as received.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        mdataset = utilities.update_order_item("RECEIVE_ALL", _
                                         textordernumber.EditValue, _
                                         "", _
                                         0, _
                                         0, _
                                         main.musername, _
                                         0, _
                                         0, _
                                         0, _
                                         0, _
                                         0, _
                                         "", _
                                         0, _
                                         "N", _
                                         0, "", "", 0, 0, 0)

        GridControl1.DataSource = mdataset.Tables(0)
        ' The button stays disabled for the rest of this form's session once the call has run.
        btnreceiveall.Enabled = False

    End Sub

#End Region

#Region "Update Header Information"

    ''' <summary>
    ''' Closes the order after confirmation and a rights check.
    ''' </summary>
    Private Sub btncloseorder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncloseorder.Click

        ' Confirmation comes before the rights check, so a user without CLOSE_PO confirms and the
        ' handler then exits without any message.
        If MessageBox.Show("Please confirm that you want to close PO # " & textordernumber.Text & "?", "Close selected Purchase Order.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        If Not SecuritySystem.check_rights("CLOSE_PO", main.musergroup, main.permissions_table) Then Exit Sub

        ' The order is identified by the class field mpurchase_order, while the messages show
        ' textordernumber. The expected date is converted to a string first, and zeros fill the
        ' numeric slots this operation leaves unset.
        update_order_header("CLOSE", _
                  mpurchase_order, _
                  mclosed, _
                  main.musername, _
                  memocomments.Text, _
                  textfreight.EditValue, _
                  textxchrate.EditValue, _
                  0, _
                  0, _
                  LookUpSupplier.EditValue, _
                  lookupcountry.EditValue, _
                  textreference.Text, _
                  0, _
                  textinsurancerate.EditValue, _
                  utilities.convert_date_to_string(dateexpected.EditValue), _
                  lookupvessels.EditValue, 0, _
                  lookupcurrency.EditValue, _
                  cboagreement.EditValue, _
                  cbo_cat_document_type.EditValue, _
                  textdocumentnumber.Text, _
                  textinvoicenumber.Text, _
                  cbo_cat_regimes.EditValue)

        ' Closing disables close, print and header save, so only exiting remains for this order.
        btncloseorder.Enabled = False
        btnPrintOrder.Enabled = False
        btnsaveorder.Enabled = False

        MessageBox.Show("Purchase Order No. " & textordernumber.Text & " has been closed.  Order will not appear on list", "Closing Purchase Order", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub


#End Region

#Region "Modify and Save Items directly on Grid"

    ''' <summary>
    ''' Makes grid columns 11, 12 and 17 editable and colours them salmon, which marks the edit
    ''' mode; save-all is enabled to end it.
    ''' </summary>
    Private Sub btnmodifyitems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnmodifyitems.Click
        ' With no rows there is nothing to edit, so the columns stay locked.
        If GridView1.RowCount = 0 Then Exit Sub

        GridColumn11.AppearanceCell.BackColor = Color.Salmon
        GridColumn12.AppearanceCell.BackColor = Color.Salmon
        GridColumn17.AppearanceCell.BackColor = Color.Salmon

        GridColumn11.OptionsColumn.AllowEdit = True
        GridColumn12.OptionsColumn.AllowEdit = True
        GridColumn17.OptionsColumn.AllowEdit = True
        btnsaveall.Enabled = True

    End Sub

    ''' <summary>
    ''' Ends grid edit mode. Values typed into the grid remain in its bound data source, and this
    ''' handler makes no database call.
    ''' </summary>
    Private Sub btnsaveall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsaveall.Click
        Dim mcount As Integer
        Dim mselection As Integer
        Dim t As Integer

        mcount = GridView1.DataRowCount
        mselection = 0

        For t = 0 To mcount - 1

            If GridView1.GetRowCellValue(t, "include") = "Y" Then
                If CDec(GridView1.GetRowCellValue(t, "received")) > 0 Then mselection = mselection + 1
            End If

        Next


        ' Restores the read-only state set up before editing: pale green columns, editing off and
        ' save-all disabled until the next modify.
        btnsaveall.Enabled = False

        GridColumn11.AppearanceCell.BackColor = Color.PaleGreen
        GridColumn12.AppearanceCell.BackColor = Color.PaleGreen
        GridColumn17.AppearanceCell.BackColor = Color.PaleGreen

        GridColumn11.OptionsColumn.AllowEdit = False
        GridColumn12.OptionsColumn.AllowEdit = False
        GridColumn17.OptionsColumn.AllowEdit = False

    End Sub

#End Region

#Region "Removing items from current PO"

    ''' <summary>
    ''' Removes the line identified by mitem_rowid, which the last double-click set, after
    ''' confirmation.
    ''' </summary>
    Private Sub btnremove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnremove.Click
        Dim mdataset As DataSet


        If MessageBox.Show("Remove the selected item?", "Remove Purchase Order Item.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub


        ' Tax-rate slots are sent as 0 because removal needs only the line identity and
        ' quantities.
        mdataset = utilities.update_order_item("REMOVE", _
                                          textordernumber.EditValue, _
                                          textstocknumber.Text, _
                                          textquantity.EditValue, _
                                          textprice.EditValue, _
                                          main.musername, _
                                          0, _
                                          0, _
                                          0, _
                                          0, _
                                          textreceived.EditValue, _
                                          texttariffnumber.Text, _
                                          mitem_rowid, _
                                          IIf(checkbonded.Checked = True, "Y", "N"), 0, "", "", 0, 0, 0)

        ' Rebinding shows the list without the removed line. Save and remove stay off until
        ' another row is loaded.
        GridControl1.DataSource = mdataset.Tables(0)
        btnsaveitem.Enabled = False
        btnremove.Enabled = False

    End Sub

#End Region

    ''' <summary>
    ''' Hides the details panel at once, without an animation.
    ''' </summary>
    Private Sub btnhidedetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhidedetails.Click
        details.HideImmediately()

    End Sub

    ''' <summary>
    ''' Opens the line-entry form in "PURCHASE" mode, seeded with the supplier, country and order
    ''' number. It is shown modally, and this form's grid is not refreshed afterwards.
    ''' </summary>
    Private Sub btnimport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnimport.Click

        If Not SecuritySystem.check_rights("IMPORT_POITEMS", main.musergroup, main.permissions_table) Then Exit Sub

        Dim msubv = New frmEntryLines
        msubv.calling_mode = "PURCHASE"
        msubv.msupplier_code = LookUpSupplier.EditValue
        msubv.mcountry_code = lookupcountry.EditValue

        msubv.textentrynumber.Text = textordernumber.Text

        msubv.ShowDialog(Me)


    End Sub
#Region "Order Worksheet"
    ''' <summary>
    ''' Builds the duty worksheet in strict order: cost ratios are computed and stored, then duties
    ''' are recalculated for each line, and only then is the view read for the report. Reordering
    ''' these steps would put stale figures on the worksheet.
    ''' </summary>
    Private Sub btncalculatetaxes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncalculatetaxes.Click

        Dim mdataset, dts As DataSet
        Dim myratios As New utilities.entry_ratios
        Dim mrow As Object


        Dim mtotal_po As Decimal
        ' Reads the first row's total_purchases, so the query must return at least one row for
        ' this order.
        mtotal_po = DataAccessLayer.get_total_purchase_order(mpurchase_order).Tables(0).Rows(0).Item("total_purchases")


        Dim mentry_worksheet As XtraPOWorkSheet


        ' Each charge (freight, insurance, drayage, other) is passed with the same exchange rate
        ' and currency as the order total. The ratios therefore assume all charges are in the
        ' order's currency.
        myratios = utilities.calculate_ratio(mtotal_po, _
                                             textxchrate.EditValue, _
                                             textfreight.EditValue, _
                                             textxchrate.EditValue, _
                                             lookupcurrency.EditValue, _
                                             textinsurancerate.EditValue, _
                                             textxchrate.EditValue, _
                                             lookupcurrency.EditValue, _
                                             textdrayagerate.EditValue, _
                                             textxchrate.EditValue, _
                                             lookupcurrency.EditValue, _
                                             textothercharges.EditValue, _
                                             textxchrate.EditValue, _
                                             lookupcurrency.EditValue, _
                                             0, 0, lookupcurrency.EditValue, False, lookupcurrency.EditValue, textxchrate.EditValue, 0)


        ' Only the BZ ratio is shown. All five ratios are written to the database in the next
        ' step.
        textcalculatedratio.Text = myratios.BZ_Ratio

        DataAccessLayer.update_cif_value(myratios.BZ_Ratio, myratios.FRT_ratio, myratios.INS_ratio, myratios.DRA_ratio, myratios.OTH_ratio, mpurchase_order, "PURCHASES")

        ' Lists every line number of the order, so each line's duties can be recalculated with the
        ' stored ratios.
        mdataset = DataAccessLayer.generic_dataset(CommandType.Text, "select line_no from data_purchase_orders_items where order_number = @morder_number", New String(0) {"@morder_number"}, New String(0) {mpurchase_order})

        For Each mrow In mdataset.Tables(0).Rows

            ' Each line is recalculated in its own call. An order with no lines skips this loop,
            ' and the worksheet then has no detail rows.
            DataAccessLayer.calculate_line_duties(mpurchase_order, mrow("line_no"), "PURCHASES")

        Next

        dts = DataAccessLayer.get_purchase_orders_view(mpurchase_order)


        mentry_worksheet = New XtraPOWorkSheet
        mentry_worksheet.xrpurchase_order_number.Text = mpurchase_order
        mentry_worksheet.xrdateissued.Text = dateissued.Text

        mentry_worksheet.xrvessel.Text = lookupvessels.Text
        mentry_worksheet.xrsupplier.Text = LookUpSupplier.Text
        mentry_worksheet.DataSource = dts.Tables(0)


        ' Shown as a modal dialog, so the handler waits until the preview is closed.
        mentry_worksheet.ShowPreviewDialog()

    End Sub
#End Region
    

#Region "attach PO to / create Import"
    ''' <summary>
    ''' Sends received lines to the owning main form for an import entry, then closes this form.
    ''' </summary>
    Private Sub BtnAttach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAttach.Click

        If Not SecuritySystem.check_rights("CREATE_FROMPO", main.musergroup, main.permissions_table) Then Exit Sub

        ' Owner is cast to FrmMain, so this form must have been shown with a FrmMain owner for
        ' load_selection to be reached.
        Dim mform As FrmMain = Me.Owner
        Dim mitems, mselection, m As Integer
        Dim mget_invoice As FormGetInvoice


        mitems = GridView1.DataRowCount
        mselection = 0

        ' Counts rows flagged "include" = "Y" with a received quantity above zero. For example, a
        ' row with "Y" and received 0 is not counted, and neither is a row with "N" and received
        ' 5.
        For m = 0 To mitems - 1

            If GridView1.GetRowCellValue(m, "include") = "Y" Then
                ' CDec converts the grid value, so received must hold a number for this check.
                If CDec(GridView1.GetRowCellValue(m, "received")) > 0 Then mselection = mselection + 1
            End If

        Next


        If mselection = 0 Then
            ' Both OK and Cancel end the attach, because the handler exits whatever is chosen.
            MessageBox.Show("Please select the records to be used and verify the quantity received", "Invalid records.  Cannot import", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            Exit Sub
        End If


        mget_invoice = New FormGetInvoice

        If mget_invoice.ShowDialog(Me) = Windows.Forms.DialogResult.Cancel Then Exit Sub

        ' This runs after the invoice dialog closes, unless it was cancelled.
        mform.load_selection(mentry_number)

        ' The form closes only after the main form has loaded the selection.
        Me.Close()
    End Sub
#End Region

End Class
