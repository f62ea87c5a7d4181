' Resets the entry form to a blank new customs entry filled with stored defaults, and saves the
' entry header. new_entry clears the screen, loads defaults from the first row of a "SELECTION"
' call, and sets moperation_header to "ADDITION" with entry number zero. BtnSave_Click checks
' read-only mode, assessment, validation and user rights, then calls save_entry. save_entry
' validates dates and document fields, draws a new entry number only when adding, writes the
' header, and refreshes the entry lists. After an addition it can switch to MODIFY and open item
' entry according to mentrytype.
Imports DataAccessLayer
Imports Entries.utilities
Imports Microsoft.Office.Interop
Imports System.ComponentModel
Imports DevExpress.XtraReports
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars.Docking
Imports System.IO

Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' mentry_context "FROM BOND" takes the supplier and vessel from the frombond_ columns and uses
    ''' the local currency; any other value uses the ordinary supplier, vessel and currency columns
    ''' and also sets the landing currency.
    ''' </summary>
    Private Sub new_entry(ByVal mentry_context As String)

        ' Clearing runs before the defaults are loaded so that they are not wiped afterwards;
        ' massessed is reset so BtnSave_Click does not refuse the new entry.
        clear_boxes(XtraTab)
        clear_screen("INITIALIZE")
        massessed = False
        GroupBox14.BackColor = Color.FromArgb(214, 239, 252)
        Panel1.BackColor = Color.FromArgb(214, 239, 252)
        btnreopen.Enabled = False
        LineItems.Visibility = DockVisibility.Hidden
        ' Only the mode, the user name and the trailing "N" carry values here. Table 0 must hold
        ' at least one row of defaults, because Rows(0) is read without a check. Table 1 may hold
        ' a default transaction.
        Dim mdefault_table As DataSet = sp_cat_default_values("SELECTION", "", "", "", "", "", "", "", "", "", "", _
                "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", 0D, 0, _
                "", "", "", "", "", "", "", "", 0D, 0D, _
                "", "", "", "", "", "", "", 0, "", "", "", main.musername, 0D, 0D, 0, _
                "", "", "", "", "N", "")

        Dim dt As DataRow = mdefault_table.Tables(0).Rows(0)

        If mentry_context = "FROM BOND" Then
            cbo_cat_suppliers.EditValue = dt.Item("frombond_supplier").ToString
            cbo_cat_vessel.EditValue = dt.Item("frombond_vessel")
            cbo_cat_currencies.EditValue = dt.Item("local_currency").ToString
        Else
            cbo_cat_suppliers.EditValue = dt.Item("supplier_code").ToString
            cbo_cat_vessel.EditValue = dt.Item("vessel_code")
            cbo_cat_currencies.EditValue = dt.Item("currency_code").ToString
            ' The bond branch leaves the landing currency as the clearing step left it.
            cbo_cat_lancurrency.EditValue = dt.Item("local_landing_currency").ToString
        End If

        ' The freight, insurance, draft and other cost currencies default to currency_code in both
        ' contexts. The five rates all start at the same fixed value.
        cbo_cat_fobcurrency.EditValue = dt.Item("currency_code").ToString
        cbo_cat_frtcurrency.EditValue = dt.Item("currency_code").ToString
        cbo_cat_inscurrency.EditValue = dt.Item("currency_code").ToString
        cbo_cat_dracurrency.EditValue = dt.Item("currency_code").ToString
        cbo_cat_othcurrency.EditValue = dt.Item("currency_code").ToString
        textfobrate.EditValue = 2.0175
        textfrtrate.EditValue = 2.0175
        textinsrate.EditValue = 2.0175
        textdrarate.EditValue = 2.0175
        textothrate.EditValue = 2.0175
        cbo_Cat_countries.EditValue = dt.Item("country_code").ToString
        cbo_cat_importers.EditValue = dt.Item("importer_code").ToString
        cbo_cat_regimes.EditValue = dt.Item("declaration_code").ToString
        cbo_cat_deliveryTerms.EditValue = dt.Item("delivery_code").ToString
        cbo_cat_paymentterms.EditValue = dt.Item("payment_code").ToString
        cbo_cat_goodsLocations.EditValue = dt.Item("goods_location_code").ToString
        cbo_cat_offices.EditValue = dt.Item("office_code").ToString
        cbo_cat_banks.EditValue = dt.Item("branch_code").ToString
        cbo_cat_declarants.EditValue = dt.Item("declarant_code").ToString
        cbo_cat_destinationcountry.EditValue = dt.Item("destination")
        textlossrate.EditValue = dt.Item("loss_of_exchange")
        textPreviousPort.EditValue = dt.Item("lastport_code")
        textpreviousname.EditValue = dt.Item("previous_description") & ", " & dt.Item("previous_country")
        textloadingPort.EditValue = dt.Item("loading_code")
        textloadingname.EditValue = dt.Item("loading_description") & ", " & dt.Item("loading_country")
        textdischargePlace.Text = dt.Item("discharge_place")
        cbo_cat_agreements.EditValue = dt.Item("agreement_code")
        cbo_cat_documenttype.EditValue = dt.Item("shipment_docs")

        ' The bill-of-lading type, nature and freight lookups come from values held on main, not
        ' from the defaults table.
        lookuptypes.EditValue = main.gbol_type_code
        lookupnatures.EditValue = main.gbol_nature_code
        lookupfreights.EditValue = main.gbol_freight_code

        textprefix.Text = "NONE"
        textprefix_sequence.EditValue = 0
        texttotal_weight.EditValue = 0.0
        texttotal_packages.EditValue = 0
        textcontainercount.EditValue = 0

        dt = Nothing

        ' When table 1 has no row, the transaction fields keep whatever the clearing step left in
        ' them.
        If mdefault_table.Tables(1).Rows.Count > 0 Then
            Dim mdefault_transaction As DataRow = mdefault_table.Tables(1).Rows(0)
            textfinancials.Text = mdefault_transaction.Item("financial_description")
            textsubclassification.Text = mdefault_transaction.Item("subtransaction")
            texttransactionid.EditValue = mdefault_transaction.Item("financial_id")
            mdefault_transaction = Nothing
        End If

        ' The representative is copied from the declarant's display text, so it must come after
        ' the declarant is set above.
        textrepresentative.EditValue = cbo_cat_declarants.Text
        ' "ADDITION" makes save_entry draw a fresh entry number; BarStaticItem8 shows the current
        ' mode.
        moperation_header = "ADDITION"
        BarStaticItem8.Caption = moperation_header
        mentryNumber = 0
        textentrynumber.Text = ""
        ' The form field mentrytype, not the mentry_context parameter, decides these placeholders.
        ' Bond entries get fixed invoice and manifest text and no grouping.
        If mentrytype = "FROM BOND" Then
            textInvoice_number.Text = "FROM BOND"
            textmanifest_reference.Text = "TBD"
            textdocumentnumber.EditValue = "Various"
            cbogroupingmode.EditValue = "NOGROUPING"
        Else
            textInvoice_number.Text = ""
            textmanifest_reference.Text = ""
        End If

        textreference_number.Text = ""
        textdocumentnumber.Text = ""
        textcontainer.Text = "Enter Container#"
        textprocessingstage.Text = "NEW"
        textprocessingstage.Properties.AppearanceReadOnly.BackColor = Color.LightGoldenrodYellow
        textdescription.Text = ""
        TextConsignment.Text = ""
        ' All dates start as today. This lets save_entry's order checks pass on a fresh entry,
        ' because equal arrival, received and invoice dates are not "before" one another.
        DtArrival_Date.Text = Date.Today
        dtDocument_received.Text = Date.Today
        dtInvoice_date.Text = Date.Today
        dt_duedate.Text = Date.Today
        DateDeparted.EditValue = Date.Today
        mentryNumber = 0
        texttotalid.Text = 0
        TextTotalAdminfee.Text = 0.0
        texttotalet.Text = 0.0
        texttotalrrd.Text = 0.0
        texttotalex.Text = 0.0
        texttotalgst.Text = 0.0
        textTotalsocialfee.Text = 0.0
        texttotallanding.Text = 0.0
        TextAllDuties.EditValue = 0.0

        textstatus.Text = ""
        textentryratio.Text = 0.0
        textbzratio.Text = 0.0
        textlockedby.Text = ""
        labelentry.Text = ""
        lblSelectedEntry.Text = ""
        lblentryInvPage.Text = ""
        BEISelectedEntry.EditValue = ""
        texttotalcif.EditValue = 0.0
        texttotalweight.EditValue = 0.0
        textexchrate.EditValue = 0.0
        ' Attach, header modify, XML export and consignment stay disabled until a save succeeds;
        ' save_entry re-enables attach.
        HeaderPanel.Enabled = True
        BtnAttach.Enabled = False
        BtnSave.Enabled = True
        btnmodifyentryheader.Enabled = False
        btnexportxml.Enabled = False
        btnconsignment.Enabled = False
        ' The grids are unbound so that rows from the previously open entry are not shown.
        LineItemGridControl.DataSource = Nothing
        GridControl4.DataSource = Nothing
        EntryHeaderGrid.DataSource = Nothing
        GridSummaryItems.DataSource = Nothing
        GridControl5.DataSource = Nothing
        GridCertificate.DataSource = Nothing

        ' The item-related tab pages stay hidden; save_entry shows XtraTabPage8 again when the
        ' user goes on to add items.
        XtraTabPage8.PageVisible = False
        XtraTabPage11.PageVisible = False
        XtraTabPage10.PageVisible = False
        XtraTabPage12.PageVisible = False
        cbo_cat_suppliers.Focus()
        btnreports.Enabled = False

        dateactualdropoff.EditValue = Date.Today
        textvoyage.Text = "NA"
        btnsummarize.Enabled = True

    End Sub

    ''' <summary>
    ''' Shows the default-values dialog modally, with this form as owner.
    ''' </summary>
    Private Sub btndefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim DefaultValues_form As New FrmDefaultValues
        DefaultValues_form.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' The guards run in order, and each one stops the save: read-only mode, issued assessments,
    ''' validator errors, then user rights.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If mread_only = True Then
            MessageBox.Show("This entry was opened in Read-only Mode.  Changes cannot be saved.", "Read-only Mode", _
              MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If massessed = True Then
            MessageBox.Show("Assessments have been issued for items in this Entry.  Reopen the entry if you need to make any modifications.", "Modifications not allowed", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If DxValidationProvider2.Validate = False Then
            MessageBox.Show("Please Correct the errors highlighted by the red icon", "Errors found during save routine", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' A failed rights check exits here without any message of its own.
        If SecuritySystem.check_rights(msecurity_name, main.musergroup, main.permissions_table) = False Then
            Exit Sub
        End If

        ' save_entry returns 0 when it stops before writing, otherwise the entry number. For
        ' example, a new entry numbered 1234 switches the mode to MODIFY, so the next save updates
        ' the header instead of creating another one.
        Dim mentry_saved As Integer = save_entry(True, cbo_cat_suppliers.EditValue)
        btnsummarize.Enabled = True
        If mentry_saved <> 0 Then moperation_header = "MODIFY"
        BarStaticItem8.Caption = moperation_header


    End Sub

    ''' <summary>
    ''' Returns 0 when a validation check stops the save, otherwise the saved entry number. The
    ''' dates read from the form are kept in form-level fields that persist between saves.
    ''' </summary>
    Public Function save_entry(ByVal mdisplay_item_prompt As Boolean, ByVal msupplier As String) As Integer

        Dim exchangerate As Decimal
        Dim minventory_flag = "Y"
        Dim mentry_saved As Integer = 0
        exchangerate = 0.0

        Dim results As DataSet
        Dim morphans() As String
        Dim msorting() As String

        ' A date is copied only when its box has text; otherwise the value from an earlier save or
        ' load stays in place.
        If DtArrival_Date.Text <> "" Then
            marrival_date = DtArrival_Date.Text
        End If
        If dtDocument_received.Text <> "" Then
            mdocument_received = dtDocument_received.Text
        End If
        If dtInvoice_date.Text <> "" Then
            minvoice_date = dtInvoice_date.Text
        End If

        ' The rate for the header currency is looked up on each save and sent with the header.
        exchangerate = utilities.get_exchange_rate(cbo_cat_currencies.EditValue)
        ' Bond transactions skip the date-order checks. Otherwise, an invoice dated the 10th with
        ' arrival on the 9th is rejected and 0 is returned; the same day on both passes.
        If mtransaction_type <> "FROM BOND" Then
            If marrival_date < minvoice_date Then
                MessageBox.Show("Arrival date falls before the Invoice Date", "Invalid Date Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return mentry_saved
            End If
            If mdocument_received < minvoice_date Then
                MessageBox.Show("Date received falls before the Invoice Date", "Invalid Date Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return mentry_saved
            End If
        End If
        ' The text "Document Type" means the list still shows its unselected prompt.
        If cbo_cat_documenttype.Text = "Document Type" Then
            MessageBox.Show("Please select the document type from the list", "Invalid Document type", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return mentry_saved
        End If
        If textdocumentnumber.Text.Trim.Length = 0 Then
            MessageBox.Show("Please enter the document number", "Invalid Document Number", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return mentry_saved
        End If

        ' The flag stays "Y" unless the box is fully unchecked, so an indeterminate state counts
        ' as "Y".
        If chkinventory.CheckState = CheckState.Unchecked Then
            minventory_flag = "N"
        End If

        ' An empty due date is set to today because it is passed through CDate below, which needs
        ' a date string.
        If dt_duedate.Text.Length = 0 Then
            dt_duedate.Text = Date.Today
        End If

        ' Only additions take the next number, read from the first cell of the sequence
        ' procedure's result; MODIFY reuses mentryNumber as it stands.
        If moperation_header = "ADDITION" Then
            ReDim morphans(-1)
            ReDim msorting(-1)
            mentryNumber = DataAccessLayer.generic_selecter(4, "sp_sequence_entrynumber", morphans, msorting).Rows(0).Item(0)
        End If

        Dim agreement_string As String = get_agreements(cbo_cat_agreements.Text)

        ' With mode "ADDITION" this creates the header; with "MODIFY" it updates it. The status is
        ' always sent as "OPEN", and the three dates go through date_converter first.
        results = utilities.sp_data_entryheader(moperation_header, mentryNumber, mentrytype, cbo_Cat_countries.EditValue, cbo_cat_importers.EditValue, _
                   cbo_cat_suppliers.EditValue, cbo_cat_currencies.EditValue, cbo_cat_regimes.EditValue, _
                   textPreviousPort.Text, cbo_cat_deliveryTerms.EditValue, cbo_cat_banks.EditValue, cbo_cat_paymentterms.EditValue, _
                   cbo_cat_goodsLocations.EditValue, cbo_cat_offices.EditValue, cbo_cat_declarants.EditValue, textloadingPort.Text, textdischargePlace.Text, _
                   textmanifest_reference.Text.Trim, textInvoice_number.Text.Trim, _
                   textreference_number.Text.Trim, _
                   utilities.date_converter(marrival_date), utilities.date_converter(minvoice_date), utilities.date_converter(mdocument_received), minventory_flag, main.musername, Date.Now, main.musername, cbo_cat_vessel.EditValue, "OPEN", _
                   exchangerate, cbo_cat_agreements.EditValue, mgroup_mode, cbo_cat_documenttype.EditValue, textdocumentnumber.Text, textcontainer.Text, CDate(utilities.date_converter(CDate(dt_duedate.Text))), textdescription.Text, textrepresentative.Text, cbo_cat_destinationcountry.EditValue, CType(texttransactionid.EditValue, Integer), main.musername, CType(textlossrate.EditValue, Decimal), "", cbo_cat_lancurrency.EditValue, CType(textlanrate.EditValue, Decimal), _
                   TextConsignment.Text, CDate(dateactualdropoff.EditValue), textprefix.Text, CDate(DateDeparted.EditValue), lookupnatures.EditValue, lookuptypes.EditValue, lookupfreights.EditValue, _
                    textvoyage.EditValue, CType(textprefix_sequence.EditValue, Integer), CType(texttotal_weight.EditValue, Decimal), CType(texttotal_packages.EditValue, Integer), CType(textcontainercount.EditValue, Integer))

        ' The number is copied to every label and editor that shows the selected entry.
        textentrynumber.Text = mentryNumber
        mentry_saved = mentryNumber
        labelentry.Text = mentryNumber
        lblSelectedEntry.Text = mentryNumber
        lblentryInvPage.Text = mentryNumber
        BEISelectedEntry.EditValue = mentryNumber


        ' Refreshes the current user's open entries so that the new or changed header appears.
        load_entries("OPENUSER", True, "N", main.musername)
        XtraTariff.Enabled = True
        BtnAttach.Enabled = True
        Dim mreturn_message As String = "saved"
        If moperation_header = "ADDITION" Then
            mreturn_message = "created "
        End If
        ' After an addition the header panels change colour to mark the record as created.
        ' Answering Yes switches to MODIFY at once, so later saves update this entry.
        If moperation_header = "ADDITION" Then
            GroupBox14.BackColor = Color.LightSkyBlue
            Panel1.BackColor = Color.LightSkyBlue
            If MessageBox.Show("Entry Header Record has been " & mreturn_message & ".  Do you want to enter items to the entry at this time?", "Entry  " & lblSelectedEntry.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                moperation_header = "MODIFY"
                BarStaticItem8.Caption = moperation_header
                ' Loads the new entry, hides the header dock and opens the items tab before the
                ' type-specific item screen starts.
                load_selection(mentryNumber)
                EntryHeader.HideSliding()
                XtraTabPage8.PageVisible = True
                XtraTab.SelectedTabPage = XtraTabPage8
                cbo_cat_vehicletype.EditValue = "UND"

                ' "FROM FILE" opens the filer import, "ORIGINAL" starts an item from inventory,
                ' and "FROM BOND" starts a bond item for the chosen agreement; any other type
                ' opens no item screen.
                Select Case mentrytype
                    Case "FROM FILE"
                        load_efilers_screen("FROM FILE")
                    Case "ORIGINAL"
                        ' The last supplier used falls back to the current supplier only when none
                        ' has been recorded yet.
                        If mlast_supplier = "" Then
                            mlast_supplier = cbo_cat_suppliers.EditValue
                        End If
                        new_item_from_inventory(True, True, mlast_supplier)

                    Case "FROM BOND"
                        new_item_from_bond(cbo_cat_agreements.EditValue)

                End Select
            End If
        Else
            ' Saves of an existing entry only show a confirmation and keep the current mode.
            MessageBox.Show("Entry Header Record has been " & mreturn_message, "Updated")
        End If
        Return mentry_saved
    End Function

End Class
