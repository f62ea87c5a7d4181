' Searches customs entries and, when asked to modify one, fills the entry form with that entry's
' header, tax totals, grids and a processing-stage label. load_entries first builds a
' parameterized query over view_entry_searches from the filter fields and runs it through
' generic_dataset. In MODIFY mode with reload set, it loads the header and its related tables
' through sp_data_entryheader_loader and binds them to the form's controls. It then enables or
' locks the editing buttons and checks weight and group counts. Form-level fields such as
' mentryNumber, massessed, mentrytype and the group and weight totals are read here and left set
' for other code on the form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views.Base
Imports System.Math
Imports Microsoft.Office.Interop


Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Only selection_mode "MODIFY" together with reload True loads an entry into the form; any
    ''' other combination runs the search and then only goes on to the button and consistency
    ''' checks.
    ''' </summary>
    Sub load_entries(ByVal selection_mode As String, ByVal reload As Boolean, ByVal mlimit_by_user As String, ByVal mcurrent_user As String)
        Try
            ' Holds the header's landing_gst so that it can be shown as the landing total and
            ' added into the all-duties sum once the summary row is known.
            Dim total_summary_duties As Double = 0

            ' These two buttons stay disabled if the search finds nothing, because the method
            ' exits before anything else changes.
            btnmodifyentryheader.Enabled = False
            btnexportxml.Enabled = False
            Dim mgot_criteria As Boolean = False

            Dim mstarting_date As String = ""
            Dim mending_date As String = ""

            Dim mcriteria As String = ""
            mcriteria = "select * from view_entry_searches where entry_no > 0 "
            ' A typed declaration number takes precedence over every other filter, because the
            ' other filters are only added in the Else branch. If the text is present but its
            ' value is not positive, no filter is added at all.
            If textdeclaration.Text.Trim.Length > 0 Then
                If textdeclaration.EditValue > 0 Then
                    mgot_criteria = True
                    mcriteria = mcriteria & " and entry_no = @mentry_number"
                End If
            Else
                If (texttracking.Text.Trim.Length > 0) Then
                    mgot_criteria = True
                    mcriteria = mcriteria & " and reference_number = @mtracking"
                End If


                If (textsupplier.Text.Trim.Length > 0) Then
                    mgot_criteria = True
                    mcriteria = mcriteria & " and name like @msupplier"
                End If
                If (textImporter.Text.Trim.Length > 0) Then
                    mgot_criteria = True
                    mcriteria = mcriteria & " and name like @mimporter"
                End If
                If (textvessel.Text.Trim.Length > 0) Then
                    mgot_criteria = True
                    mcriteria = mcriteria & " and vessel_name like @mvessel"
                End If
                ' A start date alone is enough: a missing end date is filled with tomorrow before
                ' both bounds are added.
                If Not (Datestartdate.Text = "") Then
                    If (DateEndDate.Text = "") Then
                        DateEndDate.EditValue = Now.AddDays(1)
                    End If
                    mgot_criteria = True
                    mcriteria = mcriteria & " and date_created >= @mstarting_date"
                    mcriteria = mcriteria & " and date_created <= @mending_date"
                    mstarting_date = convert_date_to_string(Datestartdate.EditValue)
                    ' The end bound is stretched to the last second of the chosen day so that
                    ' entries created during that day are included; an end date of day D becomes D
                    ' at 23:59:59.
                    mending_date = convert_date_to_string(CDate(DateEndDate.EditValue).Date.AddDays(1).AddSeconds(-1))
                End If
                ' Index 0 applies no status filter and shows the status column instead, indexes 1
                ' to 3 restrict to one status, and any other index leaves the status unfiltered.
                Select Case ComboBoxEdit1.SelectedIndex
                    Case 0
                        GridView2.Columns.ColumnByFieldName("entry_status").Visible = True

                    Case 1
                        mcriteria = mcriteria & " and entry_status = 'CLOSED'"
                    Case 2
                        mcriteria = mcriteria & " and entry_status = 'OPEN'"
                    Case 3
                        mcriteria = mcriteria & " and entry_status = 'CANCELLED'"
                End Select

                If (textassessment.Text.Trim.Length > 0) Then

                        ' Matches entries that have at least one body line whose assessment number
                        ' contains the typed text.
                        mcriteria = mcriteria & " and entry_no in (select entry_no from data_entry_bodies where assessment_no like   @massessment) "

                End If
            End If
            ' The entry number is sorted as a number, so descending order puts the newest entries first.
            mcriteria = mcriteria & " order by transaction_type, entry_no   desc;"
            ' Names and values pair by position, so both arrays must keep the same order. All
            ' eight are always passed, even when the SQL does not use them.
            Dim mparameter_list() As String = {"@mentry_number", "@mtracking", "@msupplier", "@mstarting_date", "@mending_date", "@mimporter", "@mvessel", "@massessment"}
            ' Text filters are wrapped in % so that LIKE matches the text anywhere in the column.
            Dim mvalue_list() As String = {textdeclaration.EditValue, texttracking.EditValue, "%" & textsupplier.Text.Trim & "%", mstarting_date, mending_date, "%" & textImporter.Text.Trim & "%", "%" & textvessel.Text.Trim & "%", "%" & textassessment.Text.Trim & "%"}


            Dim mdataset As DataSet = generic_dataset(CommandType.Text, mcriteria, mparameter_list, mvalue_list)
            mparameter_list = Nothing
            mvalue_list = Nothing
            GridView2.ExpandAllGroups()
            ' Only the SELECTED_ENTRY calling mode refreshes mentryNumber here; otherwise the
            ' header is loaded below for whatever entry number the field already holds, not for
            ' the first search row.
            If mcalling_mode = "SELECTED_ENTRY" Then
                mentryNumber = mselectedentry

            End If

            If mdataset.Tables(0).Rows.Count = 0 Then
                Exit Sub
            End If

            If selection_mode = "MODIFY" Then

                If reload Then
                    chkinventory.Enabled = False

                    ' The first search row fills these labels, and the header row then overwrites
                    ' most of them with its own entry number.
                    Dim mrows As DataRow = mdataset.Tables(0).Rows(0)
                    labelentry.Text = mrows("entry_no").ToString
                    lblSelectedEntry.Text = mrows("entry_no").ToString
                    lblentryInvPage.Text = mrows("entry_no").ToString
                    BEISelectedEntry.EditValue = mrows("entry_no").ToString
                    ' The code reads the returned DataSet by table position: 0 header, 1 line
                    ' items, 2 and 3 secondary grids, 4 tax summary, 5 control table, 7 weights
                    ' and groups, 8 first item, 9 audit, 10 cost sheet, 11 repack flag and 12
                    ' groups. Changing the loader's output order breaks every binding below.
                    Dim mdataset2 As DataSet = sp_data_entryheader_loader(selection_mode, mentryNumber, main.musername, 0)
                    mrows = Nothing
                    
                    If mdataset2.Tables(0).Rows.Count = 0 Then
                        Exit Sub
                    End If
                    Dim mrow As DataRow = mdataset2.Tables(0).Rows(0)
                    textentrynumber.Text = mrow("entry_no").ToString
                    labelentry.Text = mrow("entry_no").ToString
                    lblSelectedEntry.Text = mrow("entry_no").ToString

                    dateactualdropoff.EditValue = mrow("actual_dropoff")
                    lblentryInvPage.Text = mrow("entry_no").ToString

                    mentrytype = mrow("transaction_type").ToString
                    cbo_Cat_countries.EditValue = mrow("country_origin").ToString
                    cbo_cat_importers.EditValue = mrow("importer_code").ToString
                    cbo_cat_suppliers.EditValue = mrow("supplier_code").ToString
                    cbo_cat_currencies.EditValue = mrow("default_currency").ToString
                    cbo_cat_regimes.EditValue = mrow("declaration_type").ToString

                    cbo_cat_deliveryTerms.EditValue = mrow("delivery_term").ToString
                    cbo_cat_banks.EditValue = mrow("bank_branch").ToString
                    cbo_cat_paymentterms.EditValue = mrow("payment_term").ToString

                    cbo_cat_goodsLocations.EditValue = mrow("goods_location").ToString
                    cbo_cat_offices.EditValue = mrow("customs_office").ToString
                    cbo_cat_declarants.EditValue = mrow("declarant_code").ToString
                    cbo_cat_vessel.EditValue = mrow("vessel_code").ToString
                    textPreviousPort.Text = mrow("last_port").ToString
                    textpreviousname.Text = mrow("previous_description").ToString.Trim & ", " & mrow("previous_country").ToString
                    textloadingPort.Text = mrow("loading_port").ToString
                    textloadingname.Text = mrow("loading_description").ToString.Trim & ", " & mrow("loading_country").ToString

                    textdischargePlace.Text = mrow("discharge_place").ToString
                    textmanifest_reference.Text = mrow("manifest_reference").ToString
                    textInvoice_number.Text = mrow("invoice_number").ToString
                    textreference_number.Text = mrow("reference_number").ToString
                    ' CDate on the string form of each date column throws if the text is not a
                    ' date. The exception goes to the Catch, and the rest of the load is skipped.
                    DtArrival_Date.Text = CDate(mrow("arrival_date").ToString)
                    dtInvoice_date.Text = CDate(mrow("invoice_date").ToString)
                    DateDeparted.Text = CDate(mrow("departure_date").ToString) & ""
                    dtDocument_received.Text = CDate(mrow("document_date").ToString)
                    dt_duedate.Text = CDate(mrow("due_date").ToString)
                    cbo_cat_documenttype.EditValue = mrow("document_type_code").ToString
                    textdocumentnumber.Text = mrow("document_number").ToString
                    cbo_cat_agreements.EditValue = mrow("agreement_code").ToString
                    textcontainer.Text = mrow("container_number").ToString
                    ' Invoice date, invoice number and regime are copied into form-level fields
                    ' after the controls are filled, so they carry the values just loaded.
                    mIteminvoice_date = CDate(dtInvoice_date.Text)
                    minvoice_number = textInvoice_number.Text
                    mregime_code = cbo_cat_regimes.EditValue
                    textstatus.Text = mrow("entry_status")
                    textentryratio.Text = mrow("freight_ratio")
                    textbzratio.Text = mrow("bz_ratio")
                    textlossrate.EditValue = mrow("loss_rate")
                    total_summary_duties = mrow("landing_gst")
                    textlockedby.Text = mrow("used_by")
                    textdescription.Text = mrow("cargo_description") & ""
                    TextConsignment.Text = mrow("consignment_description") & ""
                    textrepresentative.Text = mrow("representative") & ""
                    cbo_cat_destinationcountry.EditValue = mrow("destination") & ""
                    textfinancials.Text = mrow("financial_description") & ""
                    textsubclassification.Text = mrow("subtransaction") & ""
                    texttransactionid.EditValue = mrow("financial_id")
                    textexchrate.EditValue = mrow("fob_xch_rate")
                    textlastgrouping.Text = mrow("grouping_mode")
                    textvoyage.Text = mrow("voyage") & ""

                    cbogroupingmode.EditValue = mrow("grouping_mode")
                    lookupfreights.EditValue = mrow("bol_freight_code") & ""
                    lookupnatures.EditValue = mrow("bol_nature_code") & ""
                    lookuptypes.EditValue = mrow("bol_type_code") & ""

                    textprefix.EditValue = mrow("master_document") & ""
                    textprefix_sequence.EditValue = mrow("master_start_number")
                    texttotal_weight.EditValue = mrow("total_weight")
                    texttotal_packages.EditValue = mrow("total_packages")

                    textcontainercount.EditValue = mrow("container_count")
                    ' massessed is only set on this path; in other modes it keeps its earlier
                    ' value, and the button logic further down still reads it.
                    If mrow("assessed") = "Y" Then
                        massessed = True
                    Else
                        massessed = False

                    End If
                    mrow = Nothing
                    texttotalcif.EditValue = IIf(IsDBNull(mdataset2.Tables(4).Rows(0)("cif_value")), 0, mdataset2.Tables(4).Rows(0)("cif_value"))

                    texttotalweight.EditValue = mdataset2.Tables(7).Rows(0)("gross_weight")
                    ' Null group counts become 0 so that later numeric comparisons do not fail on
                    ' DBNull.
                    mlast_group = IIf(IsDBNull(mdataset2.Tables(7).Rows(0)("total_groups")), 0, mdataset2.Tables(7).Rows(0)("total_groups"))
                    mfirst_group = IIf(IsDBNull(mdataset2.Tables(7).Rows(0)("first_group")), 0, mdataset2.Tables(7).Rows(0)("first_group"))

                    ' The entry's group count is the number of rows in table 12, and the group
                    ' check at the end compares it with the summary's count.
                    mtotal_groups = mdataset2.Tables(12).Rows.Count

                    ' Inventory mode makes the stock number editable and the tariff read-only;
                    ' otherwise the stock number is read-only and the item name and tariff fields
                    ' are enabled.
                    If mdataset2.Tables(0).Rows(0)("inventory_mode").ToString = "Y" Then
                        chkinventory.Checked = True
                        textstocknumber.Properties.ReadOnly = False

                        texttariffnumber.Properties.ReadOnly = True

                    Else
                        chkinventory.Checked = False
                        textstocknumber.Properties.ReadOnly = True
                        textitemname.Enabled = True
                        texttariffnumber.Enabled = True

                    End If
                    ' A missing summary row means taxes have not been calculated, so every total
                    ' is zeroed and the stage reads NO SUMMARY.
                    If mdataset2.Tables(4).Rows.Count > 0 Then
                        Dim mrowx As DataRow = mdataset2.Tables(4).Rows(0)
                        texttotalid.EditValue = IIf(IsDBNull(mrowx("id_taxes")), 0, mrowx("id_taxes"))
                        texttotalgst.EditValue = IIf(IsDBNull(mrowx("gst_taxes")), 0, mrowx("gst_taxes"))
                        texttotalrrd.EditValue = IIf(IsDBNull(mrowx("rrd_taxes")), 0, mrowx("rrd_taxes"))
                        texttotalex.EditValue = IIf(IsDBNull(mrowx("excise_taxes")), 0, mrowx("excise_taxes"))
                        texttotalet.EditValue = IIf(IsDBNull(mrowx("et_taxes")), 0, mrowx("et_taxes"))
                        textTotalsocialfee.EditValue = IIf(IsDBNull(mrowx("social_fee")), 0, mrowx("social_fee"))
                        TextTotalAdminfee.EditValue = IIf(IsDBNull(mrowx("admin_fee")), 0, mrowx("admin_fee"))
                        texttotallanding.EditValue = total_summary_duties
                        ' A null id_taxes is taken to mean that no tax calculation exists, so the
                        ' grand total shows N/A instead of a sum.
                        If IsDBNull(mrowx("id_taxes")) Then
                            TextAllDuties.EditValue = "N/A"
                            textprocessingstage.Text = "NO TAX CALC"
                        Else
                            ' The grand total is every tax and fee plus the landing GST. For
                            ' example, id 100, gst 50, rrd 0, et 0, social 10, admin 5, landing 20
                            ' and excise 15 give 200.
                            TextAllDuties.EditValue = mrowx("id_taxes") + mrowx("gst_taxes") + mrowx("rrd_taxes") + mrowx("et_taxes") + mrowx("social_fee") + mrowx("admin_fee") + total_summary_duties + mrowx("excise_taxes")
                        End If
                        mtotal_summary_groups = IIf(IsDBNull(mrowx("total_groups")), 0, mrowx("total_groups"))


                        mtotal_summary_weight = IIf(IsDBNull(mrowx("gross_weight")), 0, mrowx("gross_weight"))


                        mrowx = Nothing
                    Else
                        texttotalid.EditValue = 0
                        texttotalgst.EditValue = 0.0
                        texttotalrrd.EditValue = 0.0
                        texttotalex.EditValue = 0.0
                        texttotalet.EditValue = 0.0
                        textTotalsocialfee.EditValue = 0.0
                        TextTotalAdminfee.EditValue = 0.0
                        TextAllDuties.EditValue = 0.0
                        textprocessingstage.Text = "NO SUMMARY"
                    End If
                    HeaderPanel.Enabled = True


                    moperation = "MODIFY"
                    BarStaticItem9.Caption = moperation
                    BEIEntry_no.EditValue = textentrynumber.EditValue
                    BEISupplier.EditValue = cbo_cat_suppliers.Text
                    BEIArrival.EditValue = DtArrival_Date.Text
                    BEISelectedEntry.EditValue = textentrynumber.Text
                    LineItemGridControl.DataSource = mdataset2.Tables(1)
                    GridView1.BestFitColumns()

                    CostSheetItemsControl.DataSource = mdataset2.Tables(10)
                    GridView11.ExpandAllGroups()
                    ' A positive repack value reveals the stock quantity and per-unit-less-GST
                    ' columns on the cost sheet grid; they are not hidden again here when it is
                    ' zero.
                    If mdataset2.Tables(11).Rows(0)("repack") > 0 Then
                        GridView11.Columns.ColumnByFieldName("stock_quantity").Visible = True
                        GridView11.Columns.ColumnByFieldName("each_less_gst").Visible = True
                    End If
                    GridControl4.DataSource = mdataset2.Tables(2)
                    EntryHeaderGrid.DataSource = mdataset2.Tables(3)
                    load_entries_control_table(mdataset2.Tables(5))
                    ' A null first record number means the entry has no items, so the counter
                    ' shows 0/0 and no item is loaded.
                    If IsDBNull(mdataset2.Tables(8).Rows(0)("record_number")) Then
                        BEILineCount.EditValue = "0/0"
                    Else
                        load_selected_item(mdataset2.Tables(8).Rows(0)("record_number"), 0, textentrynumber.EditValue)
                    End If


                    GridAuditHeader.DataSource = mdataset2.Tables(9)
                    If GridView1.RowCount > 0 Then
                        XtraTariff.Enabled = True

                    End If
                    XtraTabPage8.PageVisible = True
                    XtraTabPage11.PageVisible = True
                    XtraTabPage10.PageVisible = True
                    XtraTabPage12.PageVisible = True
                    ' An ungrouped entry cannot be costed, so the cost buttons are disabled.
                    ' Otherwise, rows in GridView7 enable them, and the stage becomes APPROVED for
                    ' a closed entry or CLEARED for any other status.
                    If textlastgrouping.Text = "UNGROUPED" Then
                        textprocessingstage.Text = "NEEDS GROUPING"
                        PanelCostButtons.Enabled = False
                    Else
                        If GridView7.RowCount > 0 Then
                            PanelCostButtons.Enabled = True
                            If textstatus.Text = "CLOSED" Then
                                textprocessingstage.Text = "APPROVED"
                                textprocessingstage.Properties.AppearanceReadOnly.BackColor = Color.LightSalmon
                            Else
                                textprocessingstage.Text = "CLEARED"
                                textprocessingstage.Properties.AppearanceReadOnly.BackColor = Color.LightGreen
                            End If
                        Else

                            textprocessingstage.Properties.AppearanceReadOnly.BackColor = Color.White

                        End If

                    End If

                End If
            End If

            ' An assessed entry has its editing buttons locked and only reopening allowed, and the
            ' user is told why each time an entry loads.
            If massessed Then
                btngetpo.Enabled = False
                BTNNewItem.Enabled = False
                btnstartprocess.Enabled = False
                btnreopen.Enabled = True
                MessageBox.Show("Assessments have been issued for items in this Entry.  Reopen the entry if you need to make any modifications.", "Modifications not allowed", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' FROM BOND entries do not get the fetch button enabled here; it keeps whatever
                ' state it already had.
                If Not (mentrytype = "FROM BOND") Then
                    btngetpo.Enabled = True

                End If

                BTNNewItem.Enabled = True
                btnstartprocess.Enabled = True

                btnreopen.Enabled = False
                BtnAttach.Enabled = True
                ' The weight check below can overwrite the stage label set earlier, so a weight
                ' mismatch is what the user sees.
                If GridView7.RowCount = 0 Then
                    textprocessingstage.Text = "IN PROCESS"
                Else
                    ' The weight stored with the summary is compared with the current gross
                    ' weight; if they differ, items have changed since the summary was built.
                    If Not (String.IsNullOrEmpty(texttotalweight.EditValue)) And Not (String.IsNullOrEmpty(mtotal_summary_weight)) Then
                        If mtotal_summary_weight <> texttotalweight.EditValue Then
                            textprocessingstage.Text = "WEIGHT CHANGED!"
                            textprocessingstage.Properties.AppearanceReadOnly.BackColor = Color.LightSalmon
                        End If
                    End If

                End If
                ' The check runs only when both counts are positive. For example, 5 entry groups
                ' against 4 summary groups raises GROUP ERROR.
                If mtotal_groups > 0 And mtotal_summary_groups > 0 Then
                    If Not (mtotal_groups = mtotal_summary_groups) Then
                        textprocessingstage.Text = "GROUP ERROR!"
                        textprocessingstage.Properties.AppearanceReadOnly.BackColor = Color.LightSalmon
                        Dim duplicates As String = duplicated_groups(mentryNumber)
                        Dim myaddon As String = " Use Error Checker to locate inconsistent assignment of rates and package types within the group"
                        ' When duplicated_groups returns no text, the message shows the two counts
                        ' and advises recalculating, and the error-checker hint is dropped.
                        If duplicates = "" Then
                            duplicates = "Entry Groups = " & mtotal_groups & "  Summary Groups = " & mtotal_summary_groups & Environment.NewLine & Environment.NewLine & "Calculate groups again. "
                            myaddon = ""
                        End If
                        MessageBox.Show("The number of Worksheet groups differs from the number of groups in the Summary. Worksheet will not match Asycuda Upload !" & Environment.NewLine & Environment.NewLine & duplicates & Environment.NewLine & myaddon, "Warning: Group Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    End If
                End If
            End If

        Catch ex As Exception
            ' Any failure above only shows the error text, and the form is left with whatever
            ' fields were filled before the exception.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

End Class
