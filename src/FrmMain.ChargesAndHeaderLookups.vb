' This partial class is the code behind a declaration-entry form. It recalculates per-line
' charges, deletes and reloads line items, prints a charge listing and an out-of-charge note,
' searches entry headers, and fills address and code fields from lookup selections. It also loads
' a summary item into editable fields. Most database work goes through generic_updater or
' generic_dataset, which take a name array and a value array matched by position. Almost every
' call is keyed by the form field mentryNumber, which identifies the open entry. The focused row
' of a grid view selects which line an action applies to.
Imports Entries.SearchMod
Imports Entries.DataAccessLayer
Imports Entries.StrProcessing
Imports Entries.utilities
Imports Entries.accounting
Imports Entries.system_defaults
Imports Entries.SecuritySystem


Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Recalculates the additional charges for the focused line item. It stops if GridView11 is
    ''' empty. Otherwise it fetches that line's fee rows with sp_get_entry_line in SINGLE mode,
    ''' posts each fee through Update_line_charges, and finally makes one BALANCE call.
    ''' </summary>
    Private Sub build_cost_sheet()

        Dim mcount As Boolean
        ' mcount is True when the grid has no rows. In that case there is no focused data row to
        ' read keys from, so the report is refused before GetDataRow is called.
        mcount = GridView11.RowCount = 0
        If mcount = True Then
            MessageBox.Show("Cannot generate this report.  No items have been added to this declaration", "Missing line items", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim mrow As DataRow
        mrow = Me.GridView11.GetDataRow(Me.GridView11.FocusedRowHandle)
        Dim dbtariff_dset As DataSet

        ' The line keys come from the focused grid row, and the entry comes from mentryNumber.
        ' Each row returned in Tables(0) holds one fee scope and its amount.
        dbtariff_dset = sp_get_entry_line("SINGLE", mrow("record_number"), mrow("line_number"), mrow("invoice_number"), mentryNumber)


        Dim tariffrow As DataRow

        For Each tariffrow In dbtariff_dset.Tables(0).Rows
            ' Field mapping: fee_scope becomes the operation, fee_amount the cost,
            ' entry_line_number the record number, and entry_no and invoice_no the entry and
            ' invoice.
            Update_line_charges(tariffrow("fee_scope"), tariffrow("fee_amount"), tariffrow("entry_line_number"), tariffrow("entry_no"), tariffrow("invoice_no"))
        Next

        ' Runs once, after the loop, so the balancing pass sees every fee that was just posted.
        balance_fees(mentryNumber)

    End Sub

    ''' <summary>
    ''' Posts one fee to sp_update_additional_charges. marray1 holds parameter names and marray2
    ''' holds values at the same positions, so the two arrays must keep the same order and length.
    ''' Every value is turned into a String because marray2 is a String array.
    ''' </summary>
    Private Sub Update_line_charges(ByVal moperation As String, ByVal madditional_cost As Decimal, ByVal mrecord_number As Long, ByVal mentry_number As Long, ByVal minvoice_number As String)
        Dim msql As String
        Dim mrow As DataRow
        mrow = Me.GridView11.GetDataRow(Me.GridView11.FocusedRowHandle)
        Dim marray1() As String = {"moperation", "madditional_cost", "mrecord_number", "mentry_number", "minvoice_number"}
        Dim marray2() As String = {moperation, madditional_cost, mrecord_number, mentry_number, minvoice_number}
        generic_updater(4, "sp_update_additional_charges", marray1, marray2)
    End Sub

    ''' <summary>
    ''' Sends the same stored procedure a BALANCE operation with zero cost, record number zero and
    ''' an empty invoice. The entry number it sends is the form field mentryNumber.
    ''' </summary>
    Private Sub balance_fees(ByVal mentry_number As Long)
        Dim msql As String
        Dim mrow As DataRow
        mrow = Me.GridView11.GetDataRow(Me.GridView11.FocusedRowHandle)
        Dim marray1() As String = {"moperation", "madditional_cost", "mrecord_number", "mentry_Number", "minvoice_number"}
        Dim marray2() As String = {"BALANCE", 0, 0, mentryNumber, ""}
        generic_updater(4, "sp_update_additional_charges", marray1, marray2)
    End Sub


    ''' <summary>
    ''' Deletes every line item of the open entry after a Yes confirmation. It then reloads the
    ''' entry in MODIFY mode and rebinds the grids to the fresh tables.
    ''' </summary>
    Private Sub BarButtonDeleteLines_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonDeleteLines.ItemClick

        Dim mresponse As DialogResult
        mresponse = MessageBox.Show("Please confirm that you want to delete all items", "Delete Declaration Lines", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' vbNo and DialogResult.No share the same value, so this comparison detects the No button.
        If mresponse = vbNo Then
            Exit Sub
        End If
        ' This parameter name carries the @ prefix, unlike the names used by the charge updates;
        ' generic_updater receives the names exactly as written.
        Dim marray1() As String = {"@mentry_Number"}
        Dim marray2() As String = {mentryNumber}

        generic_updater(4, "sp_delete_items", marray1, marray2)

        Dim dbtariff_dset As DataSet
        ' Table 1 holds the line items and feeds two grids. Tables 2 and 3 hold the summary and
        ' the header. Table 0 is not bound here.
        dbtariff_dset = reload_entry("MODIFY", mentryNumber, main.musername, 0)
        Me.LineItemGridControl.DataSource = dbtariff_dset.Tables(1)
        Me.CostSheetItemsControl.DataSource = dbtariff_dset.Tables(1)
        Me.GridControl4.DataSource = dbtariff_dset.Tables(2)   'summary
        Me.EntryHeaderGrid.DataSource = dbtariff_dset.Tables(3)   'entry header
        Exit Sub
    End Sub

    ''' <summary>
    ''' Wraps sp_data_entryheader_loader. As a side effect it disables btnmodifyentryheader, so
    ''' after any reload that button stays disabled until other code enables it.
    ''' </summary>
    Private Function reload_entry(ByVal mselection_mode As String, ByVal mentry_number As String, ByVal musername As String, ByVal msubentry As Long) As DataSet

        Dim dbtariff_dset As DataSet

        dbtariff_dset = sp_data_entryheader_loader(mselection_mode, mentry_number, musername, msubentry)

        btnmodifyentryheader.Enabled = False
        Return dbtariff_dset
    End Function

    ''' <summary>
    ''' Prints the additional-charge breakdown for the open entry in an xtraAdditionalBreakdown
    ''' report preview.
    ''' </summary>
    Private Sub btnprintChargelisting_Click(sender As Object, e As EventArgs)

        Dim msql As String
        Dim marray1() As String = {"@mentry_no"}
        Dim marray2() As String = {mentryNumber}
        Dim mdset As DataSet
        ' The entry number is passed as the @mentry_no parameter. Rows are ordered by batch and
        ' then by entry line, which sets the order on the report.
        msql = "select * from view_data_entry_additional where entry_no = @mentry_no order by batch_number, entry_line_number"

        Dim xtraAdditionalBreakdown1 As New xtraAdditionalBreakdown
        mdset = generic_dataset(CommandType.Text, msql, marray1, marray2)
        btnmodifyentryheader.Enabled = False
        xtraAdditionalBreakdown1.DataSource = mdset.Tables(0)
        xtraAdditionalBreakdown1.ShowPreview()
    End Sub

    ''' <summary>
    ''' Prints the out-of-charge note. It needs the PRINT_CHARGENOTE right and at least one row in
    ''' GridView1. msecurity_name is a form field, so this handler overwrites whatever value it
    ''' held.
    ''' </summary>
    Private Sub BarButtonOutofCharge_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonOutofCharge.ItemClick

        msecurity_name = "PRINT_CHARGENOTE"
        If check_rights(msecurity_name, main.musergroup, main.permissions_table) = False Then
            Exit Sub
        End If

        Dim mcount As Boolean
        mcount = GridView1.RowCount = 0
        If mcount = True Then
            MessageBox.Show("Cannot generate this report.  No items have been added to this declaration", "Missing line items", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim importerAddress As String
        importerAddress = cbo_cat_importers.Text + vbCrLf + textconsigneeaddress.Text

        Dim xtraOutofChargeNote1 As New XtraOutofChargeNote

        ' Each value is written to a pair of labels with the suffixes 1 and 2, so the note shows
        ' it twice. Change both labels of a pair together.
        xtraOutofChargeNote1.xrstation1.Text = cbo_cat_goodsLocations.Text
        xtraOutofChargeNote1.xrstation2.Text = cbo_cat_goodsLocations.Text
        xtraOutofChargeNote1.xrvessel1.Text = cbo_cat_vessel.Text
        xtraOutofChargeNote1.xrvessel2.Text = cbo_cat_vessel.Text
        xtraOutofChargeNote1.xrrotation1.Text = textmanifest_reference.Text
        xtraOutofChargeNote1.xrrotation2.Text = textmanifest_reference.Text
        xtraOutofChargeNote1.xrdocument1.Text = textdocumentnumber.Text
        xtraOutofChargeNote1.xrdocument2.Text = textdocumentnumber.Text
        xtraOutofChargeNote1.xrcontainer1.Text = textcontainer.Text
        xtraOutofChargeNote1.xrcontainer2.Text = textcontainer.Text
        xtraOutofChargeNote1.xrlabelmarks.Text = cbo_cat_importers.Text
        xtraOutofChargeNote1.xrlabelmarks2.Text = cbo_cat_importers.Text
        xtraOutofChargeNote1.Xraddress1.Text = textconsigneeaddress.Text
        xtraOutofChargeNote1.Xraddress2.Text = textconsigneeaddress.Text
        xtraOutofChargeNote1.xrdate1.Text = DtArrival_Date.Text
        xtraOutofChargeNote1.xrdate2.Text = DtArrival_Date.Text
        xtraOutofChargeNote1.xrlabelnos.Text = texttotal_packages.EditValue
        xtraOutofChargeNote1.xrlabelnos2.Text = texttotal_packages.EditValue
        ' IntegerToWords receives the package count's EditValue, so the note shows the count both
        ' as a number and in words.
        xtraOutofChargeNote1.xrwording.Text = IntegerToWords(texttotal_packages.EditValue)
        xtraOutofChargeNote1.xrwording2.Text = IntegerToWords(texttotal_packages.EditValue)
        xtraOutofChargeNote1.xrlabeldescription.Text = textdescription.Text
        xtraOutofChargeNote1.xrlabeldescription2.Text = textdescription.Text

        xtraOutofChargeNote1.ShowPreview()

    End Sub

    Private Sub btnviewlist_Click(sender As Object, e As EventArgs) Handles btnviewlist.Click
        Dim mfrm As New FormSourceDocuments
        ' Opened modally with this form as owner, so this form waits until the list is closed.
        mfrm.ShowDialog(Me)
    End Sub

    Private Sub BarResequence_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarResequence.ItemClick
        Dim mresponse As DialogResult
        mresponse = MessageBox.Show("Do you want to re-number all lines beginning with Line #1? ", "Confirm Re-numbering", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Only a Yes answer renumbers; resequence_entry does the renumbering for the open entry.
        If mresponse = vbYes Then
            resequence_entry(mentryNumber)
        End If
    End Sub

    ''' <summary>
    ''' Builds an entry-header search by appending filters to a base query. blnSwitch records
    ''' whether any filter was added. With no filter the query never runs and the grid keeps its
    ''' previous contents.
    ''' </summary>
    Private Sub btnload_Click_1(sender As Object, e As EventArgs)

        Dim blnSwitch As Boolean
        Dim MtEndDate As String
        Dim mtstartdate As String
        Dim mwherecondition As String


        Dim msql As String
        blnSwitch = False
        mtstartdate = ""
        MtEndDate = ""

        ' Headers are joined to importers and suppliers through conditions in the WHERE clause.
        ' The items column counts each entry's data_entry_items rows with a correlated subquery,
        ' in which the alias i means data_entry_items and not cat_importers.
        msql = "select d.entry_no, d.transaction_type, d.grouping_mode, i.name as importer , s.name as supplier,"
        msql += "reference_number, inventory_mode, vessel_code as Transport, created_by,"
        msql += " (select count(entry_no) from data_entry_items i"
        msql += " where i.entry_no = d.entry_no) as items,  used_by, d.agreement_code as agreement_code"
        msql += " from data_entryheader d, cat_importers i, cat_suppliers s"
        msql += " where d.importer_code = i.code and d.supplier_code = s.code "

        If textdeclaration.Text.Trim.Length > 0 Then
            ' The declaration filter needs non-blank text and an EditValue above zero, so a value
            ' of 0 adds no filter.
            If textdeclaration.EditValue > 0 Then
                blnSwitch = True
                msql += " and entry_no = @mentry_number"
            End If
        End If

        If Me.texttracking.Text.Trim.Length > 0 Then
            blnSwitch = True
            msql += " and reference_number = @mtracking"
        End If


        If textsupplier.Text.Trim.Length > 0 Then
            blnSwitch = True
            ' This is a contains match. The value is wrapped in % when the parameters are built,
            ' so "abc" becomes "%abc%".
            msql += " and s.name like @msupplier"
        End If

        If CheckDateRange.Checked = True Then
            blnSwitch = True
            ' Both bounds are inclusive, because >= and <= are used.
            msql += " and date_created >= @mstarting_date"
            msql += " and date_created <= @mending_date"
            ' convert_date_to_string already gives a time, so the end bound is built from the last
            ' second of the end day (23:59:59), and the whole end day is inside the range.
            mtstartdate = convert_date_to_string(Me.Datestartdate.EditValue) + " 00:00:00"
            MtEndDate = convert_date_to_string(CDate(Me.DateEndDate.EditValue).Date.AddDays(1).AddSeconds(-1))
        End If


        msql += " order by d.entry_no desc;"
        If blnSwitch = True Then
            ' All five parameters are always passed, even when their filter is not in the SQL.
            ' When the date range is off, the date values are empty strings. Names and values pair
            ' up by position.
            Dim marray1() As String = {"@mentry_number", "@mtracking", "@msupplier", "@mstarting_date", "@mending_date"}
            Dim marray2() As String = {Me.textdeclaration.EditValue, Me.texttracking.EditValue, "%" + Me.textsupplier.Text.Trim() + "%", mtstartdate, MtEndDate}
            Dim mdset As DataSet
            mdset = generic_dataset(CommandType.Text, msql, marray1, marray2)
            Me.mainsearchcontrolgrid.DataSource = mdset.Tables(0)
        End If

    End Sub


    Private Sub CheckDateRange_CheckedChanged(sender As Object, e As EventArgs) Handles CheckDateRange.CheckedChanged
        ' Turning the range on resets it to the 90 days ending today. Turning it off leaves the
        ' dates as they were, and they are ignored by the search.
        If CheckDateRange.Checked = True Then
            Datestartdate.EditValue = DateTime.Today.AddDays(-90)
            DateEndDate.EditValue = DateTime.Today
        End If
    End Sub

    Private Sub EntryHeaderGrid_Click(sender As Object, e As EventArgs)
        Me.XtraTabControl3.SelectedTabPage = Me.XtraTabPage3
    End Sub

    Private Sub cbo_cat_regimes_EditValueChanged(sender As Object, e As EventArgs)
        ' Writes the raw EditValue into the label, while the handler below writes the matching
        ' row's code column.
        lblRegime.Text = Me.cbo_cat_regimes.EditValue
    End Sub

    Private Sub cbo_cat_suppliers_EditValueChanged(sender As Object, e As EventArgs) Handles cbo_cat_suppliers.EditValueChanged
        ' In each lookup handler, GetDataSourceRowByKeyValue returns the data row for the selected
        ' key. When there is no match it returns Nothing, and the handler exits without changing
        ' the existing fields.
        Dim mrow As DataRowView
        mrow = Me.cbo_cat_suppliers.Properties.GetDataSourceRowByKeyValue(cbo_cat_suppliers.EditValue)
        If mrow Is Nothing Then
            Exit Sub
        End If
        Me.textsupplieraddress.Text = mrow("street").ToString
        Me.textsupplierscity.Text = mrow("city").ToString
        lblSupCode.Text = mrow("code").ToString
    End Sub

    Private Sub cbo_cat_importers_EditValueChanged(sender As Object, e As EventArgs) Handles cbo_cat_importers.EditValueChanged
        Dim mrow As DataRowView
        mrow = Me.cbo_cat_importers.Properties.GetDataSourceRowByKeyValue(cbo_cat_importers.EditValue)
        If mrow Is Nothing Then
            Exit Sub
        End If
        Me.textconsigneeaddress.Text = mrow("street").ToString
        Me.textconsigneescity.Text = mrow("city").ToString
        ' The TIN goes to lblImporterCode, and the catalogue code goes to lblImporterID.
        lblImporterCode.Text = mrow("tin_number").ToString
        lblImporterID.Text = mrow("code").ToString
    End Sub

    Private Sub cbo_cat_declarants_EditValueChanged(sender As Object, e As EventArgs) Handles cbo_cat_declarants.EditValueChanged
        Dim mrow As DataRowView
        mrow = cbo_cat_declarants.Properties.GetDataSourceRowByKeyValue(cbo_cat_declarants.EditValue)
        If mrow Is Nothing Then
            Exit Sub
        End If
        lblDeclarantCode.Text = mrow("code").ToString
    End Sub

    Private Sub cbo_cat_regimes_EditValueChanged1(sender As Object, e As EventArgs) Handles cbo_cat_regimes.EditValueChanged
        Dim mrow As DataRowView
        mrow = Me.cbo_cat_regimes.Properties.GetDataSourceRowByKeyValue(cbo_cat_regimes.EditValue)
        If mrow Is Nothing Then
            Exit Sub
        End If
        Me.lblRegime.Text = mrow("code")
    End Sub


    Private Sub barOriginal_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barOriginal.ItemClick
        ' mentrytype and msecurity_name are form fields. They are set before new_entry is called
        ' with the type.
        mentrytype = "ORIGINAL"
        msecurity_name = "CREATE_ORIGINAL"
        new_entry(mentrytype)
    End Sub

    Private Sub barfrombond_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barfrombond.ItemClick
        mentrytype = "FROM BOND"
        msecurity_name = "CREATE_BONDED"
        new_entry(mentrytype)
    End Sub

    Private Sub barrepacking_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barrepacking.ItemClick
        mentrytype = "REPACKING"
        msecurity_name = "CREATE_REPACKING"
        ' Repacking does not call new_entry. It starts from a bonded item using the selected
        ' agreement.
        new_item_from_bond(cbo_cat_agreements.EditValue) 'load agreement number

    End Sub

    Private Sub cbo_cat_banks_EditValueChanged(sender As Object, e As EventArgs) Handles cbo_cat_banks.EditValueChanged
        Dim mrow As DataRowView
        mrow = Me.cbo_cat_banks.Properties.GetDataSourceRowByKeyValue(cbo_cat_banks.EditValue)
        If mrow Is Nothing Then
            Exit Sub
        End If
        Me.textbranchid.Text = mrow("branchid")
    End Sub

    Private Sub btncopyname_Click(sender As Object, e As EventArgs) Handles btncopyname.Click
        ' Copies the declarant's display text, not its key, into the representative field.
        textrepresentative.Text = Me.cbo_cat_declarants.Text
    End Sub

    Private Sub cbo_cat_vessel_EditValueChanged(sender As Object, e As EventArgs) Handles cbo_cat_vessel.EditValueChanged
        Dim mrow As DataRowView
        mrow = Me.cbo_cat_vessel.Properties.GetDataSourceRowByKeyValue(cbo_cat_vessel.EditValue)
        If mrow Is Nothing Then
            Exit Sub
        End If
        ' The transport mode follows the vessel's transport_code whenever a vessel is picked.
        TextTransportMode.Text = mrow("transport_code")
    End Sub

    ''' <summary>
    ''' Opens the item screen for a new line. Assessed entries and entries opened read-only are
    ''' refused first.
    ''' </summary>
    Private Sub BTNNewItem_Click(sender As Object, e As EventArgs) Handles BTNNewItem.Click
        'the Entries date type has a boolean field that shows whether or not transactions have already been assessed and therefore cabe modified
        If massessed = True Then
            MessageBox.Show("Assessments have been issued for items in this Entry.  Reopen the entry if you need to make any modifications.", "Modifications not allowed", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If mread_only = True Then
            MessageBox.Show("This entry was opened in Read-only Mode.  Changes cannot be saved.", "Read-only Mode", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If


        ' Only while mlast_supplier is empty is it seeded from the header supplier, and the item
        ' supplier lookup preset to match. After that, load_item_screen receives whatever
        ' mlast_supplier already holds.
        If mlast_supplier = "" Then
            mlast_supplier = cbo_cat_suppliers.EditValue
            cbo_cat_item_supplier.EditValue = cbo_cat_suppliers.EditValue
        End If
        Me.btnrefreshrates.Enabled = False

        ' Every new item starts with the global default admin and social fee codes.
        Me.textadminfeecode.Text = gdefault_admin_fee_code
        Me.textsocialfeecode.Text = gdefault_social_fee_code
        load_item_screen(mentrytype, mlast_supplier)

    End Sub

    Private Sub cbo_cat_currencies_EditValueChanged(sender As Object, e As EventArgs) Handles cbo_cat_currencies.EditValueChanged
        Dim mrow As DataRowView
        mrow = Me.cbo_cat_currencies.Properties.GetDataSourceRowByKeyValue(cbo_cat_currencies.EditValue)
        If mrow Is Nothing Then
            Exit Sub
        End If
        ' The exchange rate follows the selected currency's exchange_rate column.
        textexchrate.EditValue = mrow("exchange_rate")
    End Sub

    ''' <summary>
    ''' Saves header edits. It needs the MODIFY_HEADER right. Arguments go to maintain_entry_header
    ''' by position, so their order must match that function's parameters. Both date slots receive
    ''' today, and the status is sent as UNAPPROVED. The returned Tables(0) rebinds the header grid.
    ''' </summary>
    Private Sub btnmodifyentryheader_Click(sender As Object, e As EventArgs) Handles btnmodifyentryheader.Click
        If check_rights("MODIFY_HEADER", main.musergroup, main.permissions_table) = False Then
            Exit Sub
        End If
        Me.EntryHeaderGrid.DataSource = maintain_entry_header("MODIFY_HEADER", Me.textsuppliercode.Text, Me.textsuppliername.Text, Me.textsupplierstreet.Text, Me.textsuppliercity.Text, Me.textconsigneename.Text, Me.textconsigneeaddress.Text, Me.textconsigneeCity.Text, Me.cboentrypaymentcode.EditValue, Me.textmarks1.Text, Me.Textmarks2.Text, Me.textentrynumber.Text, Me.cbo_cat_regimes.EditValue, Me.textEntryPageCount.EditValue, Me.textentryitemcount.EditValue, "", "", mselected_entry_code, Me.textentrypackages.EditValue, cbo_cat_offices.EditValue, Me.cboentrycurrencycode.EditValue, Me.textentryexchangerate.EditValue, Me.cboentrydocumenttype.EditValue, Me.textentrydocumentnumber.EditValue, Me.lookupsum_country.EditValue, Me.textcontainer.Text, Me.cbo_cat_vessel.EditValue, Me.cbo_cat_declarants.EditValue, Me.textmanifest_reference.Text, Date.Today, Date.Today, Me.textassessmentnumber.EditValue, convert_date_to_string(Me.dateassessment.EditValue), convert_date_to_string(Me.datepaid.EditValue), convert_date_to_string(Me.datedelivered.EditValue), "UNAPPROVED", "").Tables(0)
        btnmodifyentryheader.Enabled = False
    End Sub

    Private Sub GridSummaryItems_DoubleClick(sender As Object, e As EventArgs) Handles GridSummaryItems.DoubleClick
        Dim mrow As DataRow
        Dim dbline_entry As DataSet
        If Me.GridView6.RowCount = 0 Then
            Exit Sub
        End If
        mrow = Me.GridView6.GetDataRow(Me.GridView6.FocusedRowHandle)
        ' In SELECTION mode only the last argument, the focused summary row's record_number,
        ' carries a value; the rest are zero or empty.
        dbline_entry = entry_summary_items("SELECTION", 0, 0, "", "", "", 0, 0, 0, 0, 0, mrow("record_number"))
        'always select the first element from this array
        If dbline_entry.Tables(0).Rows.Count = 0 Then
            Exit Sub
        End If
        Dim supplier_line As DataRow
        ' Only the first returned row is loaded into the fields.
        supplier_line = dbline_entry.Tables(0).Rows(0)

        texttariffnumber_sum.Text = supplier_line.Item("tariff_no")
        texttariffdescription_sum.Text = supplier_line("tariff_description")
        textregime_sum.Text = supplier_line("regime_code")
        textcpc_sum.Text = supplier_line("cpc_code")
        textprocedure_sum.Text = supplier_line("procedure_code")
        textrptunits_sum.Text = supplier_line("rpt_unit")
        textsupplWeight_sum.Text = supplier_line("suppl_weight")
        textsuppl_qty_unit_sum.Text = supplier_line("suppl_weight_unit")
        textsuppl_weight_unit_sum.Text = supplier_line("suppl_weight_unit")
        textsupplDescription_sum.Text = supplier_line("suppl_desc")
        textsupplementaryqty_sum.Text = supplier_line("suppl_qty")
        textsuppvalue.EditValue = supplier_line("cif_value")
        textinvoicequantity_sum.EditValue = supplier_line("quantity")
        ' Appending "" turns a DBNull into an empty string for these lookups and text boxes.
        ' Fields without it receive the raw value.
        cbopackages_sum.EditValue = supplier_line("package_code") & ""
        lookupsum_country.EditValue = supplier_line("country_code") & ""
        cbocountryofOrigin_sum.EditValue = supplier_line("country_code") & ""
        cboagreementB_sum.EditValue = supplier_line("agreement_code")

        textpreceeding_sum.Text = supplier_line("preceeding_code") & ""
        textitemname_sum.Text = supplier_line("description") & ""
        textpreceeding_sum.Text = supplier_line("preceeding_code") & ""
        textpackinglist_sum.Text = supplier_line("packing_list")


        textgrossweight_sum.Text = supplier_line("gross_weight")
        textnetweight_sum.Text = supplier_line("net_weight")
        textpackages_sum.Text = supplier_line("packages")
        textimportlicense_sum.Text = supplier_line("license_number") & ""
        ' The invoice and alternate groups are kept in form fields, not shown in controls.
        minvoice_group = supplier_line("invoice_group") & ""
        malternate_group = supplier_line("alternate_group") & ""

        ' Enables saving only after a row has loaded.
        btnsavesummaryitem.Enabled = True

        ' mrecord_number remembers which summary row the edit fields now hold.
        mrecord_number = supplier_line("record_number")


    End Sub

End Class
