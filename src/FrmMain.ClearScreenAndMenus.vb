' Runs the main entry screen: it resets the item, summary and header editors, searches entries by
' building a filtered SQL query, and opens the dialogs and control-file forms reached from the
' toolbar and menus. The methods share form-level state. mentryNumber is zeroed by a search and
' passed to the ratio and weight dialogs and to the unlock call when the form closes. mread_only
' blocks classification and skips the unlock. Child forms get their settings through public fields
' before they are shown. After a modal dialog closes, its fields are read back, so the dialog must
' be configured before ShowDialog and read only after it returns.
Imports System.Data.OleDb
Imports DataAccessLayer
Imports System.Deployment.Application
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Puts every editor back to a blank or zero default. Money and weight fields get 0.0,
    ''' count-like fields the string "0", and text and lookups empty. The summary freight, cost and
    ''' tax totals are reset only when mcurrent_mode is exactly "INITIALIZE" (a case-sensitive
    ''' match), so any other mode string leaves those totals as they are.
    ''' </summary>
    Private Sub clear_screen(ByVal mcurrent_mode As String)
        ' mrecord_number is a form-level field and is zeroed before any editor is touched.
        mrecord_number = 0
        textitemcost.EditValue = 0.0
        textadditional.EditValue = 0.0
        textdiscount.EditValue = 0.0
        textidrate.EditValue = 0.0
        textrrdrate.EditValue = 0.0
        textetrate.EditValue = 0.0
        textgstrate.EditValue = 0.0
        textidexemptrate.EditValue = 0.0
        textgstexemptrate.EditValue = 0.0
        textetexemptrate.EditValue = 0.0
        textrrdexemptrate.EditValue = 0.0
        textimport.EditValue = 0.0
        textrrd.EditValue = 0.0
        textenvironmental.EditValue = 0.0
        textgst.EditValue = 0.0
        textstocknumber.EditValue = ""
        textitemname.EditValue = ""
        texttariffnumber.EditValue = ""
        texttariffdescription.EditValue = ""
        textinvoicequantity.EditValue = "0"
        textrepacking.EditValue = "0"
        textpackages.EditValue = "0"
        textpackinglist.EditValue = "0"
        textgrossweight.EditValue = 0.0
        textnetweight.EditValue = 0.0
        textprocedure.EditValue = ""
        textsuppl_weight_unit.EditValue = "NONE"
        textsupplWeight.EditValue = 0.0
        textrptunits.EditValue = ""
        textpurchaseorder.EditValue = ""
        textimportlicense.EditValue = ""
        textmultiple.EditValue = ""
        textentrygroup.EditValue = ""
        chkBond.Checked = False
        textfobvalue.EditValue = 0.0
        textfreight.EditValue = 0.0
        textinsurance.EditValue = 0.0
        textothercost.EditValue = 0.0
        textcifvalue.EditValue = 0.0
        textunit.EditValue = "0"
        textsupplementaryqty.EditValue = "0"
        textentrygroup.EditValue = "1"
        cbopackages.EditValue = "UN"
        ' Instead of being blanked, the item's agreement, origin country and currency take
        ' whatever is currently selected in the matching cbo_cat_ combos.
        cboagreementB.EditValue = cbo_cat_agreements.EditValue
        cbocountryofOrigin.EditValue = cbo_Cat_countries.EditValue
        cbocurrency.EditValue = cbo_cat_currencies.EditValue
        textmultiple.EditValue = mmultiple
        textimportlicense.EditValue = ""
        textvehiclevin.EditValue = ""
        textvehicleClass.EditValue = ""
        textvehiclemake.EditValue = ""
        textvehicleyear.EditValue = ""
        textvehiclecolor.EditValue = ""

        textvehiclemileage.EditValue = "0"
        textvehicleEngCapacity.EditValue = "0"
        textvehiclegvw.EditValue = "0"
        textvehiclepaxCapacity.EditValue = "0"
        textvehicleprice.EditValue = 0.0
        textvehicleengine.EditValue = "0"
        textvehicleLicense.EditValue = ""
        textvehiclebill.EditValue = ""
        ' The stock number box is made editable again so the next item's number can be typed.
        textstocknumber.Properties.ReadOnly = False
        textlinenumber.EditValue = 0
        textrowid.EditValue = 0
        textmultiple.EditValue = 0
        textItemInvoice.EditValue = ""
        textpagenumber.EditValue = 0
        texttotalex.EditValue = 0

        ' Unbinds the summary grid so it shows no rows until a new data source is set.
        GridSummaryItems.DataSource = Nothing
        texttariffnumber_sum.Text = ""
        texttariffdescription_sum.Text = ""
        textregime_sum.Text = ""
        textcpc_sum.Text = ""
        textprocedure_sum.Text = ""
        textrptunits_sum.Text = ""

        textsuppl_weight_unit.Text = ""
        textsuppl_weight_unit_sum.Text = ""
        textsupplDescription_sum.Text = ""
        textsupplementaryqty_sum.Text = ""

        textsuppvalue.EditValue = ""
        textinvoicequantity_sum.EditValue = ""
        cbopackages_sum.EditValue = ""
        lookupsum_country.EditValue = ""
        cboagreementB_sum.EditValue = ""
        textpreceeding_sum.Text = ""
        textpreceeding.Text = ""
        textitemname_sum.Text = ""
        textinventorydescription.Text = ""
        textpreceeding_sum.Text = ""
        textpackinglist_sum.Text = ""
        textgrossweight_sum.Text = ""
        textnetweight_sum.Text = ""
        textpackages_sum.Text = ""
        textimportlicense_sum.Text = ""

        'header
        textconsigneename.Text = ""
        textentrycode.Text = ""
        textsuppliername.Text = ""
        textsupplierstreet.Text = ""
        textsuppliercity.Text = ""
        textsuppliercode.Text = ""
        textconsigneename.Text = ""
        textconsigneeStreet.Text = ""
        textconsigneeCity.Text = ""
        textentryregime.Text = ""
        textEntryPageCount.Text = ""
        textentryitemcount.Text = ""
        textentrypackages.Text = ""
        cboentrypaymentcode.EditValue = ""
        cboentrycustomsoffice.EditValue = ""
        cboentrycurrencycode.EditValue = ""
        textentryexchangerate.Text = ""
        cboentrydocumenttype.EditValue = ""
        textentrydocumentnumber.Text = ""
        lookupsum_country.EditValue = ""
        lookuprrdtax.EditValue = ""
        lookupexcisetax.EditValue = ""
        textassessmentnumber.Text = ""
        ' The assessment, paid and delivered dates default to today rather than empty.
        dateassessment.EditValue = Date.Today()
        datepaid.EditValue = Date.Today()
        datedelivered.EditValue = Date.Today()
        textmarks1.Text = ""
        Textmarks2.Text = ""
        textexcise_divisor.EditValue = ""
        textex_symbol.EditValue = ""
        textexrate.EditValue = 0
        textcifBase.EditValue = 0
        ' Only this branch clears the summary-level cost and tax totals.
        If mcurrent_mode = "INITIALIZE" Then
            texttotalfob.EditValue = 0.0
            textsummaryfreight.EditValue = 0.0
            textsummaryinsurance.EditValue = 0.0
            textdrayage.EditValue = 0.0
            textother.EditValue = 0.0
            textlanding.EditValue = 0.0
            textcalculatedratio.EditValue = 0.0

            textidtaxes.EditValue = 0.0
            textrrdtaxes.EditValue = 0.0
            textexcisetaxes.EditValue = 0.0
            textettaxes.EditValue = 0.0
            textgsttaxes.EditValue = 0.0
            textlandingtaxes.EditValue = 0.0
            texttotaltaxes.EditValue = 0.0
        End If


    End Sub
    ''' <summary>
    ''' Opens frmratio modelessly, owned by this form, for the current mentryNumber; this handler
    ''' does not wait for or read anything back from it.
    ''' </summary>
    Private Sub barbtnRatio_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnRatio.ItemClick
        Dim mmessage As String = ""
        Dim ratio As New frmratio
        ratio.mentry_number = mentryNumber
        ratio.Show(Me)
    End Sub

    ''' <summary>
    ''' Shows the weight adjuster modally, so mregroup_required and mchange are read only after it
    ''' closes. For example, mchange = "weight" sets the stage to "WGT CHANGED", while any value
    ''' other than "packages" or "weight" gives "NEEDS GROUPING". If no regroup is required, the
    ''' processing stage is left unchanged.
    ''' </summary>
    Private Sub barbtnWeights_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnWeights.ItemClick
        Dim weight_adjust As New frmWeightAdjuster
        weight_adjust.mentry_number = mentryNumber
        weight_adjust.dateInvoice.EditValue = dtInvoice_date.EditValue
        weight_adjust.ShowDialog(Me)
        If weight_adjust.mregroup_required Then
            Select Case weight_adjust.mchange
                Case "packages"
                    textprocessingstage.Text = "PKGS CHANGED"
                Case "weight"
                    textprocessingstage.Text = "WGT CHANGED"
                Case Else
                    textprocessingstage.Text = "NEEDS GROUPING"
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Read-only entries get a message instead of the inventory dialog, so no classification can
    ''' start.
    ''' </summary>
    Private Sub btnclassify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclassify.Click

        If mread_only Then
            MessageBox.Show("This entry was opened in Read-only Mode.  Changes cannot be saved.", "Read-only Mode", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

        Else
            load_inventory()

        End If

    End Sub

    ''' <summary>
    ''' Passes the current agreement, calling mode "ENTRY", the stock number (both into the dialog's
    ''' textbox and its mstocknumber field) and gtariffNumber to FrmInventory. These must be set
    ''' before ShowDialog, which blocks until the dialog closes; AddOwnedForm makes this form its
    ''' owner.
    ''' </summary>
    Private Sub load_inventory()
        Dim inventory_item As New FrmInventory
        inventory_item.magreement_type = cbo_cat_agreements.EditValue
        inventory_item.mcalling_mode = "ENTRY"
        inventory_item.textstocknumber.Text = textstocknumber.Text
        inventory_item.mstocknumber = textstocknumber.Text
        inventory_item.mtariff_number = gtariffNumber
        Me.AddOwnedForm(inventory_item)
        inventory_item.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds the search SQL on view_entry_searches and binds the result to the search grid. It
    ''' first zeroes mentryNumber and disables modify-header and XML export. If a declaration number
    ''' is typed, it is the only filter used. Otherwise the tracking, name, vessel, date, status and
    ''' assessment filters are joined with AND.
    ''' </summary>
    Private Sub btnrefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrefresh.Click
        Dim mselect As String
        mentryNumber = 0
        Dim mvalue As Double = 0.0
        btnmodifyentryheader.Enabled = False
        btnexportxml.Enabled = False
        Dim mcriteria_included As Boolean = False

        Dim mstartingdate As String = ""
        mselect = ""
        Dim mdataset As DataSet
        Dim marguments_names() As String
        Dim marguments_values() As String
        Dim msql As String = ""

        msql = "select * from view_entry_searches where entry_no > 0 "

        If textdeclaration.Text.Trim.Length > 0 Then
            ' A declaration number of 0 or less adds no filter, and because the other criteria are
            ' in the Else branch, the query then returns every entry with entry_no > 0.
            If textdeclaration.EditValue > 0 Then
                mcriteria_included = True
                msql += " and entry_no = @mentry_number"

            End If
        Else
            If texttracking.Text.Trim.Length > 0 Then
                mcriteria_included = True
                msql += " and reference_number = @mtracking"
            End If
            ' The supplier and importer boxes both filter the name column. With both filled, each
            ' LIKE must match the same name.
            If textsupplier.Text.Trim.Length > 0 Then
                mcriteria_included = True
                msql += " and name like @msupplier"
            End If
            If textImporter.Text.Trim.Length > 0 Then
                mcriteria_included = True
                msql += " and name like @mimporter"
            End If
            If textvessel.Text.Trim.Length > 0 Then
                mcriteria_included = True
                msql += " and vessel_name like @mvessel"
            End If

            ' The date filter starts from the start date. A blank end date is set to tomorrow
            ' first.
            If Datestartdate.Text <> "" Then
                If DateEndDate.Text = "" Then
                    DateEndDate.EditValue = Now.AddDays(1)
                End If


                mcriteria_included = True

                msql += " and date_created >= @mstarting_date"
                msql += " and date_created <= @mending_date"
                mstartingdate = convert_date_to_string(CDate(Datestartdate.EditValue))
                ' The end bound is stretched to the last second of the chosen end day (day D
                ' becomes D plus one day minus one second, i.e. 23:59:59 on D), so entries created
                ' during that day are included by the <= test.
                mselect = convert_date_to_string(CDate(DateEndDate.EditValue).Date.AddDays(1).AddSeconds(-1))


            End If

            ' Index 1, 2 and 3 restrict to CLOSED, OPEN and CANCELLED. Index 0 and any other index
            ' add no status filter.
            Select Case ComboBoxEdit1.SelectedIndex
                Case 0
                    GridView2.Columns.ColumnByFieldName("entry_status").Visible = True
                Case 1
                    'ENTRY STATUS.
                    msql += " and entry_status = 'CLOSED'"

                Case 2
                    'ENTRY STATUS.
                    msql += " and entry_status = 'OPEN'"

                Case 3
                    'ENTRY STATUS.
                    msql += " and entry_status = 'CANCELLED'"


                Case Else

            End Select

            If textassessment.Text.Trim.Length > 0 Then
                ' Matches entries whose body rows have an assessment number containing the typed
                ' text, through a subquery on data_entry_bodies.
                msql += " and entry_no in (select entry_no from data_entry_bodies where assessment_no like   @massessment) "
            End If

        End If

        ' entry_no is sorted as a number, so descending order puts the newest entries first.
        msql += " order by transaction_type, entry_no desc;"



        ' Names and values are paired by position, and all eight are always supplied even when
        ' their clause is not in the SQL. Supplier, importer, vessel and assessment text is
        ' wrapped in % for a contains match ("abc" becomes "%abc%"). Declaration and tracking
        ' values are passed as typed, so they match exactly. The two date values are the strings
        ' built above, or empty when no start date was given.
        marguments_names = New String() {"@mentry_number", "@mtracking", "@msupplier", "@mstarting_date", "@mending_date", "@mimporter", "@mvessel", "@massessment"}
        marguments_values = New String() {textdeclaration.EditValue, texttracking.EditValue, "%" & textsupplier.Text.Trim & "%", mstartingdate, mselect, "%" & textImporter.Text.Trim & "%", "%" & textvessel.Text.Trim & "%", "%" & textassessment.Text.Trim & "%"}


        ' Only the first table returned by generic_dataset is bound to the grid.
        mdataset = generic_dataset(CommandType.Text, msql, marguments_names, marguments_values)
        marguments_names = Nothing
        marguments_values = Nothing
        mainsearchcontrolgrid.DataSource = mdataset.Tables(0)
        ' Groups are expanded so matching rows are visible without clicking.
        GridView2.ExpandAllGroups()
        ' The entry_status column is shown only when the status combo's text, upper-cased, is "ALL
        ' STATUSES". This decides its final visibility regardless of what the Select Case above
        ' set.
        If ComboBoxEdit1.EditValue.ToString.ToUpper = "ALL STATUSES" Then
            GridView2.Columns.ColumnByFieldName("entry_status").Visible = True
        Else
            GridView2.Columns.ColumnByFieldName("entry_status").Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Copies the focused row's entry_no into textselectedentry. It exits when the grid has no
    ''' rows, or when GetDataRow returns Nothing, as it does for a group row, so the last selected
    ''' entry number then stays in the box.
    ''' </summary>
    Private Sub GridView2_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged
        If GridView2.RowCount = 0 Then
            Exit Sub
        End If
        Dim datarow As DataRow
        datarow = GridView2.GetDataRow(GridView2.FocusedRowHandle)
        If datarow Is Nothing Then
            Exit Sub
        End If
        textselectedentry.Text = datarow.Item("entry_no")
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        close_form()
    End Sub


    ''' <summary>
    ''' Asks for confirmation and does nothing on No. On Yes it closes the form and then, for
    ''' entries not opened read-only, sends the unlock; the statements after Me.Close still run once
    ''' Close returns.
    ''' </summary>
    Private Sub close_form()
        Dim mbooleanvalue As Boolean
        mbooleanvalue = MessageBox.Show("Confirm that you want to close this Form?", "Confirm close", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes
        If mbooleanvalue Then
            Me.Close()

            ' Entries not opened read-only send "UNLOCK" for mentryNumber when the close is confirmed.
            If Not mread_only Then
                'PERFORM HOUSECLEANING
                sp_data_entry_items_loader("UNLOCK", mentryNumber, 0, "", 0D, "")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Each generic control-file menu opens frmControlsGeneric with control_mode set to the menu
    ''' item's caption. Renaming a caption therefore changes the mode string the form receives, and
    ''' the window title repeats the caption.
    ''' </summary>
    Private Sub MNUCOUNTRIES_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUCOUNTRIES.ItemClick

        Dim sql As New frmControlsGeneric
        sql.control_mode = MNUCOUNTRIES.Caption
        sql.Text = "Control Files:" & MNUCOUNTRIES.Caption
        sql.Text = "Control Files:" & MNUCOUNTRIES.Caption
        sql.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' The banks form is opened maximized, unlike the other generic control-file forms.
    ''' </summary>
    Private Sub MNUBANKS_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUBANKS.ItemClick

        Dim mbanks As New frmControlsGeneric
        mbanks.control_mode = MNUBANKS.Caption
        mbanks.Text = "Control Files:" & MNUBANKS.Caption
        mbanks.WindowState = FormWindowState.Maximized
        mbanks.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' The same generic form is used, with the delivery menu caption as its mode.
    ''' </summary>
    Private Sub MNUDELIVERY_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUDELIVERY.ItemClick

        Dim muom As New frmControlsGeneric
        muom.control_mode = MNUDELIVERY.Caption
        muom.Text = "Control Files:" & MNUDELIVERY.Caption
        muom.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Importers and suppliers share FrmImporters. Only control_mode and the title differ, and
    ''' mcalled_by is "ENTRIES" in both. It opens centered over this form, which is made its owner
    ''' before the modal show.
    ''' </summary>
    Private Sub MNUIMPORTERS_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUIMPORTERS.ItemClick
        Dim mimporters As New FrmImporters
        mimporters.mcalled_by = "ENTRIES"
        mimporters.control_mode = "IMPORTERS"
        mimporters.Text = "Control Files:" & "IMPORTERS"
        mimporters.WindowState = FormWindowState.Normal
        mimporters.StartPosition = FormStartPosition.CenterParent
        Me.AddOwnedForm(mimporters)
        mimporters.ShowDialog()
    End Sub

    Private Sub MNUSUPPLIERS_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUSUPPLIERS.ItemClick
        Dim msuppliers As New FrmImporters
        msuppliers.mcalled_by = "ENTRIES"
        msuppliers.control_mode = "SUPPLIERS"
        msuppliers.Text = "Control Files:" & "SUPPLIERS"
        msuppliers.WindowState = FormWindowState.Normal
        msuppliers.StartPosition = FormStartPosition.CenterParent
        Me.AddOwnedForm(msuppliers)
        msuppliers.ShowDialog()
    End Sub

    ''' <summary>
    ''' Regimes have their own form, which is shown modally with no fields set first.
    ''' </summary>
    Private Sub MNUREGIMES_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUREGIMES.ItemClick
        Dim mregimes As New formregimes

        mregimes.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Regions use the generic control-file form, with the menu caption as its mode.
    ''' </summary>
    Private Sub MNUREGIONS_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUREGIONS.ItemClick

        Dim mregions As New frmControlsGeneric
        mregions.control_mode = MNUREGIONS.Caption
        mregions.Text = "Control Files:" & MNUREGIONS.Caption
        mregions.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Terms of payment use the generic form, keyed by its menu caption.
    ''' </summary>
    Private Sub MNUTERMSOFPAYMENT_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUTERMSOFPAYMENT.ItemClick

        Dim sql As New frmControlsGeneric
        sql.control_mode = MNUTERMSOFPAYMENT.Caption
        sql.Text = "Control Files:" & MNUTERMSOFPAYMENT.Caption
        sql.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Packages use the generic form, keyed by its menu caption.
    ''' </summary>
    Private Sub MNUPACKAGES_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUPACKAGES.ItemClick

        Dim sql As New frmControlsGeneric
        sql.control_mode = MNUPACKAGES.Caption
        sql.Text = "Control Files:" & MNUPACKAGES.Caption
        sql.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Departments use the generic form, keyed by its menu caption.
    ''' </summary>
    Private Sub MNUDEPARTMENTS_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUDEPARTMENTS.ItemClick

        Dim sql As New frmControlsGeneric
        sql.control_mode = MNUDEPARTMENTS.Caption
        sql.Text = "Control Files:" & MNUDEPARTMENTS.Caption
        sql.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Declarants have a dedicated form, which is shown modally with no setup.
    ''' </summary>
    Private Sub MNUDECLARANTS_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUDECLARANTS.ItemClick
        Dim mdeclarants As New FormDeclarants

        mdeclarants.ShowDialog(Me)
    End Sub


    ''' <summary>
    ''' Warehouses use the generic form, keyed by its menu caption.
    ''' </summary>
    Private Sub MNUWAREHOUSES_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUWAREHOUSES.ItemClick
        Dim msql As New frmControlsGeneric
        msql.control_mode = MNUWAREHOUSES.Caption
        msql.Text = "Control Files:" & MNUWAREHOUSES.Caption
        msql.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Vehicle types use the generic form, keyed by its menu caption.
    ''' </summary>
    Private Sub MNUVEHICLETYPE_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUVEHICLETYPE.ItemClick
        Dim msql As New frmControlsGeneric
        msql.control_mode = MNUVEHICLETYPE.Caption
        msql.Text = "Control Files:" & MNUVEHICLETYPE.Caption
        msql.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Bank branches have a dedicated form, which is shown modally with no setup.
    ''' </summary>
    Private Sub MNUBRANCHES_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUBRANCHES.ItemClick
        Dim mbranches As New FormBankBranches
        mbranches.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Currencies use the generic form, keyed by its menu caption.
    ''' </summary>
    Private Sub MNUCURRENCIES_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUCURRENCIES.ItemClick
        Dim mcurrencies As New frmControlsGeneric
        mcurrencies.control_mode = MNUCURRENCIES.Caption
        mcurrencies.Text = "Control Files:" & MNUCURRENCIES.Caption
        mcurrencies.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Default values have a dedicated form, which is shown modally with no fields set first.
    ''' </summary>
    Private Sub MNUDEFAULTVALUES_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUDEFAULTVALUES.ItemClick
        Dim mvalues As New FrmDefaultValues
        mvalues.ShowDialog(Me)
    End Sub
End Class
