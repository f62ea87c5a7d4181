' Loads every lookup list and the saved default values for a settings form from one
' stored-procedure call, then sends the edited values back through one save routine. The load
' handler binds each lookup editor to a result table chosen by its position in the returned
' DataSet. If the defaults table has a row, it fills the editors and switches the class-level
' moperation to "MODIFY", which the save handler later passes on. The double-click and button
' handlers open helper dialogs modally, each told by a mode string which field or caller it
' serves. Save disables itself after one call, and New enables it again.
Imports System.Data.Odbc

Partial Public Class FrmDefaultValues
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' The three key/value arrays are parallel, so mkey(i) is sent with mvalue(i). The result
    ''' tables are then read by fixed index (0, 1, 2, 3, 4, 6, 7, … 33), so every index here must
    ''' match the order of the result sets returned by sp_entry_controls; reordering them there
    ''' would bind the wrong list to an editor.
    ''' </summary>
    Private Sub FrmDefaultValues_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds As DataSet
        ' A VB array declared with upper bound 2 has three slots, 0 through 2, one for each
        ' parameter below.
        Dim mkey(2) As String
        Dim mvalue(2) As String
        mkey(0) = "moperation"
        mkey(1) = "mcurrent_user"
        mkey(2) = "mentry_no"

        mvalue(0) = "ENTRIES"
        mvalue(1) = musername
        ' The array is String, so the number 0 becomes the text "0" as the mentry_no parameter.
        mvalue(2) = 0

        ds = generic_dataset(CommandType.StoredProcedure, "sp_entry_controls", mkey, mvalue)

        XtraTabControl1.Enabled = True
        btnSave.Enabled = True

        '***************************************************************************************************************************
        With cbo_Cat_countries
            ' Table 0 serves two editors, country of origin and destination, so both show the same
            ' country list keyed by "code".
            .Properties.DataSource = ds.Tables(0)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Country of Origin" 'shows item 0
        End With

        With cbodestination
            .Properties.DataSource = ds.Tables(0)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Destination Country" 'shows item 0
        End With

        '***************************************************************************************************************************
        With cbo_cat_importers
            .Properties.DataSource = ds.Tables(1)
            .Properties.DisplayMember = "name"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Importers" 'shows item 0
        End With

        '***************************************************************************************************************************
        With cbo_cat_suppliers
            ' Table 2 is shared with the from-bond supplier lookup below, so both save a supplier
            ' "code" taken from one list.
            .Properties.DataSource = ds.Tables(2)
            .Properties.DisplayMember = "name"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Suppliers" 'shows item 0
        End With

        With lookupFromBondSupplier
            .Properties.DataSource = ds.Tables(2)
            .Properties.DisplayMember = "name"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Suppliers" 'shows item 0
        End With
        '***************************************************************************************************************************
        With cbo_cat_currencies
            .Properties.DataSource = ds.Tables(3)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Currency" 'shows item 0
        End With

        '***************************************************************************************************************************
        With cbo_cat_regimes
            .Properties.DataSource = ds.Tables(4)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Declaration Type" 'shows item 0
        End With

        '******************************************************************************************************************************
        '******************************************************************************************************************************
        '****************************************************************************************************************************
        With cbo_cat_deliveryTerms
            .Properties.DataSource = ds.Tables(6)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Delivery Terms" 'shows item 0
        End With

        '***************************************************************************************************************************
        With cbo_cat_banks
            .Properties.DataSource = ds.Tables(7)
            .Properties.DisplayMember = "description"
            ' Unlike the other lists, the value column is branchID, so the branch_code loaded and
            ' saved for this editor is a branch id.
            .Properties.ValueMember = "branchID"
            .Properties.NullText = "Payment Banks" 'shows item 0
        End With

        '***************************************************************************************************************************
        With cbo_cat_paymentterms
            .Properties.DataSource = ds.Tables(8)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Payment terms" 'shows item 0
        End With

        '***************************************************************************************************************************
        With cbo_cat_goodslocations
            .Properties.DataSource = ds.Tables(9)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Location of Goods" 'shows item 0
        End With

        With cbo_cat_offices
            .Properties.DataSource = ds.Tables(10)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Customs Offices" 'shows item 0
        End With

        With cbo_cat_declarants
            .Properties.DataSource = ds.Tables(11)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Customs Broker" 'shows item 0
        End With

        With cbo_cat_documents
            .Properties.DataSource = ds.Tables(18)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Shipment Documents" 'shows item 0
        End With

        With cbo_cat_vehicletype
            .Properties.DataSource = ds.Tables(19)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Vehicle Types" 'shows item 0
        End With

        With cbo_cat_warehouses
            .Properties.DataSource = ds.Tables(20)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Warehouse Codes" 'shows item 0
        End With

        With cbo_cat_vessels
            ' The vessel lists use their own column names, vessel_name and vessel_code, and feed
            ' both this editor and the from-bond vessel lookup.
            .Properties.DataSource = ds.Tables(13)
            .Properties.DisplayMember = "vessel_name"
            .Properties.ValueMember = "vessel_code"
            .Properties.NullText = "Vessels" 'shows item 0
        End With
        With lookupfrombondvessel
            .Properties.DataSource = ds.Tables(13)
            .Properties.DisplayMember = "vessel_name"
            .Properties.ValueMember = "vessel_code"
            .Properties.NullText = "Vessels" 'shows item 0
        End With

        With cbo_cat_departments
            .Properties.DataSource = ds.Tables(26)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Departments" 'shows item 0
        End With

        With cbo_cat_category
            .Properties.DataSource = ds.Tables(28)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Category" 'shows item 0
        End With

        With cbo_cat_packagetype
            .Properties.DataSource = ds.Tables(27)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Package Types" 'shows item 0
        End With

        With cbo_cat_agreements
            .Properties.DataSource = ds.Tables(17)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Agreement Type" 'shows item 0
        End With
        ' These five lookups use an empty NullText, so they show a blank instead of a prompt when
        ' no value is set. Each keys on its own code column.
        With lookuptypes.Properties
            .DataSource = ds.Tables(29)
            .DisplayMember = "description"
            .ValueMember = "type_code"
            .NullText = ""
        End With
        With lookupnatures.Properties
            .DataSource = ds.Tables(30)
            .DisplayMember = "description"
            .ValueMember = "nature_code"
            .NullText = ""
        End With
        With lookupfreights.Properties
            .DataSource = ds.Tables(31)
            .DisplayMember = "description"
            .ValueMember = "freight_code"
            .NullText = ""
        End With
        With LookUpSocialFee.Properties
            .DataSource = ds.Tables(32)
            .DisplayMember = "description"
            .ValueMember = "fee_code"
            .NullText = ""
        End With
        With lookupadminfee.Properties
            .DataSource = ds.Tables(33)
            .DisplayMember = "description"
            .ValueMember = "fee_code"
            .NullText = ""
        End With
        ' The stored defaults come from table 24 and are loaded only when it returns a row.
        If ds.Tables(24).Rows.Count > 0 Then
        ' Only the first row is read; any further rows in table 24 are ignored.
        With ds.Tables(24).Rows(0)
            ' ToString turns a DBNull field into an empty string, so a missing value clears the
            ' editor instead of raising an error.
            textcustomername.Text = .Item("CustomerName").ToString
            textbusinessaddress.Text = .Item("BusinessAddress").ToString
            textcity.Text = .Item("City").ToString
            texttelephone.Text = .Item("OfficeTelephone").ToString
            textcellular.Text = .Item("Cellular").ToString
            textemailaddress.Text = .Item("EmailAddress").ToString
            cboentryType.Text = .Item("transactiontype").ToString
            cbo_Cat_countries.EditValue = .Item("country_code").ToString
            cbo_cat_importers.EditValue = .Item("importer_code").ToString
            cbo_cat_suppliers.EditValue = .Item("supplier_code").ToString
            cbo_cat_currencies.EditValue = .Item("currency_code").ToString
            cbo_cat_regimes.EditValue = .Item("declaration_code").ToString
            textPreviousPort.Text = .Item("lastport_code").ToString
            ' Only the description is trimmed before the country is appended. For example, "Port A
            ' " with "XY" gives "Port A, XY". When both fields are null the box still shows ", ".
            textPreviousName.Text = .Item("previous_description").ToString.Trim & ", " & .Item("previous_country").ToString
            textloadingPort.Text = .Item("loading_code").ToString
            textLoadingName.Text = .Item("loading_description").ToString & ", " & .Item("loading_country").ToString
            cbo_cat_deliveryTerms.EditValue = .Item("delivery_code").ToString
            cbo_cat_banks.EditValue = .Item("branch_code").ToString
            cbo_cat_paymentterms.EditValue = .Item("payment_code").ToString
            cbo_cat_goodslocations.EditValue = .Item("goods_location_code").ToString
            cbo_cat_offices.EditValue = .Item("office_code").ToString
            cbo_cat_declarants.EditValue = .Item("declarant_code").ToString
            cbogroupingmode.Text = .Item("grouping_mode").ToString
            Textfilter.Text = .Item("file_filter").ToString
            cbo_cat_vehicletype.EditValue = .Item("vehicletype_code").ToString
            ' This value is assigned raw, without ToString or & "", so a DBNull reaches the editor
            ' unchanged, as with agreement_code and the numeric fields below.
            cbodestination.EditValue = .Item("destination")
            ' In VB, concatenating DBNull with "" gives "", which is the same null guard that
            ' ToString gives above.
            textcustomsname.Text = .Item("customs_department") & ""
            textloss.EditValue = .Item("loss_of_exchange")
            textdischargePlace.Text = .Item("discharge_place") & ""
            cbo_cat_vessels.EditValue = .Item("vessel_code") & ""
            cbo_cat_warehouses.EditValue = .Item("warehouse_code") & ""
            cbo_cat_departments.EditValue = .Item("inv_department_code") & ""
            cbo_cat_category.EditValue = .Item("inv_catalogue_code") & ""
            cbo_cat_packagetype.EditValue = .Item("inv_package_code") & ""
            cbo_cat_agreements.EditValue = .Item("agreement_code")
            texteccode.Text = .Item("inv_ec_code") & ""
            textcpccode.Text = .Item("cpc_code") & ""
            textgeneralprocedure.Text = .Item("inv_general_code") & ""
            ' inv_catalogue_code fills both the category lookup (set above) and this text box, so
            ' the two start with the same code.
            textcatalogue.Text = .Item("inv_catalogue_code") & ""
            textnetweight.EditValue = .Item("inv_net_weight")
            textgrossweight.EditValue = .Item("inv_gross_weight")
            texttariffnumber.Text = .Item("inv_tariff_number") & ""
            cbo_cat_documents.EditValue = .Item("shipment_docs") & ""
            textasycudapath.Text = .Item("asycuda_path") & ""
            textalrenopath.Text = .Item("alreno_path") & ""
            TextShipmentpath.Text = .Item("export_path") & ""
            textlinelength.EditValue = .Item("line_length")
            lookupFromBondSupplier.EditValue = .Item("frombond_supplier") & ""
            lookupfrombondvessel.EditValue = .Item("frombond_vessel") & ""
            textlanexchange.EditValue = .Item("lan_exchange")
            textschedule.EditValue = .Item("third_schedule")
            textwhlimit.EditValue = .Item("warehouse_limit_days")
            lookuptypes.EditValue = .Item("bol_type_code") & ""
            lookupnatures.EditValue = .Item("bol_nature_code") & ""
            lookupfreights.EditValue = .Item("bol_freight_code") & ""
            LookUpSocialFee.EditValue = .Item("social_fee_code") & ""
            lookupadminfee.EditValue = .Item("admin_fee_code") & ""
            ' Only the exact text "Y" checks the box; "N", any other text and null all leave it
            ' unchecked.
            checkincludeLanding.Checked = IIf(.Item("Include_landing").ToString = "Y", True, False)
            ' When a stored row exists, the button caption and moperation change so the next save
            ' sends "MODIFY". Without a row, moperation keeps whatever value it already held.
            btnNew.Text = "Update Values"
            moperation = "MODIFY"
        End With
        End If

        ' Table 25 is read on its own, so the financial transaction fields load even when no
        ' defaults row exists.
        If ds.Tables(25).Rows.Count > 0 Then
            With ds.Tables(25).Rows(0)
                texttransactionid.EditValue = .Item("financial_id")
                textfinancials.Text = .Item("financial_description") & ""
                textsubclassification.Text = .Item("subtransaction") & ""
            End With
        End If

        ' Erase frees the parameter arrays once the procedure call has used them.
        Erase mkey, mvalue

        ' The form always opens on this tab page, whatever tab was chosen at design time.
        XtraTabControl1.SelectedTabPage = XtraTabPage3


        textcustomername.Focus()
    End Sub


    ''' <summary>
    ''' The picker receives only the mode "DEFAULT_ORIGINAL". This handler reads nothing back after
    ''' the modal dialog closes.
    ''' </summary>
    Private Sub textloadingPort_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textloadingPort.DoubleClick
        Dim loader As New frmlocodes
        loader.mloading_mode = "DEFAULT_ORIGINAL"
        loader.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' This uses the same picker as the loading port, but the mode "DEFAULT_PREVIOUS" marks the
    ''' previous-port field.
    ''' </summary>
    Private Sub textPreviousPort_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textPreviousPort.DoubleClick
        Dim loader As New frmlocodes
        loader.mloading_mode = "DEFAULT_PREVIOUS"
        loader.ShowDialog(Me)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The arguments are positional and must follow the routine's parameter order exactly.
        ' EditValue & "" turns an empty lookup into "". Val turns the numeric boxes into numbers,
        ' with "" becoming 0 and "12.5kg" becoming 12.5. Only the port codes are sent, not the
        ' joined name texts. The regime value appears twice, and Include_landing goes back as "Y"
        ' or "N", matching the check made on load.
        sp_cat_default_values(moperation, textcustomername.Text, textbusinessaddress.Text, textcity.Text, texttelephone.Text, textcellular.Text, _
            textemailaddress.Text, cboentryType.Text, cbo_Cat_countries.EditValue & "", cbo_cat_importers.EditValue & "", cbo_cat_suppliers.EditValue & "", _
            cbo_cat_currencies.EditValue & "", cbo_cat_regimes.EditValue & "", textloadingPort.Text, textPreviousPort.Text, cbo_cat_deliveryTerms.EditValue & "", _
            cbo_cat_banks.EditValue & "", cbo_cat_paymentterms.EditValue & "", cbo_cat_goodslocations.EditValue & "", cbo_cat_offices.EditValue & "", _
            cbo_cat_declarants.EditValue & "", cbogroupingmode.Text, Textfilter.Text, cbo_cat_vehicletype.EditValue & "", cbodestination.EditValue & "", _
            textcustomsname.Text, Val(textloss.EditValue & ""), Val(texttransactionid.EditValue & ""), cbo_cat_vessels.EditValue & "", textdischargePlace.Text, _
            textcpccode.Text, cbo_cat_departments.EditValue & "", cbo_cat_packagetype.EditValue & "", texteccode.Text, textgeneralprocedure.Text, _
            cbo_cat_category.EditValue & "", Val(textnetweight.EditValue & ""), Val(textgrossweight.EditValue & ""), texttariffnumber.Text, _
            cbo_cat_regimes.EditValue & "", cbo_cat_warehouses.EditValue & "", cbo_cat_agreements.EditValue & "", cbo_cat_documents.EditValue & "", _
            textasycudapath.Text, textalrenopath.Text, Val(textlinelength.EditValue & ""), lookupFromBondSupplier.EditValue & "", lookupfrombondvessel.EditValue & "", _
            TextShipmentpath.Text, musername, Val(textlanexchange.EditValue & ""), Val(textschedule.EditValue & ""), Val(textwhlimit.EditValue & ""), _
            lookuptypes.EditValue & "", lookupnatures.EditValue & "", lookupfreights.EditValue & "", LookUpSocialFee.EditValue & "", _
            IIf(checkincludeLanding.Checked, "Y", "N"), lookupadminfee.EditValue & "")
        ' Disabling Save after one call stops a second submit until New enables it again.
        btnSave.Enabled = False
    End Sub

    ''' <summary>
    ''' New only enables the editors and Save again. It clears no fields and leaves moperation
    ''' unchanged, so the next save uses the operation set during load.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        XtraTabControl1.Enabled = True
        btnSave.Enabled = True
        textcustomername.Focus()
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' One handler serves three buttons, and the sender decides called_by: btnImage gives
    ''' "STOCKIMAGE", btncoat gives "COAT_OF_ARMS", and anything else (btnLogo) gives
    ''' "DEFAULT_VALUES".
    ''' </summary>
    Private Sub btnLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogo.Click, btnImage.Click, btncoat.Click
        Dim mimage As New Formdocuments
        mimage.called_by = IIf(sender Is btnImage, "STOCKIMAGE", IIf(sender Is btncoat, "COAT_OF_ARMS", "DEFAULT_VALUES"))
        mimage.muser_id = musername
        mimage.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' This opens the generic control-file dialog in "WAREHOUSES" mode, with a matching caption, as
    ''' a modal child of this form.
    ''' </summary>
    Private Sub btnwarehouses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnwarehouses.Click
        Dim war_frm As New frmControlsGeneric
        war_frm.control_mode = "WAREHOUSES"
        war_frm.Text = "Control Files:WAREHOUSES"
        war_frm.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' This opens the regime search in "TRANSACTION" mode. Nothing is read back here when the
    ''' dialog closes.
    ''' </summary>
    Private Sub textfinancials_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textfinancials.DoubleClick
        Dim obj As New FormRegimeSearch
        obj.mcurrent_mode = "TRANSACTION"
        obj.ShowDialog(Me)
    End Sub

End Class
