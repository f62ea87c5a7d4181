' Handles the main entry form's startup and its function-key shortcuts. On load, it releases entry
' headers still held by the current user, loads startup data, fills the search grid and shows the
' entry search form. Key presses lead to creating or saving entries, loading items, tariff lookup,
' writing items, or opening inventory and lookup dialogs. Several of these paths share
' mlast_supplier, mentrytype and the supplier and agreement combo values. load_item_screen picks
' how a new item starts from the entry format it is given.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports Entries.ClassPrintPackingList
Imports Entries.ClassPrintCertificate
Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' For "ORDER", a new entry starts only when GridView1 already has rows; otherwise the efilers
    ''' screen is loaded. "FROM BOND" starts the item from the selected agreement. Any other format
    ''' starts it from inventory for mlast_supplier.
    ''' </summary>
    Private Sub load_item_screen(ByVal mentry_format As String, ByVal msupplier_code As String)
        ' A null vehicle type is set to "UND" before any item screen opens.
        If IsDBNull(cbo_cat_vehicletype.EditValue) = True Then
            cbo_cat_vehicletype.EditValue = "UND"
        End If
        ' Keeps cboagreementB in step with the selected agreement.
        cboagreementB.EditValue = cbo_cat_agreements.EditValue
        Select Case mentry_format
            Case Is = "ORDER"
                If GridView1.RowCount > 0 Then
                    new_entry(mentrytype)
                Else
                    load_efilers_screen(mentry_format)
                End If
            Case Is = "FROM BOND"
                new_item_from_bond(cbo_cat_agreements.EditValue)
            Case Else
                ' Once mlast_supplier is set it is kept; only an empty value is filled from the
                ' supplier combo.
                If mlast_supplier = "" Then
                    mlast_supplier = cbo_cat_suppliers.EditValue
                End If
                new_item_from_inventory(True, True, mlast_supplier)
        End Select
    End Sub
    Private Sub FrmMain_KeyDown(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' KeyCode holds a single key, so at most one of these separate checks matches a given key
        ' press.
        If e.KeyCode = Keys.F2 Then
            new_entry(mentrytype)
        End If
        If e.KeyCode = Keys.F3 Then
            ' A result of 0 from save_entry counts as failure, and the form then does not switch
            ' to MODIFY mode.
            If save_entry(True, cbo_cat_suppliers.EditValue) = 0 Then
                MessageBox.Show("Error encountered when attempting to Save Error.  Correct error and retry", "Invalid Transaction / Data encountered", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' After a successful save, the header switches to MODIFY and the status bar caption
            ' shows it.
            moperation_header = "MODIFY"
            BarStaticItem8.Caption = moperation_header

        End If
        If e.KeyCode = Keys.F4 Then
            If mlast_supplier = "" Then
                mlast_supplier = cbo_cat_suppliers.EditValue
            End If
            load_item_screen(mentrytype, mlast_supplier)
        End If
        If e.KeyCode = Keys.F6 Then
            tariff_lookup()
        End If
        If e.KeyCode = Keys.F5 Then
            ' F5 does nothing while BtnSave is disabled and stops if validation fails, so items
            ' are written only for valid data.
            If BtnSave.Enabled = True Then
                If DxValidationProvider1.Validate = False Then
                    Exit Sub
                End If
                ' The IIf passes the package-default checkbox state as a Boolean. The entry list
                ' is reloaded afterward.
                write_entry_items(moperation, mget_vin, IIf((chkPkgDefault.Checked = True), True, False))
                load_entries("SELECTION", False, "N", musername)
            End If
        End If
        If e.KeyCode = Keys.F7 Then
            show_inventory_screen()
        End If
        ' Keys.Next is the Page Down key. It opens a lookup chosen by mmode. Loading and previous
        ' ports share the locode dialog in different modes, and modes with no match do nothing.
        If e.KeyCode = Keys.Next Then
            Select Case mmode
                Case Is = "REGIME"
                    show_regimes()
                Case Is = "EXEMPTION"
                    show_exemptions()

                Case Is = "LOADINGPORT"

                    Dim frm10 As New frmlocodes
                    frm10.mloading_mode = "ORIGINAL"
                    AddOwnedForm(frm10)
                    frm10.ShowDialog()

                Case Is = "PREVIOUSPORT"

                    Dim frm10 As New frmlocodes
                    frm10.mloading_mode = "PREVIOUS"
                    AddOwnedForm(frm10)
                    frm10.ShowDialog()

                Case Is = "TRANSACTION"


                    show_transactions()
            End Select
        End If

    End Sub
    ''' <summary>
    ''' Opens the inventory picker as a modal owned dialog in ENTRY mode. It is seeded with the
    ''' current agreement, stock number, invoice, tariff, supplier, currency and exchange rate.
    ''' </summary>
    Private Sub show_inventory_screen()
        Dim frmSelection As New FrmInventory
        frmSelection.magreement_type = cbo_cat_agreements.EditValue
        frmSelection.mcalling_mode = "ENTRY"
        frmSelection.mshowEntryQtyInvoiced = True
        frmSelection.textstocknumber.Text = textstocknumber.Text
        frmSelection.mlast_invoice = textInvoice_number.Text
        frmSelection.mtariff_number = gtariffNumber
        frmSelection.msupplier_code = cbo_cat_suppliers.EditValue
        frmSelection.lookupsupplier.Text = cbo_cat_suppliers.Text
        frmSelection.WindowState = FormWindowState.Normal
        frmSelection.StartPosition = FormStartPosition.CenterParent
        frmSelection.cbo_cat_currencies.EditValue = cbo_cat_currencies.EditValue
        frmSelection.mcurrency_code = cbo_cat_currencies.EditValue
        frmSelection.mdefault_rate = textexchrate.EditValue
        Me.AddOwnedForm(frmSelection)
        frmSelection.ShowDialog()
    End Sub

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mywaitform As New WaitDialogForm(gprograme_name)
        mywaitform.SetCaption("Initializing Startup Files.  Please wait.")
        Try
            Dim ssql As String
            Dim sParam(0) As String
            Dim sValue(0) As String
            ' Clears locks held under this user's name so those entry headers become unlocked
            ' again.
            ssql = "update data_entryheader set used_by = 'UNLOCKED' where used_by = @musername"
            sParam(0) = "@musername"
            sValue(0) = musername
            Call generic_dataset(CommandType.Text, ssql, sParam, sValue)
            Erase sParam, sValue

            Call load_startup_files("STARTUP", mcaller_routine, mcaller_number)
            ' The wait dialog is closed here on success and in the Catch on any exception, so it
            ' does not stay open.
            mywaitform.Close()
            lookupwarehouse.EditValue = gdefault_warehouse

            mainsearchcontrolgrid.DataSource = view_entry_searches()
            GridView2.ExpandAllGroups()
        Catch ex As Exception

            ' Startup errors are reported in a message box and not rethrown.
            mywaitform.Close()
            MessageBox.Show("Errors were encountered while loading startup files.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while loading.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        ' EntrySearch is shown whether or not startup succeeded.
        EntrySearch.Show()
    End Sub
End Class
