' Attaches a chosen inventory item to the form that opened this dialog, and saves inventory
' records. Both attach buttons run the same checks on rights, supplementary quantity and weights.
' They then write social and admin fee codes onto the owner form and call load_selection, which
' looks up tariff rates and fills the owner form. mcalling_mode decides whether Me.Owner is
' treated as an entry form (FrmMain) or a purchase order form (FormPurchaseOrders). moperation is
' shared between btnNew_Click, which sets it to ADDITION, and save_item, which switches it to
' MODIFY after a save succeeds.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraLayout.Utils
Partial Public Class FrmInventory
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Attach-and-close: passes reload False to load_selection, so after the item is added the
    ''' entry's total FOB is refreshed and the dialog closes.
    ''' </summary>
    Private Sub BtnAttach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAttach.Click
        ' Check if the user has rights to attach an item.
        If Not check_rights("ATTACH_ITEM", musergroup, permissions_table) Then
            Return
        End If
        ' The supplementary quantity is checked only when the selected item requires one; in that
        ' case zero or a negative value stops the attach.
        If msupplementary_required Then
            If textsupplementaryqty.EditValue <= 0 Then
                MessageBox.Show("Supplementary Quantity is required for the selected Item.", _
                              "Invalid Supplementary Quantity.", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
        End If
        ' Appending an empty string turns an unset (Nothing) editor value into "", so an empty
        ' gross or net weight is caught here before the zero test below.
        If textgrossweight.EditValue & "" = "" Or textnetweight.EditValue & "" = "" Then
            MessageBox.Show("Please provide the Gross/Net Weight then retry the operation.", "Invalid weights", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return

        ElseIf textgrossweight.EditValue = "0" Or textnetweight.EditValue = "0" Then
            MessageBox.Show("Please provide the Gross/Net Weight then retry the operation.", "Invalid weights", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        ' Fee codes are written onto the owner form before load_selection adds the item. Both
        ' lookups scan the same mextend_social_table and tell social rows from admin rows by
        ' code_type.
        load_main_social(mextend_social_table, gdefault_social_fee_code, texttariff_no.Text)
        load_main_admin(mextend_social_table, gdefault_admin_fee_code, texttariff_no.Text)

        load_selection("NEXT", False)
    End Sub
    ''' <summary>
    ''' Works only when mcalling_mode is ENTRY. It starts from the default social fee code for the
    ''' entry form's regime and CPC, then lets any extended-table row with the same regime, CPC and
    ''' tariff and code_type SOCIAL replace it. For example, a default of S1 and two matching rows
    ''' with S2 then S3 gives S3, because the last match wins. The result goes into the owner's
    ''' textsocialfeecode.
    ''' </summary>
    Public Sub load_main_social(ByVal mextended_table As DataTable, ByVal mdefault_social_code As String, ByVal mtariff_code As String)
        Dim msocial_fee_code As String = ""
        If mcalling_mode = "ENTRY" Then
            Dim mEntryForm As FrmMain
            mEntryForm = Me.Owner
            Dim mregime, mcpc, msocial_fee_coded As String
            mregime = mEntryForm.textregime.Text
            mcpc = mEntryForm.textcpc.Text
            Dim lrow As DataRow
            msocial_fee_code = get_default_social_fee_code(mregime, mcpc, mregime_cpc_table)
            For Each lrow In mextended_table.Rows
                ' VB's And evaluates all four comparisons on every row; a row must match all of
                ' them to override the fee code.
                If (mregime = lrow("regime_code")) And (mcpc = lrow("cpc_code")) And (mtariff_code = lrow("tariff_code")) And (lrow("code_type") = "SOCIAL") Then
                    msocial_fee_code = lrow("fee_code")
                End If
            Next
            With mEntryForm
                .textsocialfeecode.Text = msocial_fee_code
            End With
        End If
        If mcalling_mode = "ORDER" Then
        End If

    End Sub    'load_main_social
    ''' <summary>
    ''' Same scheme as load_main_social, but for ADMIN rows. It starts from
    ''' get_default_admin_fee_code and writes the result into the owner's textadminfeecode.
    ''' </summary>
    Public Sub load_main_admin(ByVal mextended_table As DataTable, ByVal mdefault_admin_code As String, ByVal mtariff_code As String)
        Dim madmin_fee_code As String = ""
        If mcalling_mode = "ENTRY" Then
            Dim mEntryForm As FrmMain
            mEntryForm = Me.Owner
            Dim mregime, mcpc, madmin_fee_coded As String
            mregime = mEntryForm.textregime.Text
            mcpc = mEntryForm.textcpc.Text
            Dim lrow As DataRow
            madmin_fee_code = get_default_admin_fee_code(mregime, mcpc, mregime_cpc_table)
            For Each lrow In mextended_table.Rows
                If (mregime = lrow("regime_code")) And (mcpc = lrow("cpc_code")) And (mtariff_code = lrow("tariff_code")) And (lrow("code_type") = "ADMIN") Then
                    madmin_fee_code = lrow("fee_code")
                End If
            Next
            With mEntryForm
                .textadminfeecode.Text = madmin_fee_code
            End With
        End If
        If mcalling_mode = "ORDER" Then
        End If
    End Sub    'load_main_admin

    ''' <summary>
    ''' Attach-and-continue: runs the same checks as BtnAttach_Click, but passes reload True so the
    ''' dialog stays open. It then disables this button and reopens the stock number field for the
    ''' next item.
    ''' </summary>
    Private Sub btnattach_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnattach_Next.Click
        If Not check_rights("ATTACH_ITEM", musergroup, permissions_table) Then
            Return
        End If
        If msupplementary_required Then
            If textsupplementaryqty.EditValue <= 0 Then
                MessageBox.Show("Supplementary Quantity is required for the selected Item.", _
                              "Invalid Supplementary Quantity.", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
        End If
        If textgrossweight.EditValue & "" = "" Or textnetweight.EditValue & "" = "" Then
            MessageBox.Show("Please provide the Gross/Net Weight then retry the operation.", "Invalid weights", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return

        ElseIf textgrossweight.EditValue = "0" Or textnetweight.EditValue = "0" Then
            MessageBox.Show("Please provide the Gross/Net Weight then retry the operation.", "Invalid weights", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        load_main_social(mextend_social_table, gdefault_social_fee_code, texttariff_no.Text)
        load_main_admin(mextend_social_table, gdefault_admin_fee_code, texttariff_no.Text)

        Call load_selection("NEXT", True)
        btnattach_Next.Enabled = False
        textstocknumber.Properties.ReadOnly = False
        textstocknumber.Focus()
    End Sub
    ''' <summary>
    ''' Needs a focused row in GridView1; the tariff number comes from that row, not from
    ''' texttariff_no. It fetches the tariff's rates and stops if none come back. It then pushes
    ''' quantities, weights and rates to the owner form and, in NEXT mode, saves the item there.
    ''' When reload is False it closes this dialog at the end.
    ''' </summary>
    Private Sub load_selection(ByVal msaving_mode As String, ByVal reload As Boolean)
        ' Reload is a boolean used to determine if the dialog should hide after the process has been completed.
        If GridView1.RowCount = 0 Then
            Return
        End If
        Dim mvin_required As String = ""
        Dim lrow As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        Dim mtariffcode As String = lrow("tariff_no").ToString
        ' The RATES lookup is filtered by the tariff number and magreement_type. Only the first
        ' returned row is read below.
        Dim mDatasetTariff As DataSet = sp_cat_tariff_book("RATES", mtariffcode, "", magreement_type, "", "", "", "", "", "", "", "", "")
        If mDatasetTariff.Tables(0).Rows.Count = 0 Then
            MessageBox.Show("No records returned.  Please check tariff number", "Empty Search",
               MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        ' vin_required ("Y" or otherwise) is passed to write_entry_items and decides whether the
        ' entry form's vehicle tab is shown.
        mvin_required = mDatasetTariff.Tables(0).Rows(0)("vin_required")
        ' Validation through DxValidationProvider3 applies only in NEXT mode.
        If msaving_mode = "NEXT" Then
            If Not DxValidationProvider3.Validate() Then
                MessageBox.Show("Please correct the errors and retry", "Missing / Invalid Information",
               MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
        End If
        If mshowEntryQtyInvoiced Then
            ' When the invoiced-quantity fields are in use, a zero quantity or a zero FOB value
            ' blocks the attach and puts focus back on the quantity.
            If textinvoicequantity.EditValue = 0 Or textfobvalue.EditValue = 0 Then
                MessageBox.Show("Please enter the Invoice Quantity and the Fob Value.",
                            "Invalid / Missing Information", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Information)
                textinvoicequantity.Focus()
                Return
            End If
        End If
        If mcalling_mode = "ENTRY" Then
            Dim mEntryForm As FrmMain
            mlast_invoice = textinvoice.Text
            mEntryForm = Me.Owner
            load_main_rates(mEntryForm, mDatasetTariff)
            ' Weights are per unit here and are multiplied by the invoice quantity. For example, a
            ' gross weight of 2.5 with a quantity of 10 sends 25.
            load_main_other(mEntryForm, cbo_cat_currencies.EditValue, mcurrent_rate, textitemname.Text, _
                            0, textstockqty.Text,
                            cbo_Cat_packagetype.EditValue, cbo_cat_regime.EditValue, _
                            textcpccode.Text, textgeneralprocedure.Text, cbo_cat_country.EditValue, _
                            textstocknumber.Text, (textinvoicequantity.EditValue * textgrossweight.EditValue), _
                            (textinvoicequantity.EditValue * textnetweight.EditValue), _
                            textsupplementaryqty.EditValue, _
                            textinvoicequantity.EditValue, _
                            textfobvalue.EditValue, textinvoice.Text, 1)
            With mEntryForm
                If checkbond.Checked = True Then
                    .chkBond.Checked = True
                End If
                ' Each attach resets the entry's processing stage to NEEDS GROUPING and its
                ' bonding number to 0, whatever they were before.
                .textprocessingstage.Text = "NEEDS GROUPING"
                .textbondingnumber.Text = 0
                If msaving_mode = "NEXT" Then
                    ' The item is written first, then the entry list is reloaded. The entry's item
                    ' list is reloaded only when the entry form's checkrefresh box is ticked.
                    .write_entry_items("ADDITION", mvin_required, .chkPkgDefault.Checked)
                    .load_entries("SELECTION", False, "N", musername)
                    If .checkrefresh.Checked Then
                        .load_entry_items("SELECTION", .textentrynumber.Text, 0, "")
                    End If
                    .btnSaveitem.Enabled = True
                    switch_label_color()
                    labelMessage.Text = "Last Added:" & textitemname.Text
                    ' init_screen clears this dialog. The stock number is then re-enabled and
                    ' blanked, and focus goes to the item grid for the next pick.
                    init_screen()
                    textstocknumber.Enabled = True
                    textstocknumber.Text = ""
                    GridControl1.Focus()
                End If
                ' If any of the entry's RRD, calculation or excise modes is "D", the supplementary
                ' quantity controls are shown again after the reset.
                If .textrrdcalculationMode.EditValue = "D" Or _
                        .textcalculationMode.EditValue = "D" Or _
                        .textex_symbol.EditValue = "D" Then
                    labelsupplQty.Visible = True
                    textsupplementaryqty.Visible = True
                    btnconversiontool.Visible = True
                End If
                If mvin_required = "Y" Then
                    .XtraVehicleTab.PageVisible = True
                Else
                    .XtraVehicleTab.PageVisible = False
                End If
            End With
        End If
        If mcalling_mode = "ORDER" Then
            Dim purchase_order As FormPurchaseOrders
            purchase_order = Me.Owner
            With purchase_order
                .texttariffnumber.Text = mDatasetTariff.Tables(0).Rows(0)("tariff_no").ToString
                .MemoItemName.Text = lrow("item_name").ToString
                .memotariffdescription.Text = mDatasetTariff.Tables(0).Rows(0)("description").ToString
                .textstocknumber.Text = textstocknumber.Text
                .textquantity.EditValue = textinvoicequantity.EditValue
                ' The order price is the unit price, FOB divided by quantity. For example, an FOB
                ' of 150 over 10 units gives 15.
                .textprice.EditValue = (textfobvalue.EditValue / textinvoicequantity.EditValue)
                .textrptunits.Text = mDatasetTariff.Tables(0).Rows(0)("rpt_unit").ToString
                .textidrate.Text = mDatasetTariff.Tables(0).Rows(0)("id_rate").ToString
                .textgstrate.Text = mDatasetTariff.Tables(0).Rows(0)("gst_rate").ToString
                .textetrate.Text = mDatasetTariff.Tables(0).Rows(0)("et_rate").ToString
                .lookuprrdtax.EditValue = mDatasetTariff.Tables(0).Rows(0)("rrdrate_id").ToString
                .lookupexcisetax.EditValue = mDatasetTariff.Tables(0).Rows(0)("excise_rate").ToString
                .cbo_cat_agreements.EditValue = lookupsupplier.EditValue
                .textrrdcalculationMode.Text = mDatasetTariff.Tables(0).Rows(0)("rrd_mode").ToString
                .textcalculationMode.Text = mDatasetTariff.Tables(0).Rows(0)("calculation_mode").ToString
                .textsuppl_weight_unit.Text = mDatasetTariff.Tables(0).Rows(0)("supplementary1").ToString
                .textsupplDescription.Text = mDatasetTariff.Tables(0).Rows(0)("supplementary2").ToString
                ' Gross and net weights are scaled by the invoice quantity; a per-unit weight of
                ' zero or less is sent as 0.
                If textgrossweight.EditValue > 0 Then
                    .textgrossweight.EditValue = textgrossweight.EditValue * textinvoicequantity.EditValue
                Else
                    .textgrossweight.EditValue = 0
                End If
                If textnetweight.EditValue > 0 Then
                    .textnetweight.EditValue = textnetweight.EditValue * textinvoicequantity.EditValue
                Else
                    .textnetweight.EditValue = 0
                End If
                .checkbonded.Checked = checkbond.Checked
                .lookuppackages.EditValue = cbo_Cat_packagetype.EditValue
                If msaving_mode = "NEXT" Then
                    ' In NEXT mode the order item is saved on the purchase order form, then this
                    ' dialog is reset for the next item.
                    .save_order_item("ADDITION")
                    labelMessage.Text = "Last Added:" & textitemname.Text
                    switch_label_color()
                    init_screen()
                    GridControl1.Focus()
                End If
            End With
        End If
        ' Only the attach-and-close path gets here with reload False. It recalculates the entry's
        ' total FOB from the stored entry, then closes.
        If reload = False Then
            If mcalling_mode = "ENTRY" Then
                Dim EntryForm As FrmMain
                EntryForm = Me.Owner
                With EntryForm
                    .texttotalfob.EditValue = refresh_fob(.textentrynumber.EditValue)
                End With
            End If
            Me.Close()
        End If
    End Sub    'load_selection
    ''' <summary>
    ''' The right checked depends on msecurity_name, which btnNew_Click sets to CREATE_INVENTORY
    ''' before an addition.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Not check_rights(msecurity_name, musergroup, permissions_table) Then
            Return
        End If
        save_item()
    End Sub
    ' Function is used to save inventory item.
    Private Sub save_item()
        ' The checkbaha tick is stored as the flag "Y" or "N".
        Dim mbaha As String = "N"
        Dim mEdiMessagetext As String = ""
        ' Resets the save button's text colour and the tariff field's read-only background at the
        ' start of every save attempt.
        btnSave.Appearance.ForeColor = Color.Black
        texttariff_no.Properties.AppearanceReadOnly.BackColor = Color.WhiteSmoke
        If checkbaha.Checked Then
            mbaha = "Y"
        End If
        Try
            If Not DxValidationProvider1.Validate() Then
                MessageBox.Show("Unable to Save Inventory Item. Please provide the missing information and retry.", "Invalid / Missing Information",
               MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
            ' The tariff number is passed as the @mtariff_no parameter, not built into the SQL
            ' text; a save stops if no matching row exists.
            Dim sSQL As String = "select tariff_no from cat_tariff_book where tariff_no = @mtariff_no "
            Dim mlistp() As String = {"mtariff_no"}
            Dim mlists() As String = {texttariff_no.Text}
            Dim mDataSet As DataSet = generic_dataset(CommandType.Text, sSQL, mlistp, mlists)
            If mDataSet.Tables(0).Rows.Count = 0 Then
                MessageBox.Show("Please verify/Check the Tariff Number.  Record not saved", "Invalid Tariff #",
               MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
            Call sp_cat_inventory(moperation,
                                  textstocknumber.Text,
                                  cbo_cat_departments.EditValue.ToString, textitemname.Text, textdescription.Text, cbo_Cat_packagetype.EditValue.ToString,
                                  textstockqty.EditValue, textnetweight.EditValue,
                                  textgrossweight.EditValue,
                                  texttariff_no.Text, texteccode.Text, textcpccode.Text,
                                  textwholesale.Text, cbo_cat_warehouses.EditValue,
                                  mbaha, textretail.EditValue, textwholesale.EditValue,
                                  cbo_cat_regime.EditValue, lookupsupplier.EditValue, cbo_cat_country.EditValue,
                                  textreorder.Text, textgeneralprocedure.Text,
                                  cbo_cat_category.EditValue, "", TextListPrice.EditValue, musername)
            ' Once a save succeeds the record exists, so later saves from this screen update it
            ' instead of adding it again.
            moperation = "MODIFY"
            If mcalling_mode = "ENTRY" Then
                Dim morig As String = ""
                ' The reminder to save the entry is added only when the invoiced-quantity fields
                ' are not in use. The saved tariff number is also copied to the entry form, and
                ' its tariff warning label is cleared.
                If mshowEntryQtyInvoiced = False Then
                    morig = "  Please remember to save the Entry."
                End If
                Dim mEntryForm As FrmMain
                mEntryForm = Me.Owner
                With mEntryForm
                    .texttariffnumber.Text = texttariff_no.Text
                    .LabelTbookWarning.Text = ""
                    MessageBox.Show("Inventory data has been updated. " & morig, "Inventory Item", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End With
            Else
                MessageBox.Show("Record has been Saved", "Inventory Item", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch
            Dim mSubject As String = ""
            Dim mTitle As String = "Inventory Record."
            ' Err.Description holds the failure text. It is combined with the user and customer
            ' names and emailed to gsupport_email before the user is told to contact the
            ' administrator.
            mEdiMessagetext = Err.Description & "Error occurred while Saving " & mTitle & "  Process attempted by :" & musername & "/" & gdb_customer & "."
            Call alreno_email(gsupport_email, "Ce Errors - " & gdb_name, mEdiMessagetext, "")
            MessageBox.Show("Errors were encountered while Saving " & mTitle & "  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving " & mTitle,
                        MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Puts the screen into add mode: hides the supplementary quantity controls, clears the fields
    ''' and reopens the stock number for typing. The next save then runs as ADDITION under the
    ''' CREATE_INVENTORY right.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        labelsupplQty.Visible = False
        textsupplementaryqty.Visible = False
        btnconversiontool.Visible = False
        moperation = "ADDITION"
        btnSave.Enabled = True
        textsearchmode.Text = "Add Mode"
        init_screen()
        msecurity_name = "CREATE_INVENTORY"
        textstocknumber.Text = ""
        textstocknumber.Properties.ReadOnly = False
        textstocknumber.Focus()
    End Sub
    Private Sub GridView2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView2.DoubleClick
        ' Double-clicking a regime/CPC row copies both the regime and its code into the item
        ' fields; an empty grid is ignored.
        If GridView2.RowCount = 0 Then
            Return
        End If
        Dim lrow As DataRow = GridView2.GetDataRow(GridView2.FocusedRowHandle)
        cbo_cat_regime.EditValue = lrow("regime").ToString
        textcpccode.Text = lrow("code").ToString
    End Sub
    Private Sub GridView3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView3.DoubleClick
        ' Copies the double-clicked general procedure code into textgeneralprocedure.
        If GridView3.RowCount = 0 Then
            Return
        End If
        Dim lrow As DataRow = GridView3.GetDataRow(GridView3.FocusedRowHandle)
        textgeneralprocedure.Text = lrow("code").ToString
    End Sub
    'GridView4_DoubleClick
    Private Sub GridView4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl4.DoubleClick, GridView4.DoubleClick
        ' Wired to both the grid control and its view. It copies the focused supplier's code into
        ' lookupsupplier and enables the supplier button.
        If GridView4.RowCount = 0 Then
            Return
        End If
        Dim lrow As DataRow = GridView4.GetDataRow(GridView4.FocusedRowHandle)
        lookupsupplier.EditValue = lrow("code").ToString
        btnsupplier.Enabled = True
    End Sub
End Class    'FrmInventory
