' Handles the main form's record navigation and a set of button and toolbar commands for a customs
' entry. These commands step through records, open the costing, purchase order, insert, rotation
' and other dialogs, and export entries to XML or text. Handlers pass form-level state such as
' mentryNumber, mrecord_number and musername into dialogs or helper routines, then refresh
' on-screen controls from the DataSets those routines return. Navigation runs through navigator,
' which calls a stored procedure and hands the first returned row to display_selected_item.
' display_entry loads a chosen entry and decides whether it opens read-only, while two edit
' handlers tint btnSaveitem to flag unsaved item changes.
Imports DevExpress.Utils.Extensions
Imports System.IO.Stream
Imports System.IO
Imports System.Data.OleDb
Imports System.Data
Imports System.Xml
Imports System.Web.HttpUtility

Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraLayout
Imports DevExpress.Data
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Controls

Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Opens the costing dialog for the current line: the entry number goes in as the entry, the
    ''' line number as the document key, and the scope is LINE.
    ''' </summary>
    Private Sub btnaddlcost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaddlcost.Click
        Dim XFrm As New FormEntryCostings

        XFrm.textentrynumber.EditValue = textentrynumber.EditValue
        XFrm.textdocument.EditValue = textlinenumber.EditValue
        XFrm.textscope.EditValue = "LINE"
        XFrm.ShowDialog()


    End Sub

    ''' <summary>
    ''' Entry-level variant of the costing dialog: the entry number is passed as both the entry and
    ''' the document key, and the scope is ENTRY.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Dim XFrm As New FormEntryCostings

        XFrm.textentrynumber.EditValue = textentrynumber.EditValue
        XFrm.textdocument.EditValue = textentrynumber.EditValue
        XFrm.textscope.EditValue = "ENTRY"
        XFrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Invoice-level costing: the document key is the selected invoice text, and the dialog also
    ''' receives a computed total cost and the CIF total.
    ''' </summary>
    Private Sub btninvoicecostings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btninvoicecostings.Click
        Dim XFrm As New FormEntryCostings


        XFrm.textentrynumber.EditValue = textentrynumber.EditValue
        XFrm.textdocument.EditValue = textselectedinvoice.Text
        XFrm.textscope.EditValue = "INVOICE"
        ' Total cost is FOB plus freight, insurance, drayage and other; e.g. 1000 + 150 + 20 + 30
        ' + 0 gives 1200. CDec fails if any of these editors holds DBNull or text that is not a
        ' number.
        XFrm.texttotalcost.EditValue = CDec(texttotalfob.EditValue) + CDec(textsummaryfreight.EditValue) + CDec(textsummaryinsurance.EditValue) + CDec(textdrayage.EditValue) + CDec(textother.EditValue)
        XFrm.mtotal_cif = texttotalcif.EditValue
        ' A CLOSED entry still opens the dialog, but its modify panel is disabled.
        If textstatus.Text = "CLOSED" Then
            XFrm.PanelModify.Enabled = False
        End If
        ' Passing Me makes this form the dialog's owner, unlike the LINE and ENTRY variants above.
        XFrm.ShowDialog(Me)
    End Sub



    ''' <summary>
    ''' Asks sp_records_navigation for the record in the given direction (FIRST, LAST, PREVIOUS or
    ''' NEXT from the buttons below) and displays it. Returns the found row's record number, or the
    ''' number passed in when no row comes back, so callers can assign the result straight to
    ''' mrecord_number without losing their position.
    ''' </summary>
    Private Function navigator(ByVal moperation As String, ByVal mdirection As String, ByVal mentry_no As Long, ByVal mrecord_number As Long) As Long


        ' Names and values are kept at matching indexes 0 to 3 of the two arrays.
        Dim MKEYNAMES(3), MKEYVALUES(3) As String
        Dim mdataset As DataSet


        MKEYNAMES(0) = "moperation" : MKEYVALUES(0) = moperation
        MKEYNAMES(1) = "mdirection" : MKEYVALUES(1) = mdirection
        ' The Long arguments are converted to strings implicitly when stored in the String array.
        MKEYNAMES(2) = "mentry_no" : MKEYVALUES(2) = mentry_no
        MKEYNAMES(3) = "mrecord_number" : MKEYVALUES(3) = mrecord_number

        mdataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_records_navigation", MKEYNAMES, MKEYVALUES)


        Erase MKEYNAMES
        Erase MKEYVALUES

        ' Tables(0) is read without a check, so the procedure must return at least one table; an
        ' empty table leaves the screen and the position unchanged.
        If mdataset.Tables(0).Rows.Count > 0 Then
            display_selected_item(mdataset.Tables(0).Rows(0))

            ' Only the first row is used, both for display and for the new position.
            mrecord_number = mdataset.Tables(0).Rows(0).Item("record_number")

        End If


        Return mrecord_number
    End Function

    ''' <summary>
    ''' Each navigation button passes mentryNumber and the current record number, and stores the
    ''' returned position for the next click.
    ''' </summary>
    Private Sub btnnavigationhome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnavigationhome.Click
        mrecord_number = navigator("ENTRIES", "FIRST", mentryNumber, mrecord_number)
    End Sub

    Private Sub btnnavigatelast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnavigatelast.Click
        mrecord_number = navigator("ENTRIES", "LAST", mentryNumber, mrecord_number)
    End Sub

    Private Sub btnnavigateprevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnavigateprevious.Click
        mrecord_number = navigator("ENTRIES", "PREVIOUS", mentryNumber, mrecord_number)
    End Sub

    Private Sub btnnavigatenext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnavigatenext.Click
        mrecord_number = navigator("ENTRIES", "NEXT", mentryNumber, mrecord_number)
    End Sub

    ''' <summary>
    ''' After a Yes/No confirmation, exports the current entry to a generic XML file whose name
    ''' starts with Entry_ under main.galreno_path; the exporter also receives the entry number and
    ''' user name.
    ''' </summary>
    Private Sub BarXMLExporter_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarXMLExporter.ItemClick

        Dim purl As String
        Dim mdataset As DataSet
        Dim myconfirm As DialogResult

        myconfirm = MessageBox.Show("Export this entry to an xml file?", "XML Exportation", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If myconfirm = DialogResult.No Then
            Exit Sub
        Else
            'build dataset
            purl = main.galreno_path & "\" & "Entry_"

            ' Data is selected by the value in textentrynumber, while the exporter and the message
            ' below use mentryNumber.
            mdataset = utilities.sp_generic_xml_selection(textentrynumber.EditValue)

            AsycudaXmlExporter.Generic_XML_Exporter(mentryNumber, mdataset, main.musername, purl)

            ' The reported path is rebuilt as prefix plus entry number plus .xml; e.g. base folder
            ' D and entry 42 give D\Entry_42.xml.
            MessageBox.Show("The entry has been saved to " & _
                            purl & mentryNumber & ".xml" & _
                            Environment.NewLine & Environment.NewLine & " To make copy as a new entry, go to Create Entry/Import from XML", "Continue")


        End If


    End Sub

    ''' <summary>
    ''' Writes the edited summary item fields back through entry_summary_items with operation
    ''' MODIFY, keyed by the current invoice group, alternate group and record number.
    ''' </summary>
    Private Sub btnsavesummaryitem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsavesummaryitem.Click


        ' Users whose group lacks the MODIFY_BODY right in permissions_table leave without any
        ' message.
        If check_rights("MODIFY_BODY", musergroup, permissions_table) = False Then
            Exit Sub
        End If

        Try

            entry_summary_items("MODIFY", _
                                minvoice_group, _
                                malternate_group, _
                                textitemname_sum.Text, _
                                textimportlicense_sum.Text, _
                                textpreceeding_sum.Text, _
                                textinvoicequantity_sum.EditValue, _
                                textpackages_sum.EditValue, _
                                textgrossweight_sum.EditValue, _
                                textnetweight_sum.EditValue, _
                                textsuppvalue.EditValue, _
                                mrecord_number)

            ' Disabling the button after a successful save blocks a repeat save until other code
            ' enables it again.
            btnsavesummaryitem.Enabled = False

        Catch

            ' On failure, the error text, user name and database customer are mailed to the
            ' support address and the user is warned; the save is not retried.
            merror_message = Err.Description & "Error occurred while saving Summary Item.  Process attempted by :" & _
                              musername & "/" & gdb_customer & "."

            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")

            MessageBox.Show("Errors were encountered while saving Summary Item.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving.", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End Try
    End Sub

    ''' <summary>
    ''' Copies the certificate template chosen in the lookup into the code and text editors.
    ''' </summary>
    Private Sub btndisplaycertificate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndisplaycertificate.Click

        Dim mrowview As DataRowView = Lookupcertificates.Properties.GetDataSourceRowByKeyValue(Lookupcertificates.EditValue)

        ' GetDataSourceRowByKeyValue returns Nothing when the lookup has no value or the key is
        ' not in its source; nothing changes then.
        If mrowview Is Nothing Then Exit Sub

        texttemplateid.EditValue = mrowview.Item("code")
        Memocertificate.Text = mrowview.Item("description")

        ' Save is enabled and delete disabled while the editors hold template text.
        btnsavecertificate.Enabled = True
        btndeletecertificate.Enabled = False



    End Sub

    ''' <summary>
    ''' Switches to purchase order mode by setting mentrytype and msecurity_name before an entry is
    ''' created.
    ''' </summary>
    Private Sub BarPurchaseOrder_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarPurchaseOrder.ItemClick

        'Purchase Order Mode
        mentrytype = "ORDER"
        msecurity_name = "CREATE_POITEM"

        ' With rows already in GridView1, new_entry is called directly; with an empty grid,
        ' load_efilers_screen is called with the same type.
        If GridView1.RowCount > 0 Then
            new_entry(mentrytype)
        Else
            load_efilers_screen(mentrytype)
        End If

    End Sub

    ''' <summary>
    ''' Opens the purchase orders form as a centred modal dialog that is told it was called from an
    ''' entry and is given the current entry number; btngetpo_Click below does the same.
    ''' </summary>
    Private Sub new_item_from_order()


        Dim Xform As New FormPurchaseOrders

        Xform.mcalled_by = "ENTRY"
        Xform.mentry_number = mentryNumber

        Xform.WindowState = FormWindowState.Normal
        Xform.StartPosition = FormStartPosition.CenterParent
        ' Adding it as an owned form gives CenterParent an owner to centre on and keeps it above
        ' this form.
        Me.AddOwnedForm(Xform)
        Xform.ShowDialog()

    End Sub

    Private Sub datedelivered_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Loads active purchase orders into GridControl1 through sp_purchase_orders_controls with
    ''' operation ACTIVES; the order number 0 is stored as a string because the value array is
    ''' String.
    ''' </summary>
    Private Sub btndisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndisplay.Click

        Dim mdataset As DataSet
        Dim MKEYNAMES(1), MKEYVALUES(1) As String

        'Populate ACTIVE GRID
        MKEYNAMES(0) = "moperation" : MKEYVALUES(0) = "ACTIVES"
        MKEYNAMES(1) = "morder_number" : MKEYVALUES(1) = 0

        mdataset = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_purchase_orders_controls", MKEYNAMES, MKEYVALUES)
        Erase MKEYNAMES
        Erase MKEYVALUES
        ' The grid's previous data source is replaced, not merged.
        GridControl1.DataSource = mdataset.Tables(0)

    End Sub

    Private Sub btnclearscreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclearscreen.Click

        ' Hides the PurchaseItems panel at once rather than through its normal hide.
        PurchaseItems.HideImmediately()

    End Sub

    ''' <summary>
    ''' Looks up the typed tariff number in the tariff book for the selected agreement and fills the
    ''' description, unit, rate and supplementary fields from the first matching row.
    ''' </summary>
    Private Sub texttariffnumber_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles texttariffnumber.EditValueChanged


        Dim mdataset As DataSet

        ' Blank or whitespace-only input skips the lookup but still flags the item as changed
        ' below.
        If texttariffnumber.Text.Trim.Length > 0 Then

            mdataset = utilities.sp_cat_tariff_book("RATES", texttariffnumber.Text, "", cbo_cat_agreements.EditValue, _
                                                    "", "", "", "", "", "", "", "", "")


            ' When no row matches, the previous description and rates stay on screen.
            If mdataset.Tables(0).Rows.Count > 0 Then
                texttariffdescription.Text = mdataset.Tables(0).Rows(0).Item("description").ToString
                textrptunits.Text = mdataset.Tables(0).Rows(0).Item("rpt_unit").ToString
                textidrate.Text = mdataset.Tables(0).Rows(0).Item("id_rate").ToString
                textgstrate.Text = mdataset.Tables(0).Rows(0).Item("gst_rate").ToString
                textetrate.Text = mdataset.Tables(0).Rows(0).Item("et_rate").ToString
                textrrdrate.Text = mdataset.Tables(0).Rows(0).Item("rrd_rate").ToString
                textrrdcalculationMode.Text = mdataset.Tables(0).Rows(0).Item("rrd_mode").ToString
                textcalculationMode.Text = mdataset.Tables(0).Rows(0).Item("calculation_mode").ToString
                textsuppl_weight_unit.Text = mdataset.Tables(0).Rows(0).Item("supplementary1").ToString
                textsupplDescription.Text = mdataset.Tables(0).Rows(0).Item("supplementary2").ToString
                ' The excise rate is set as the lookup's key value, so it displays only if that
                ' string matches a key in the lookup's source.
                lookupexcisetax.EditValue = mdataset.Tables(0).Rows(0).Item("excise_rate").ToString

            End If

        End If

        ' LightSalmon on the save button marks unsaved item edits; it is set on every change, even
        ' when the lookup found nothing.
        btnSaveitem.Appearance.BackColor = Color.LightSalmon

    End Sub


    ''' <summary>
    ''' Opens the entry that was double-clicked in the search grid, asking first when it is
    ''' CANCELLED, and passes used_by so display_entry can decide on read-only mode.
    ''' </summary>
    Private Sub mainsearchcontrolgrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles mainsearchcontrolgrid.DoubleClick
        Dim mrow As DataRow = GridView2.GetDataRow(GridView2.FocusedRowHandle)

        ' GetDataRow gives Nothing when the focused handle is not a data row, e.g. a group row.
        If mrow Is Nothing Then Exit Sub

        If mrow("entry_status") = "CANCELLED" Then
            If MessageBox.Show("The Selected Entry # " & mrow("entry_no") & " has been Cancelled. Do you still want to view this entry?", "Cancelled Entry", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        With mrow
            display_entry(.Item("entry_no"), .Item("used_by"))
        End With

    End Sub

    ''' <summary>
    ''' Makes the selected entry current and loads it: it resets the assessed and read-only flags,
    ''' reloads the selection and summary totals, and sets summarize and costings controls. If
    ''' another user holds the entry, the user chooses between read-only viewing and not opening it.
    ''' </summary>
    Private Sub display_entry(ByVal mselected_entry As Integer, ByVal mcurrent_user As String)

        massessed = False
        mread_only = False 'reset to full edit mode
        ' minitial_load stays True from here until loading finishes below.
        minitial_load = True


        ' mentryNumber and the two text boxes are set before the lock check, so they already show
        ' the new entry when the user declines to open it.
        mentryNumber = mselected_entry
        textdeclaration.Text = mselected_entry
        textselectedentry.Text = mselected_entry

        ' An entry marked UNLOCKED or held by the current user opens for editing; any other holder
        ' triggers the prompt, and Yes sets mread_only to True.
        If mcurrent_user <> "UNLOCKED" And mcurrent_user <> musername Then
            If MessageBox.Show("Entry is currently in use by User:" & mcurrent_user & ". Open in Read Mode Only?", "Entry Status", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            mread_only = True
        End If

        ' The wait dialog stays up through the loads and closes after the module check.
        Dim pd As New DevExpress.Utils.WaitDialogForm(gprograme_name)

        pd.Show()

        textlanrate.EditValue = glan_exchange

        load_selection(mentryNumber)


        reload_summary_totals(mentryNumber)


        ' A 0/0 line count disables summarizing; any other value enables it.
        If BEILineCount.EditValue = "0/0" Then
            btnsummarize.Enabled = False
        Else
            btnsummarize.Enabled = True
        End If


        ' The costings tab is visible only when check_modules finds COSTINGS in the module
        ' licence.
        XtraTabPage12.PageVisible = (utilities.check_modules(gmodule_license, "COSTINGS"))

        minitial_load = False

        pd.Close()
        'set error provider


        If DxValidationProvider2.Validate = False Then
        End If

    End Sub

    ''' <summary>
    ''' Lets the user pick a file and passes its path to import_generic_xml; cancelling the dialog
    ''' imports nothing.
    ''' </summary>
    Private Sub btngeneric_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btngeneric.ItemClick

        Dim File As OpenFileDialog = New OpenFileDialog()
        Dim fileName As String = ""
        File.Title = "AlreNo Entries File Locator"
        File.InitialDirectory = "C:\"
        File.FilterIndex = 2
        File.RestoreDirectory = True

        If File.ShowDialog() = DialogResult.OK Then
            fileName = File.FileName
            AsycudaXmlExporter.import_generic_xml(fileName)
        End If
    End Sub

    Private Sub btnrefreshcontrols_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrefreshcontrols.Click

        load_startup_files("REFRESH", "", 0)

    End Sub

    ''' <summary>
    ''' Resets rates to the screen for the current stock number, then saves the item at once with
    ''' MODIFY, passing the package-default check box state.
    ''' </summary>
    Private Sub btnrefreshrates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrefreshrates.Click
        reset_rates("TO_SCREEN", textstocknumber.EditValue, 0)
        ' The IIf yields the Checked value as a Boolean.
        write_entry_items("MODIFY", mget_vin, IIf(chkPkgDefault.Checked = True, True, False))
    End Sub

    ''' <summary>
    ''' Builds one customs XML file per entry code, but only for a CLEARED entry whose summary is
    ''' not flagged as modified.
    ''' </summary>
    Private Sub MNUASYCUDAFORMAT_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUASYCUDAFORMAT.ItemClick
        Dim myconfirm As DialogResult
        Dim myxmlfile As String = ""
        Dim mcode As Integer = 0
        Dim mdataset, msubset As DataSet
        Dim mdr As DataRow

        ' Any processing stage other than CLEARED stops the export before the confirmation.
        If textprocessingstage.Text <> "CLEARED" Then
            MessageBox.Show("Changes were done that require recalculating the Worksheet", "Not ready to create Asycuda File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        myconfirm = MessageBox.Show("Please confirm that you want to build the XML File.", "Build XML File", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If myconfirm = DialogResult.No Then
            Exit Sub
        End If

        ' VERIFY returns the modified flag in the first table and the entry codes in the second;
        ' Rows(0) must exist or the check below fails.
        mdataset = sp_update_modified_field("VERIFY", mentryNumber)

        ' Only N allows export; any other flag sends the user to the summary tab and the
        ' start-process button.
        If mdataset.Tables(0).Rows(0).Item("modified") = "N" Then
            For Each mdr In mdataset.Tables(1).Rows
                mcode = mdr("entry_code")
                ' Each file is named ent, then the entry, a dash and the code, in gAsycuda_path;
                ' e.g. entry 42 with codes 1 and 2 gives ent42-1.xml and ent42-2.xml.
                myxmlfile = gAsycuda_path & "\ent" & mentryNumber & "-" & mcode & ".xml"
                msubset = sp_asycuda_selection(mentryNumber, mcode)
                AsycudaXmlExporter.AsycudaFile(mentryNumber, mcode, msubset, myxmlfile)
            Next

            MessageBox.Show("The selected entry has been exported to the XML File(s)", "Process Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Operation not allowed.  Entry has been modified.  Please rebuild the summary and then retry the operation.", "Invalid Operation", MessageBoxButtons.OK, MessageBoxIcon.Information)
            XtraTab.SelectedTabPage = XtraTabPage11 'go to summary page
            btnstartprocess.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Shared by two toolbar items; both create a FROM FILE entry under the CREATE_IMPORT right.
    ''' </summary>
    Private Sub barbtnacehardware_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnacehardware.ItemClick, barbtnvellerex.ItemClick

        mentrytype = "FROM FILE"
        msecurity_name = "CREATE_IMPORT"
        new_entry(mentrytype)

    End Sub

    ''' <summary>
    ''' Same dialog setup as new_item_from_order.
    ''' </summary>
    Private Sub btngetpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngetpo.Click

        Dim Xform As New FormPurchaseOrders

        Xform.mcalled_by = "ENTRY"
        Xform.mentry_number = mentryNumber

        Xform.WindowState = FormWindowState.Normal
        Xform.StartPosition = FormStartPosition.CenterParent
        Me.AddOwnedForm(Xform)
        Xform.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the insert dialog for the current entry, with the focused GridView1 line number
    ''' preselected.
    ''' </summary>
    Private Sub RepositoryInsert_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryInsert.Click

        ' mrow is used without a Nothing check, so a data row must be focused.
        Dim mrow As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)

        Dim Xform As New FormInsert
        Xform.mentrynumber = mentryNumber
        Xform.textselection.EditValue = mrow("line_number")
        Me.AddOwnedForm(Xform)
        Xform.ShowDialog()

    End Sub


    Private Sub textpackages_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles textpackages.DoubleClick
        ' Double-clicking the packages box copies the invoice quantity into it.
        textpackages.EditValue = textinvoicequantity.EditValue
    End Sub

    ''' <summary>
    ''' Downloads rotation data and, if any tables came back, fills the rotation form: table 0 feeds
    ''' the agent lookup, table 1 the location lookup and table 2 the grid.
    ''' </summary>
    Private Sub btngetrotation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngetrotation.Click
        Dim pd As New DevExpress.Utils.WaitDialogForm(gprograme_name)
        pd.SetCaption("Accessing Remote Files (Vessel Rotation).")

        Dim mdataset As DataSet
        mdataset = DataAccessLayer.download_rotation_numbers("STARTUP")

        pd.Close()


        ' A DataSet with no tables is treated as an unavailable connection.
        If mdataset.Tables.Count = 0 Then
            MessageBox.Show("Connection to Customs rotation list not available", "Unable to retrieve rotation list")

        Else
            Dim Xform As New FormRotation
            Me.AddOwnedForm(Xform)

            With Xform
                With .RepositoryAgent
                    .DataSource = mdataset.Tables(0)
                    .DisplayMember = "description"
                    .ValueMember = "agent_code"
                    .NullText = "Name of Shipping Agent"
                End With

                With .RepositoryLocation
                    .DataSource = mdataset.Tables(1)
                    .DisplayMember = "description"
                    .ValueMember = "location_code"
                    .NullText = "Location of goods"
                End With

                .GridControl1.DataSource = mdataset.Tables(2)

            End With

            Xform.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' When mregimechange is True, regime IM7 ticks and focuses the bond check box and any other
    ''' regime clears it; when it is False, the box is left alone.
    ''' </summary>
    Private Sub textregime_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textregime.EditValueChanged

        If mregimechange Then
            If textregime.EditValue = "IM7" Then
                chkBond.Checked = True
                chkBond.CheckState = CheckState.Checked
                chkBond.Focus()
            Else
                chkBond.Checked = False
                chkBond.CheckState = CheckState.Unchecked
            End If
        End If

        ' The save button is tinted on every regime change, whatever the flag.
        btnSaveitem.Appearance.BackColor = Color.LightSalmon

    End Sub

    Private Sub barbuttoncpcs_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbuttoncpcs.ItemClick
        Dim Xform As New FrmCPC

        Xform.ShowDialog()

    End Sub

    Private Sub btnresequence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnresequence.Click
        Dim myreply As DialogResult

        myreply = MessageBox.Show("Do you want to re-number all lines beginning with Line #1? ", "Confirm Re-numbering", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If myreply = Windows.Forms.DialogResult.Yes Then
            resequence_entry(textentrynumber.EditValue)
        End If

    End Sub

    ''' <summary>
    ''' Builds the audit trail report for the entry header by calling sp_data_entryheader with
    ''' AUDIT_HEADER and the entry number; the other positional arguments are empty strings, zeros
    ''' and dates passed through date_converter.
    ''' </summary>
    Private Sub barauditheader_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barauditheader.ItemClick

        Dim mdataset As DataSet
        Dim mheader As New XtraEntryHeader


        ' dt_duedate.Text must parse as a date, or CDate throws before the call.
        mdataset = utilities.sp_data_entryheader("AUDIT_HEADER", mentryNumber, _
                                                 "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", _
                                                 CDate(utilities.date_converter(marrival_date)), _
                                                 CDate(utilities.date_converter(minvoice_date)), _
                                                 CDate(utilities.date_converter(mdocument_received)), _
                                                 "N", "", _
                                                 CDate(utilities.date_converter(Date.Today)), _
                                                 "", "", "OPEN", 0D, "", "", "", "", "", _
                                                 CDate(utilities.date_converter(CDate(dt_duedate.Text))), _
                                                 "", "", "", 0, "", 0D, "", "", 0D, "", _
                                                 Date.Today, "", Date.Today, "", "", "", "", 0, 0D, 0, 0)
        ' The report is bound to the first returned table and previewed with a title naming the
        ' entry.
        mheader.DataSource = mdataset.Tables(0)

        With mheader
            .xrtitle.Text = "Audit Trail for Entry #" & textentrynumber.EditValue & " (Heading)"
        End With


        mheader.ShowPreviewDialog()

    End Sub

    Private Sub btnreopen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnreopen.Click
        Dim Xform As New FormReopen

        ' CInt fails if the entry number box is empty or not numeric.
        Xform.mentry_no = CInt(textentrynumber.EditValue)
        Xform.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens process tracking for the entry on the focused search grid row; mrow must not be
    ''' Nothing.
    ''' </summary>
    Private Sub RepositoryTracking_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryTracking.Click

        Dim mrow As DataRow = GridView2.GetDataRow(GridView2.FocusedRowHandle)

        Dim Xform As New FormProcessManager
        With mrow
            Xform.mentrynumber = .Item("entry_no")
        End With

        Xform.ShowDialog()

    End Sub

    Private Sub BarButtonVessels_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonVessels.ItemClick
        Dim Xform As New FormVessels

        Xform.ShowDialog()

    End Sub

    ''' <summary>
    ''' The selected grouping mode's valid column decides whether summarizing is allowed: Y enables
    ''' it and anything else disables it.
    ''' </summary>
    Private Sub cbogroupingmode_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbogroupingmode.EditValueChanged

        Dim mrowview As DataRowView = cbogroupingmode.Properties.GetDataSourceRowByKeyValue(cbogroupingmode.EditValue)

        ' An empty or unmatched selection leaves the summarize button as it was.
        If mrowview Is Nothing Then Exit Sub

        If mrowview.Item("valid") = "Y" Then
            btnsummarize.Enabled = True
        Else
            btnsummarize.Enabled = False
        End If

    End Sub

    Private Sub btnPOS_Click(sender As Object, e As EventArgs) Handles btnPOS.Click
        ' Writes the current entry to a text export under gexport_path.
        export_to_txt(mentryNumber, gexport_path)
    End Sub

End Class
