' Drives the line-item part of the main entry form: it opens lookup dialogs, prepares the item
' screen for a new item, saves the item, and resets the screen. A new item starts in
' new_item_from_inventory or new_item_from_bond, which set moperation to "ADDITION". The user then
' fills the controls and presses btnSaveitem. btnSaveitem_Click runs the permission, validation
' and weight checks before write_entry_items passes every field to utilities.update_entry_items.
' It then reloads the entry lists. init_line_item returns the controls to blank defaults and locks
' editing until another item is started. State shared between these steps lives in form fields
' such as moperation, mrecord_number, minvoice_number and mget_vin.
Imports System.Data.DataRow
Imports System.Math
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports MySql.Data.MySqlClient
Imports DevExpress.Export
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTabbedMdi
Imports Microsoft.Office.Interop

Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Turns the utility menu commands on or off together, except BarXMLExporter and
    ''' MNUASYCUDAFORMAT, which are set to True whatever menable is.
    ''' </summary>
    Private Sub init_utilities(ByVal menable As Boolean)
        BarbtnRatio.Enabled = menable
        BarResequence.Enabled = menable
        barbtnWeights.Enabled = menable
        BarResetRates.Enabled = menable
        Barerrorchecker.Enabled = menable
        Barinitializeitems.Enabled = menable
        BarXMLExporter.Enabled = True
        MNUASYCUDAFORMAT.Enabled = True
        BarImportTariff.Enabled = menable
        BarButtonDelete.Enabled = menable
        MnuWayBill.Enabled = menable
        BarRelink.Enabled = menable
        btncancelentry.Enabled = menable

    End Sub
    ''' <summary>
    ''' Keeps the given summary table in entry_controls_table, replacing any table held before.
    ''' </summary>
    Private Sub load_entries_control_table(ByVal summary_table As DataTable)
        entry_controls_table = summary_table
    End Sub

    ''' <summary>
    ''' Opens frmlocodes as a modal owned dialog with mloading_mode "ORIGINAL". The handler for
    ''' textPreviousPort differs only by passing "PREVIOUS".
    ''' </summary>
    Private Sub textloadingPort_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles textloadingPort.DoubleClick
        Dim fform As New frmlocodes
        fform.mloading_mode = "ORIGINAL"
        Me.AddOwnedForm(fform)
        fform.ShowDialog()
    End Sub

    Private Sub textPreviousPort_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles textPreviousPort.DoubleClick
        Dim fform As New frmlocodes
        fform.mloading_mode = "PREVIOUS"
        Me.AddOwnedForm(fform)
        fform.ShowDialog()
    End Sub

    ''' <summary>
    ''' The stock number can be typed only while the inventory box is checked. Otherwise it is
    ''' read-only.
    ''' </summary>
    Private Sub chkinventory_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkinventory.CheckedChanged
        If chkinventory.Checked = True Then
            textstocknumber.Properties.ReadOnly = False
        Else
            textstocknumber.Properties.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Puts the screen into addition mode and opens FormWarehouseManager modally with the current
    ''' entry number, regime and calling mode "ENTRY". The form is owned by this one, so it stays
    ''' tied to this form while the dialog is up.
    ''' </summary>
    Private Sub new_item_from_bond(ByVal magreement As String)
        btnSaveitem.Enabled = True
        moperation = "ADDITION"
        BarStaticItem9.Caption = moperation
        Dim form As New FormWarehouseManager
        form.mentrynumber = mentryNumber
        form.mcalling_mode = "ENTRY"
        form.mregime = cbo_cat_regimes.EditValue
        form.mcpc = "4070"
        form.WindowState = FormWindowState.Normal
        form.StartPosition = FormStartPosition.CenterParent
        form.magreement_type = magreement
        Me.AddOwnedForm(form)
        form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Prepares the item screen for a new item after clear_screen("INVENTORY"). When
    ''' check_inventory_mode is False, the header fields are blanked and save/delete are disabled.
    ''' Either way, the supplier, vehicle type and mget_vin = "N" are applied at the end.
    ''' </summary>
    Private Sub new_item_from_inventory(ByVal display_search_screen As Boolean, ByVal check_inventory_mode As Boolean, ByVal msupplier As String)
        clear_screen("INVENTORY")
        If check_inventory_mode = True Then
            XtraTabControl1.Enabled = True
            moperation = "ADDITION"
            BarStaticItem9.Caption = moperation
            ' Zero record and bonding numbers mark the item as not yet stored. write_entry_items
            ' also forces mrecord_number to 0 for "ADDITION".
            mrecord_number = 0
            mbonding_number = 0
            btnSaveitem.Enabled = True
            ' The invoice number is fetched only when none is remembered, so later items on the
            ' same entry reuse it.
            If minvoice_number = "" Then
                minvoice_number = utilities.get_invoice_number(mentryNumber)
            End If
            textItemInvoice.Text = minvoice_number
            textregime.Text = mregime_code
            DateItemInvoiceDate.Text = mIteminvoice_date
            textpagenumber.Text = mpage_number
            ' With inventory tracking, the stock lookup may be shown and focus goes straight to
            ' quantity. Without it, the stock number gets the fixed "00000000" and the user starts
            ' at the item name.
            If chkinventory.Checked = True Then
                If display_search_screen = True Then
                    show_inventory_screen()
                End If
                textinvoicequantity.Focus()
            Else
                textstocknumber.Text = "00000000"
                textitemname.Focus()
            End If
        Else
            textItemInvoice.Text = ""
            textregime.Text = ""
            DateItemInvoiceDate.Text = Date.Now
            textpagenumber.Text = ""
            btnSaveitem.Enabled = False
            btnDeleteItem.Enabled = False
            XtraTabControl1.Enabled = True
            XtraTariff.Enabled = True
        End If
        cbo_cat_item_supplier.EditValue = msupplier
        cbo_cat_vehicletype.EditValue = mvehicletype_code
        mget_vin = "N"
    End Sub
    ''' <summary>
    ''' Walks only the form's direct child controls and blanks each one that is a TextBox.
    ''' </summary>
    Private Sub clear_item()
        Dim ctrl As Control
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Opens the inventory lookup only when inventory tracking is checked, which matches when the
    ''' stock number is editable.
    ''' </summary>
    Private Sub textstocknumber_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles textstocknumber.DoubleClick
        If chkinventory.Checked = True Then
            load_inventory()
        End If
    End Sub

    Private Sub textstocknumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textstocknumber.KeyDown

    End Sub

    ''' <summary>
    ''' Any key pressed while the tariff box is empty or only blank opens the tariff lookup. Once it
    ''' holds text, keys are handled normally.
    ''' </summary>
    Private Sub texttariffnumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles texttariffnumber.KeyDown
        If texttariffnumber.Text.Trim.Length = 0 Then
            tariff_lookup()
        End If


    End Sub

    ''' <summary>
    ''' Shows frmTariff modally in "ENTRY" mode, pre-filled with whatever is in the tariff box.
    ''' </summary>
    Private Sub tariff_lookup()
        Dim form As New frmTariff
        form.mmode = "ENTRY"
        form.texttariff.Text = texttariffnumber.Text
        Me.AddOwnedForm(form)
        form.ShowDialog()
    End Sub


    ''' <summary>
    ''' The checks run in a fixed order: read-only mode, the ATTACH_ITEM right, validation, then
    ''' weights. Any failure leaves without writing.
    ''' </summary>
    Private Sub btnSaveitem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveitem.Click
        Dim load_status As Boolean
        If mread_only = True Then
            MessageBox.Show("This entry was opened in Read-only Mode.  Changes cannot be saved.", "Read-only Mode", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        'write the item first
        If SecuritySystem.check_rights("ATTACH_ITEM", musergroup, permissions_table) = False Then
            Exit Sub
        End If
        If DxValidationProvider1.Validate() = False Then
            MessageBox.Show("Please correct the indicated errors and then retry.", "Errors encountered while attempting the Save/update", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Or evaluates both sides, so both weights are read. A zero or negative value in either
        ' one rejects the save.
        If textgrossweight.EditValue <= 0 Or textnetweight.EditValue <= 0 Then
            MessageBox.Show("Please ensure that the gross/net weight of this item is valid.", "Invalid Item Weight", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Try

            load_status = False
            ' The package-default box decides whether write_entry_items copies the invoice
            ' quantity into the package count on an addition.
            write_entry_items(moperation, mget_vin, IIf(chkPkgDefault.Checked = True, True, False))

            mlast_supplier = cbo_cat_item_supplier.EditValue
            ' The supplier just used is remembered so the next item screen can start with it. The
            ' entries list is then reloaded so its totals reflect the saved item.
            load_entries("SELECTION", False, "N", musername)

            If checkrefresh.Checked = True Then
                load_entry_items("SELECTION", mentryNumber, 0, "")
            End If

            ' With auto-lookup on, the next item screen opens at once instead of the confirmation
            ' message.
            If chkautolookup.Checked = True Then
                load_item_screen(mentrytype, mlast_supplier)
            Else
                MessageBox.Show("Entry Record has been Saved/Updated", "Entry Item", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            btnSaveitem.Appearance.BackColor = Color.Beige

        Catch ex As Exception
            merror_message = Err.Description & "Error occurred while Saving Line Item.  Process attempted by :" & musername & "/" & gdb_customer & "."
            utilities.alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while Saving Line Item.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving.", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End Try


    End Sub
    ''' <summary>
    ''' Builds the item record from the screen controls and passes it to
    ''' utilities.update_entry_items. The moperation parameter hides the form field of the same
    ''' name, so the caller's value decides both the record handling and the grid update.
    ''' </summary>
    Public Sub write_entry_items(ByVal moperation As String, ByVal mvehicle As String, ByVal mpackage_default As Boolean)
        Dim mbonded As String = "N"
        Dim minvoice_cost As Decimal = 0
        Dim mdate As String
        Dim mline As Integer
        Dim midrate As Double
        Dim minvoice_amount As Decimal = 0
        Dim row As DataRow

        If chkBond.Checked = True Then
            mbonded = "Y"
        End If

        mline = 0
        minvoice_amount = 0

        'validate default vehicle value
        If moperation = "ADDITION" Then
            mline = 0
            If mvehicle = "Y" Then
                If textvehicleprice.EditValue = 0 Then
                    textvehicleprice.EditValue = textfobvalue.EditValue
                    textvehiclegvw.EditValue = textgrossweight.EditValue
                End If
            End If
        End If
        If utilities.check_numeric(textsupplWeight.Text) = True Then
            minvoice_cost = textsupplWeight.Text
        End If
        midrate = 0
        mdate = utilities.convert_date_to_string(DateItemInvoiceDate.EditValue)
        'handle differences in currency between entry currency and billing currency
        If cbocurrency.EditValue = cbo_cat_currencies.EditValue Then
            textExchangeRate.EditValue = textexchrate.EditValue
            midrate = textitemcost.EditValue
            minvoice_amount = CDec(midrate)

        Else
            midrate = CDbl(textitemcost.EditValue)
            minvoice_amount = Math.Round((textitemcost.EditValue * textExchangeRate.EditValue) / textexchrate.EditValue, 2)
        End If
        ' The converted amount is shown in textitemfob and is also the value written as the
        ' invoice amount.
        textitemfob.EditValue = minvoice_amount
        ' Additions are written with record and line number 0. Any other operation reuses the row
        ' id and line number held in the hidden fields.
        If moperation = "ADDITION" Then
            mrecord_number = 0
            mline = 0
            If mpackage_default = True Then
                textpackages.EditValue = textinvoicequantity.EditValue
            End If
        Else
            mrecord_number = textrowid.EditValue
            mline = textlinenumber.EditValue
        End If
        'Write the item record
        utilities.update_entry_items(moperation, mentrytype, _
                                     textstocknumber.Text, texttariffnumber.Text, _
                                    textinvoicequantity.EditValue, _
                                   textitemname.Text, _
                                  textgrossweight.EditValue, textnetweight.EditValue, _
                                 cbopackages.EditValue, _
                                minvoice_amount, textadditional.EditValue, textdiscount.EditValue, _
                                cbocurrency.EditValue, _
                               textExchangeRate.EditValue, _
                              textregime.Text, textcpc.Text, _
                             textprocedure.Text, _
                            textsupplWeight.EditValue, _
                           textsupplDescription.Text, _
                          textmultiple.Text, textentrygroup.EditValue, _
                         cbocountryofOrigin.EditValue, textrptunits.Text, _
                        textpreceeding.Text, textItemInvoice.Text, _
                       textpagenumber.EditValue, textpurchaseorder.Text, _
                      textimportlicense.Text, _
                       textidrate.EditValue, textgstrate.EditValue, _
                       textetrate.EditValue, textrrdrate.EditValue, _
                      cboagreementB.EditValue, textunit.EditValue, _
                     textrrdcalculationMode.Text, _
                    textsuppl_weight_unit.Text, _
                   textpackinglist.EditValue, textidexemptrate.EditValue, _
                  textgstexemptrate.EditValue, _
                 textetexemptrate.EditValue, textrrdexemptrate.EditValue, _
                                textcalculationMode.Text, _
                               textsupplementaryqty.EditValue, _
                              textvehiclevin.Text, textvehicleyear.Text, _
                             textvehiclemake.Text, _
                            textvehiclecolor.Text, _
                           textvehiclemileage.Text, _
                          textvehiclegvw.Text, textvehicleEngCapacity.EditValue, _
                         textvehicleClass.Text, textvehiclepaxCapacity.EditValue, _
                        textvehicleLicense.Text, _
                       textvehiclebill.Text, textvehicleprice.EditValue, _
                      cbo_cat_vehicletype.EditValue, textvehicleengine.Text, _
                     mbonded, mentryNumber, mrecord_number, textpackages.EditValue, _
    textpackinglist.EditValue, mdate, textrepresentative.Text, musername, _
    cbo_cat_suppliers.EditValue, CLng(Val(textbondingnumber.Text)), textexciseexemption.EditValue, lookupexcisetax.EditValue, Val(lookuprrdtax.EditValue), textcifvalue.EditValue, 0, 0, 0, 0, 0, 0, 0, mline, "N", textex_symbol.Text, Val(textexcise_divisor.EditValue), textexrate.EditValue, CDec(midrate), 0, "", textsocialfeecode.Text, textadminfeecode.Text)

        'if this is a modify action update data grid
        If moperation = "MODIFY" Then
            row = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            row.Item("quantity") = textinvoicequantity.Text
            row.Item("description") = textitemname.Text
            row.Item("invoice_amount") = minvoice_amount
            row.Item("tariff_no") = texttariffnumber.Text
            row.Item("country_code") = cbocountryofOrigin.EditValue
            row.Item("entry_code") = textmultiple.Text
            row.Item("entry_group") = textentrygroup.Text
            row.AcceptChanges()
        Else
        End If

    End Sub

    ''' <summary>
    ''' Takes the regime and code from the focused row of GridView3 into the item fields and
    ''' switches to the items tab. An empty grid does nothing.
    ''' </summary>
    Private Sub GridView3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles cpcgrid.DoubleClick
        Dim row1 As System.Data.DataRow
        If GridView3.RowCount = 0 Then
            Exit Sub
        End If
        row1 = GridView3.GetDataRow(GridView3.FocusedRowHandle)

        textregime.Text = row1.Item("regime")
        textcpc.Text = row1.Item("code")
        XtraTabControl1.SelectedTabPage = XtraItemsTab
    End Sub

    ''' <summary>
    ''' Opens FrmDefaultValues as a modal dialog owned by this form.
    ''' </summary>
    Private Sub BarBtnDefaults_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim form As New FrmDefaultValues
        form.ShowDialog(Me)

    End Sub

    Private Sub textcpc_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles textcpc.DoubleClick
        show_regimes()

    End Sub

    ''' <summary>
    ''' mmode is "REGIME" only while textcpc has focus and is cleared when focus leaves.
    ''' </summary>
    Private Sub textcpc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles textcpc.GotFocus
        mmode = "REGIME"
    End Sub

    Private Sub textcpc_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles textcpc.LostFocus
        mmode = ""

    End Sub

    ''' <summary>
    ''' Returns every line-item control to its blank or zero default. It then locks the item tabs,
    ''' the save/delete/classify buttons and the stock number until a new item is started.
    ''' </summary>
    Private Sub init_line_item()
        textstocknumber.Text = ""
        texttariffnumber.Text = ""
        textinvoicequantity.Text = ""
        textitemname.Text = ""
        texttariffdescription.Text = ""
        textinventorydescription.Text = ""
        textpackages.Text = 0
        textgrossweight.Text = 0.0
        textnetweight.Text = 0.0
        cbopackages.EditValue = ""
        textitemcost.Text = 0.0
        textadditional.Text = 0.0
        textdiscount.Text = 0.0
        cbocurrency.EditValue = ""
        textExchangeRate.Text = 0.0
        textitemfob.EditValue = 0.0
        chkBond.Checked = False
        textsourceentry.Text = ""
        textbondingnumber.Text = 0
        LabelTbookWarning.Visible = False
        ' mregimechange is held False while textregime is blanked and set back to True afterwards.
        ' Code that reads the flag therefore sees the clear as an internal reset.
        mregimechange = False
        textregime.Text = ""
        mregimechange = True
        textcpc.Text = ""
        textprocedure.Text = ""
        textsupplWeight.Text = 0.0
        textsupplDescription.Text = ""
        textsupplementaryqty.Text = 0.0
        textsuppl_weight_unit.Text = ""
        ' The multiple and entry group start at 1, not 0.
        textmultiple.Text = 1
        textentrygroup.Text = 1
        cbocountryofOrigin.EditValue = ""
        textrptunits.Text = ""
        textpreceeding.Text = ""
        textItemInvoice.Text = ""
        textpagenumber.Text = 0
        textpurchaseorder.Text = ""
        textimportlicense.Text = ""
        textrepacking.Text = 0
        textpackinglist.Text = 0
        textfreight.Text = 0
        cbo_cat_item_supplier.EditValue = ""
        mline_number = 0
        cboagreementB.EditValue = ""
        textcifvalue.Text = 0
        textcifBase.Text = 0
        DateItemInvoiceDate.EditValue = Date.Today
        textidrate.Text = 0.0
        textidexemptrate.Text = 0.0
        textcalculationMode.Text = ""
        textimport.Text = 0.0
        textgstrate.Text = 0.0
        textgstexemptrate.Text = 0.0
        textgst.Text = 0.0
        textetrate.Text = 0.0
        textetexemptrate.Text = 0.0
        textenvironmental.Text = 0.0
        textrrdrate.Text = 0.0
        lookuprrdtax.EditValue = 0.0
        textrrdexemptrate.Text = 0.0
        textrrdcalculationMode.Text = ""
        textrrd.Text = 0.0
        lookupexcisetax.EditValue = 0.0
        textexciseexemption.Text = 0.0
        textex_symbol.EditValue = ""
        textexrate.EditValue = 0.0
        ' The excise divisor is reset to 1, not 0, because write_entry_items passes it as the
        ' divisor value.
        textexcise_divisor.EditValue = 1
        textexcise.Text = 0
        btnSaveitem.Enabled = False
        btnDeleteItem.Enabled = False
        btnclassify.Enabled = False
        XtraTabControl1.Enabled = False
        textstocknumber.Properties.ReadOnly = True
        btnaddlcost.Enabled = True
        ' The vehicle tab is hidden and mget_vin is set to "N" so a fresh item is not treated as a
        ' vehicle.
        XtraVehicleTab.PageVisible = False
        mget_vin = "N"
        textvehiclevin.Text = ""
        textvehiclemake.Text = ""
        textvehiclecolor.Text = ""
        textvehicleyear.Text = ""
        textvehicleEngCapacity.Text = ""
        textvehicleClass.Text = ""
        textvehicleLicense.Text = ""
        textvehiclebill.Text = ""
        cbo_cat_vehicletype.EditValue = ""
        textvehiclegvw.Text = 0.0
        textvehicleprice.Text = 0
        textvehiclepaxCapacity.Text = 0
        textvehicleengine.Text = 0
        ' Zero row id and line number are what a later modify would read back from these hidden
        ' fields.
        textrowid.EditValue = 0
        textlinenumber.EditValue = 0
        textcostings.EditValue = 0
        textfobvalue.EditValue = 0

    End Sub


End Class
