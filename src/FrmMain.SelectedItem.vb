' Loads one customs entry line item into the item editing controls, and handles deleting that
' item, opening an entry, and the tariff and inventory dialogs. load_selected_item fetches the
' item with sp_data_entry_items_loader in "RECORD" mode and hands the first row of table 0 to
' display_selected_item. It then binds table 1 to gridTariff. display_selected_item sets the
' form-level state moperation, mline_number and mget_vin, and btnDeleteItem_Click uses
' mline_number in its confirmation prompt. btnload_Click takes an entry number from
' textdeclaration or from the focused row of the search grid and passes control to load_selection,
' which clears the screen, reloads the entry and re-enables the entry-level buttons.
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraReports.UI
Imports Microsoft.Office.Interop
Imports DevExpress.XtraBars
Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.Sql
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraTab
Imports System.IO
Imports DevExpress.LookAndFeel

Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Copies each column of one item row into its matching editor, then switches the screen to
    ''' modify mode. Most columns go through ToString, so a null column shows as an empty box.
    ''' </summary>
    Private Sub display_selected_item(ByVal mitem_row As DataRow)

        With mitem_row

            Me.textstocknumber.Text = .Item("stock_no").ToString
            Me.texttariffnumber.Text = .Item("tariff_no").ToString
            Me.textinvoicequantity.Text = .Item("quantity").ToString
            Me.textitemname.Text = .Item("description").ToString
            Me.texttariffdescription.Text = .Item("tariff_description").ToString
            Me.textinventorydescription.Text = .Item("inventory_description")
            Me.textpackages.Text = .Item("packages").ToString
            Me.textgrossweight.Text = .Item("gross_weight").ToString
            Me.textnetweight.Text = .Item("net_weight").ToString
            Me.cbopackages.EditValue = .Item("package_code").ToString
            Me.textitemcost.Text = .Item("supplier_fob").ToString
            Me.textadditional.Text = .Item("additional_charge").ToString
            Me.textdiscount.Text = .Item("discount").ToString
            Me.cbocurrency.EditValue = .Item("currency_code").ToString
            Me.textExchangeRate.Text = .Item("exchange_rate").ToString
            Me.textitemfob.EditValue = .Item("invoice_amount")
            ' Only a value that is exactly "N" after trimming leaves the bond box unchecked. Any
            ' other value, including an empty or null column, checks it. For example " N "
            ' unchecks the box and "n" checks it.
            If .Item("bond").ToString.Trim = "N" Then
                chkBond.Checked = False
            Else
                chkBond.Checked = True
            End If
            Me.textsourceentry.Text = .Item("source_entry")
            Me.textbondingnumber.Text = .Item("bonding_number")
            ' The discontinued warning appears only for an exact "Y" after trimming, so "y" or an
            ' empty value hides it.
            If .Item("discontinued").ToString.Trim = "Y" Then
                LabelTbookWarning.Visible = True
            Else
                LabelTbookWarning.Visible = False
            End If
            ' mregimechange is False only while textregime is being filled from the row and
            ' becomes True again right after. Any code that reads the flag while the Text change
            ' is happening sees False and can tell a load from a user edit.
            mregimechange = False
            Me.textregime.Text = .Item("regime_code").ToString
            mregimechange = True

            Me.textcpc.Text = .Item("cpc_code").ToString
            Me.textprocedure.Text = .Item("procedure_code").ToString
            Me.textsupplWeight.Text = .Item("suppl_weight").ToString
            Me.textsuppl_weight_unit.Text = .Item("suppl_weight_unit").ToString
            Me.textsupplementaryqty.Text = .Item("suppl_qty").ToString
            Me.textsupplDescription.Text = .Item("suppl_desc").ToString
            Me.textmultiple.Text = .Item("entry_code").ToString
            Me.textentrygroup.Text = .Item("entry_group").ToString
            Me.cbocountryofOrigin.EditValue = .Item("country_code").ToString
            Me.textrptunits.Text = .Item("rpt_unit").ToString
            Me.textpreceeding.Text = .Item("Preceeding_code").ToString
            Me.textItemInvoice.Text = .Item("invoice_number").ToString
            Me.textpagenumber.Text = .Item("invoice_page").ToString
            Me.textpurchaseorder.Text = .Item("purchase_order").ToString
            Me.textimportlicense.Text = .Item("license_number").ToString
            Me.textrepacking.Text = .Item("stock_quantity").ToString
            Me.textpackinglist.Text = .Item("packing_list").ToString
            Me.textfreight.Text = .Item("freight").ToString
            Me.cbo_cat_item_supplier.EditValue = .Item("supplier_code")
            ' Stores the form-level line number that the delete confirmation in
            ' btnDeleteItem_Click shows to the user.
            mline_number = .Item("line_number").ToString
            Me.cboagreementB.EditValue = .Item("natl_status").ToString
            Me.textcifvalue.Text = .Item("cif_value").ToString
            ' The same cif_value column fills both the CIF value box and the CIF base box, so the
            ' two boxes start out equal.
            Me.textcifBase.Text = .Item("cif_value").ToString
            Me.DateItemInvoiceDate.EditValue = .Item("invoice_date")
            Me.textidrate.Text = .Item("id_rate").ToString
            Me.textidexemptrate.Text = .Item("id_rate_exemption").ToString
            Me.textcalculationMode.Text = .Item("calculation_mode").ToString
            Me.textimport.Text = .Item("id_taxes").ToString
            Me.textgstrate.Text = .Item("gst_rate").ToString
            Me.textgstexemptrate.Text = .Item("gst_rate_exemption").ToString
            Me.textgst.Text = .Item("gst_taxes").ToString
            Me.textetrate.Text = .Item("et_rate").ToString
            Me.textetexemptrate.Text = .Item("et_rate_exemption").ToString
            Me.textenvironmental.Text = .Item("et_taxes").ToString
            Me.lookuprrdtax.EditValue = .Item("rrd_rate")
            ' This assignment replaces the one on the line above, so the RRD lookup always ends up
            ' holding rrdrate_id, not rrd_rate.
            Me.lookuprrdtax.EditValue = .Item("rrdrate_id") 'RRD fix
            Me.textrrdexemptrate.Text = .Item("rrd_rate_exemption").ToString
            Me.textrrdcalculationMode.Text = .Item("rrd_mode").ToString
            Me.textrrd.Text = .Item("rrd_taxes").ToString
            Me.lookupexcisetax.EditValue = .Item("exciserate_id")
            Me.textexciseexemption.Text = .Item("excise_rate_exemption").ToString
            Me.textex_symbol.EditValue = .Item("excise_mode")
            Me.textexrate.EditValue = .Item("excise_rate")
            Me.textexcise_divisor.EditValue = .Item("excise_divisor")
            Me.textexcise.Text = .Item("excise_taxes")

            Me.textsocialfeecode.Text = .Item("social_fee_code")
            Me.textadminfeecode.Text = .Item("admin_fee_code")

            ' Marks the form as editing an existing item and shows that state in the status bar.
            moperation = "MODIFY"
            Me.BarStaticItem9.Caption = moperation
            ' Save and delete are allowed only when the entry status text is exactly "OPEN".
            ' Classify, the tabs and additional cost stay enabled for any status.
            If Me.textstatus.Text = "OPEN" Then
                Me.btnSaveitem.Enabled = True
                Me.btnDeleteItem.Enabled = True
            Else
                Me.btnSaveitem.Enabled = False
                Me.btnDeleteItem.Enabled = False
            End If
            Me.btnclassify.Enabled = True
            Me.XtraTabControl1.Enabled = True
            ' The stock number is locked once an existing item is loaded, so it cannot be edited
            ' in modify mode.
            Me.textstocknumber.Properties.ReadOnly = True
            Me.btnaddlcost.Enabled = True
            ' mget_vin mirrors vin_required, and the vehicle tab is shown only when the value is
            ' "Y".
            If .Item("vin_required") = "Y" Then
                Me.XtraVehicleTab.PageVisible = True
                mget_vin = "Y"
            Else
                Me.XtraVehicleTab.PageVisible = False
                mget_vin = "N"
            End If
            Me.textvehiclevin.Text = .Item("vin_number").ToString
            Me.textvehiclemake.Text = .Item("vehicle_make").ToString
            Me.textvehiclecolor.Text = .Item("vehicle_color").ToString
            Me.textvehicleyear.Text = .Item("vehicle_year").ToString
            Me.textvehicleEngCapacity.Text = .Item("vehicle_enginecapacity") & ""
            Me.textvehicleClass.Text = .Item("vehicle_class")
            Me.textvehicleLicense.Text = .Item("vehicle_license").ToString
            Me.textvehiclebill.Text = .Item("bill_of_sale").ToString
            Me.cbo_cat_vehicletype.EditValue = .Item("vehicle_type").ToString
            Me.textvehiclegvw.Text = .Item("vehicle_gvw").ToString
            Me.textvehicleprice.Text = .Item("vehicle_price")
            Me.textvehiclepaxCapacity.Text = .Item("vehicle_passengers")
            Me.textvehicleengine.Text = .Item("engine_size")
            Me.textvehiclemileage.Text = .Item("vehicle_mileage") & ""
            Me.textrowid.EditValue = .Item("record_number")
            Me.textlinenumber.EditValue = .Item("line_number")
            Me.textcostings.EditValue = .Item("local_cost_item")
            ' The FOB value is recalculated from the cost, additional, discount and exchange-rate
            ' editors filled above instead of being read from the row. Those editors must
            ' therefore be filled before this line runs.
            Me.textfobvalue.EditValue = calculate_fob(Me.textitemcost.EditValue, Me.textadditional.EditValue, Me.textdiscount.EditValue, Me.textexchrate.EditValue, Me.textExchangeRate.EditValue)

        End With

        Me.btnSaveitem.Appearance.BackColor = Color.Beige
        Me.BEILineCount.EditValue = Me.textlinenumber.EditValue.ToString & "/" & Me.GridView1.Columns.Item("line_number").SummaryItem.SummaryValue.ToString

    End Sub
    ''' <summary>
    ''' The mline_number parameter hides the form-level field of the same name and is used only to
    ''' decide grid focus. The record itself is found by record and entry number. If no row comes
    ''' back, the editors are left unchanged, but table 1 is still bound, so the loader must always
    ''' return a second table.
    ''' </summary>
    Private Sub load_selected_item(ByVal mrecord_number As Integer, ByVal mline_number As Integer, ByVal mentry_number As Integer)

        Dim mitem_rowset As DataSet = sp_data_entry_items_loader("RECORD", mentry_number, mrecord_number, "X", 0, "")
        If mitem_rowset.Tables(0).Rows.Count > 0 Then
            display_selected_item(mitem_rowset.Tables(0).Rows(0))
            Me.btnrefreshrates.Enabled = True
        End If

        Me.gridTariff.DataSource = mitem_rowset.Tables(1)

        ' A line number of 0 moves focus to the last row of GridView1.
        If mline_number = 0 Then
            Me.GridView1.FocusedRowHandle = Me.GridView1.RowCount - 1
        End If
        ' Hides the docked line item and header panels and brings the item editing tab forward.
        Me.LineItems.HideImmediately()
        Me.EntryHeader.HideImmediately()
        Me.XtraTab.SelectedTabPage = XtraTabPage8
        Me.XtraTabControl1.SelectedTabPage = Me.XtraItemsTab

    End Sub
    ''' <summary>
    ''' Copies the code column of the focused tariff row into the procedure box. The row count check
    ''' stops GetDataRow from being called on an empty view.
    ''' </summary>
    Private Sub GridControl3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl3.Click

        If Me.GridView4.RowCount = 0 Then
            Exit Sub
        End If
        Dim mtariff_row As DataRow
        mtariff_row = Me.GridView4.GetDataRow(Me.GridView4.FocusedRowHandle)
        Me.textprocedure.Text = mtariff_row.Item("code").ToString

    End Sub

    ''' <summary>
    ''' Runs one directory search for each pattern and joins the results in pattern order. A file
    ''' that matches two patterns is listed twice, and an empty pattern list returns an empty list.
    ''' </summary>
    Private Function GetFiles(ByVal Path As String, ByVal FilterList As List(Of String)) As List(Of FileInfo)
        Dim DirectoryList As New DirectoryInfo(Path)
        Dim Files As New List(Of FileInfo)
        For Each Filter As String In FilterList
            Files.AddRange(DirectoryList.GetFiles(Filter))
        Next
        Return Files
    End Function
    ''' <summary>
    ''' The checks run in a fixed order: read-only mode first, then the DELETE_ITEM right, then the
    ''' user's confirmation. Any of them can end the handler before anything is changed.
    ''' </summary>
    Private Sub btnDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteItem.Click
        If mread_only = True Then
            MessageBox.Show("This entry was opened in Read-only Mode.  Changes cannot be saved.", "Read-only Mode", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If Not check_rights("DELETE_ITEM", musergroup, permissions_table) Then Exit Sub

        If MessageBox.Show("Do you want to delete Line # " & mline_number.ToString & " from this entry", "Delete line item", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

            ' The processing stage is set to "NEEDS GROUPING" before the removal is written, so
            ' the written item data carries the new stage.
            Me.textprocessingstage.Text = "NEEDS GROUPING"
            Try
                ' After the item is removed, the remaining lines are renumbered and the editors
                ' are cleared before the grid is reloaded, so the grid shows the renumbered lines.
                write_entry_items("REMOVE", "N", IIf(chkPkgDefault.Checked = True, True, False))
                resequence_entry(mentryNumber)
                clear_screen("NONE")
                ' The field names and values are matched by position, so both arrays must keep the
                ' same length and order. Here "SELECTION" asks for every item of the entry, not a
                ' single record.
                Dim mdusty_fields() As String = New String() {"moperation", "mentry_no", "mrecord", "minvoice_number", "madditional_ratio", "mentry_code"}
                Dim mdusty_values() As String = New String() {"SELECTION", mentryNumber, 0, "X", 0, ""}
                Dim mnew_dataset As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_data_entry_items_loader", mdusty_fields, mdusty_values)

                ' When the entry has no items left, the grid is unbound instead of being bound to
                ' an empty table.
                If mnew_dataset.Tables(0).Rows.Count > 0 Then
                    Me.LineItemGridControl.DataSource = mnew_dataset.Tables(0)
                Else
                    Me.LineItemGridControl.DataSource = Nothing
                End If

                Me.btnDeleteItem.Enabled = False

                MessageBox.Show("Selected Row has been deleted from Entry", "Delete Item", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch
                merror_message = Err.Description & "Error occurred attempting to delete item.  Process attempted by :" & musername & "/" & gdb_customer & "."
                alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
                MessageBox.Show("Errors were encountered while deleting Item.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while deleting.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try

        End If

    End Sub

    Private Sub BarBtnSummary_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarBtnSummary.ItemClick

    End Sub

    ''' <summary>
    ''' Opens the inventory form modally in "TARIFF" calling mode, owned by this form.
    ''' </summary>
    Private Sub btninventory_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUINVENTORY.ItemClick
        Dim mform As New FrmInventory
        mform.mcalling_mode = "TARIFF"
        mform.ShowDialog(Me)
    End Sub
    Private Sub btnload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnload.Click
        ' A declaration number typed in the box takes priority over the search grid. The search
        ' tab page is hidden only when the grid path is used.
        If Me.textdeclaration.Text.Trim.Length > 0 Then
            mentryNumber = Me.textdeclaration.EditValue
        Else
            Me.EntrySearch.HideImmediately()
            ' With an empty search grid, nothing is loaded and the handler stops here.
            If Me.GridView2.RowCount = 0 Then
                Exit Sub
            End If
            Me.XtraTabPage8.PageVisible = False
            Dim mentry_row As DataRow
            mentry_row = Me.GridView2.GetDataRow(Me.GridView2.FocusedRowHandle)
            mentryNumber = mentry_row.Item("entry_no")
        End If
        load_selection(mentryNumber)

    End Sub

    ''' <summary>
    ''' Hides the search panel, auto-hides the line item panel, unbinds its grid and clears the
    ''' editors before the entry is reloaded in "MODIFY" mode. Delete stays off until an item is
    ''' selected, and save is enabled only when the search grid has rows.
    ''' </summary>
    Public Sub load_selection(ByVal mentry As Long)
        Me.EntrySearch.HideImmediately()
        Me.LineItems.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        Me.LineItemGridControl.DataSource = Nothing
        clear_screen("NONE")
        load_entries("MODIFY", True, "N", musername)
        Me.btnDeleteItem.Enabled = False
        If Me.GridView2.RowCount > 0 Then
            Me.btnSaveitem.Enabled = True
        Else
            Me.btnSaveitem.Enabled = False

        End If


        Me.BTNNewItem.Enabled = True
        Me.BtnSave.Enabled = True
        Me.btnreports.Enabled = True
        Me.btnresequence.Enabled = True
        Me.btnconsignment.Enabled = True
        EntryHeader.Show()
        Me.XtraTabControl1.Enabled = True
    End Sub
    ''' <summary>
    ''' Opens the tariff form in "MENU" mode as an owned modal dialog. It is released from ownership
    ''' and disposed once it closes.
    ''' </summary>
    Private Sub BarButtonTariff_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUTARIFF.ItemClick

        Dim mform As New frmTariff

        mform.mmode = "MENU"
        mform.WindowState = FormWindowState.Normal
        mform.StartPosition = FormStartPosition.CenterParent

        Me.AddOwnedForm(mform)
        mform.ShowDialog()
        Me.RemoveOwnedForm(mform)
        mform.Dispose()
        Exit Sub

    End Sub

    ''' <summary>
    ''' "ENTRY" mode passes the current tariff number and agreement to the tariff form. The form is
    ''' released from ownership and disposed after the dialog closes.
    ''' </summary>
    Private Sub btntariff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntariff.Click
        Dim mform As New frmTariff
        mform.mmode = "ENTRY"
        mform.mtariffnumber = Me.texttariffnumber.Text
        mform.magreement = Me.cbo_cat_agreements.EditValue
        mform.WindowState = FormWindowState.Normal
        mform.StartPosition = FormStartPosition.CenterParent

        Me.AddOwnedForm(mform)
        mform.ShowDialog()
        Me.RemoveOwnedForm(mform)
        mform.Dispose()
        Exit Sub

    End Sub

End Class
