' Handles the main ribbon form's menu clicks. Most handlers build a catalogue or control-file
' form, set a mode string on it if needed, and show it, either as a modal dialog or as a maximized
' MDI child. display_login_form locks the application, clears the session user, and sends the user
' to first-run user setup or to login. On a network-deployed install it then reads the online
' license and writes a connection target through encrypt_connection. Two tariff utilities import a
' spreadsheet or pull base-tariff changes since gtariff_last_updated, adding or modifying each row
' in turn. Module-level globals such as musername and gtariff_last_updated carry state between
' these handlers.
Imports System.Deployment.Application
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms.MessageBox
Imports DevExpress.XtraEditors

Partial Public Class FormAlreNoMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Modules
    Private Sub BarbtnModules_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarbtnModules.ItemClick
        Dim module_frm As New FormModule
        module_frm.ShowDialog()
    End Sub

    'User Groups
    Private Sub BarBtnGroup_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarBtnGroup.ItemClick
        Dim group_frm As New formgroups
        group_frm.ShowDialog()
    End Sub

    'Users
    Private Sub BarBtnUsers_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarBtnUsers.ItemClick
        Dim users_frm As New formUsers
        users_frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Unlike the module, group and user handlers above, this one passes Me, so the main form owns
    ''' the statistics dialog.
    ''' </summary>
    Private Sub BarImportStatistics_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarImportStatistics.ItemClick
        Dim msfrm As New FormStatistics
        msfrm.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Inserts one row into security_modules through a parameterized command that opens and closes
    ''' its own connection. Each AddWithValue name matches an @ placeholder in sqlstr. The page
    ''' column always gets the same literal, whatever arguments are passed.
    ''' </summary>
    Private Sub create_module_item(ByVal mmodule_name As String, ByVal mmodule_type As String, ByVal mmodule_description As String)
        Dim connection As New MySqlConnection(get_connection_string)
        Dim command As MySqlCommand
        Dim row_count As Integer
        Dim da As MySqlDataAdapter
        Dim ds As DataSet
        Dim sqlstr As String = ""
        Dim icmd As New MySqlCommand

        da = New MySqlDataAdapter
        ds = New DataSet
        row_count = 0

        sqlstr = "insert into security_modules (module_name, module_description, module_type, page) values "
        sqlstr &= "(@mmodule_name, @mmodule_description, @mmodule_type, @mmodule_page)"

        command = New MySqlCommand(sqlstr, connection)
        command.CommandType = CommandType.Text

        command.Parameters.AddWithValue("mmodule_name", mmodule_name)
        command.Parameters.AddWithValue("mmodule_description", mmodule_description)
        command.Parameters.AddWithValue("mmodule_type", mmodule_type)
        command.Parameters.AddWithValue("mmodule_page", "Customs Entries")

        ' There is no Try here, so a failed insert raises its exception to the caller.
        connection.Open()
        command.ExecuteNonQuery()
        connection.Close()


    End Sub

    ''' <summary>
    ''' The ribbon is hidden and the auditor opens modeless (Show, not ShowDialog), so this handler
    ''' returns at once. Nothing in this handler shows the ribbon again.
    ''' </summary>
    Private Sub BBtnWarehouseAuditor_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBtnWarehouseAuditor.ItemClick
        RibbonControl.Hide()
        Dim auditor_frm As New FormAuditor
        auditor_frm.Show(Me)
    End Sub

    Private Sub bbtnConversionTable_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnConversionTable.ItemClick
        Dim frm As New FormConversionTool
        ' mcaller is set before ShowDialog so the conversion tool already has it when it loads.
        frm.mcaller = "ADMIN"
        frm.ShowDialog()
    End Sub

    Private Sub bbtnImportTemplate_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnImportTemplate.ItemClick
        Dim bfrm As New formTemplates
        bfrm.ShowDialog()
    End Sub

    Private Sub bbtnBilling_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnBilling.ItemClick
        ' bbtnBilling and BarButtonInvoicing both open FormBills in the same way.
        Dim bfrm As New FormBills
        bfrm.ShowDialog()
    End Sub

    Private Sub bbtnLogin_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnLogin.ItemClick
        display_login_form()
    End Sub
    ''' <summary>
    ''' Runs the login sequence: confirm logout, lock, count users, then set up first users or log
    ''' in, then version and license handling, then refresh the status bar items.
    ''' </summary>
    Private Sub display_login_form()
        Dim current_user As String
        Dim connection As New MySqlConnection(get_connection_string)
        Dim da As MySqlDataAdapter
        Dim ds As DataSet
        Dim command As MySqlCommand

        'Check current user logged in
        If musername <> "" Then
            ' The prompt appears only when someone is logged in. Answering No returns with the
            ' session untouched; Yes, or no current user, goes on to lock.
            If MessageBox.Show("Do you want to logout the current user?", "Logout current user", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        ' Locking and clearing the user and group come before any query. If the login or license
        ' step goes no further, the application stays locked with no user.
        secure_application("LOCKED")
        musername = ""
        musergroup = ""

        'Check if there are no users, if true means this is the first time the system is being used by the user.
        current_user = "SELECT count(*) as users FROM security_officers;"

        ' The count query returns a single row whose column is named users, and the branch below
        ' reads that row.
        command = New MySqlCommand
        da = New MySqlDataAdapter
        ds = New DataSet
        connection.Open()
        command.Connection = connection
        command.CommandText = current_user
        da.SelectCommand = command
        da.Fill(ds)
        connection.Close()

        ' A count of zero is treated as first use, so the user maintenance form opens instead of
        ' the login form and the version and license steps are skipped. For example, a count of 0
        ' opens formUsers, while a count of 3 opens LoginForm.
        If ds.Tables(0).Rows(0).Item("users") = 0 Then
            Dim usr_frm As New formUsers
            usr_frm.ShowDialog(Me)
        Else
            Dim login As New LoginForm
            ' The login dialog's result isn't checked here. Whatever musername holds afterwards is
            ' what BEIUser shows at the end.
            login.ShowDialog(Me)

            ' The version comes from the ClickOnce deployment, and the online license check runs
            ' only when the application is network-deployed.
            If ApplicationDeployment.IsNetworkDeployed Then
                BEIVersion.EditValue = ApplicationDeployment.CurrentDeployment.CurrentVersion.ToString()
                ''''' ++++++++++++ Get License details for this version of AlreNo
                Dim tblActiveLicense As New dsLicense.ActiveLicenseDataTable
                ' The license lookup is keyed by gApplicationType and gstrRegCode. A table with no
                ' rows sends control to the trial branch below.
                tblActiveLicense = get_online_license(gApplicationType, gstrRegCode)

                If tblActiveLicense.Rows.Count > 0 Then
                    ' gActiveLicense keeps the validation result for other code to read, and also
                    ' picks the branch here.
                    gActiveLicense = validate_online_license(tblActiveLicense)
                    If gActiveLicense Then
                        Dim conn(1) As String

                        ' Each row overwrites both slots, so with two license rows only the second
                        ' row's values reach encrypt_connection.
                        For Each row As dsLicense.ActiveLicenseRow In tblActiveLicense.Rows
                            conn(0) = row.gc_asipid
                            conn(1) = row.gc_acatgid
                        Next
                        ' conn(0) holds gc_asipid and conn(1) holds gc_acatgid. The
                        ' inactive-license branch fills the same slots with a local host name and
                        ' a fixed name.
                        connection_utilities.encrypt_connection(conn)

                    Else
                        ' With an inactive license, the connection is rewritten to local values, a
                        ' warning is shown, and the method exits. This skips the version global,
                        ' the page selection and the status bar refresh at the end.
                        Dim conn(1) As String
                        conn(0) = "localhost"
                        conn(1) = "entries"
                        connection_utilities.encrypt_connection(conn)
                        MessageBox.Show("License subscription to AlreNo CE+ services has been deactivated! Please contact customer service. Thank you.", "Subscription Status", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                Else
                    ' With no license rows, the connection target changes only while trial days
                    ' remain. Otherwise the existing target is kept and login continues normally.
                    If mTrialDaysRemain > 0 Then
                        Dim conn(1) As String
                        conn(0) = "203.0.113.10"
                        conn(1) = "entries"
                        connection_utilities.encrypt_connection(conn)
                    End If
                End If
            Else
                ' A locally run build shows the assembly version instead of the deployment
                ' version.
                BEIVersion.EditValue = My.Application.Info.Version.ToString()
            End If

            ' Reading back from BEIVersion gives gproduct_version one source on both the deployed
            ' and the local path.
            gproduct_version = CStr(BEIVersion.EditValue)

            RibbonControl.SelectedPage = RibbonPageEntries
            ' After a successful pass, the Entries page is selected and FlushMemory runs before
            ' the status bar is updated.
            MemoryManagement.FlushMemory()
        End If

        ' This runs on both the first-use and the login paths, but not after the inactive-license
        ' exit.
        BEIUser.EditValue = musername
        BEILicensee.EditValue = gcustomerName
        BEILastEntryNo.EditValue = ""
    End Sub

    Private Sub bbtnDept_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnDept.ItemClick
        ' frmControlsGeneric is one shared form; control_mode selects which control file it edits,
        ' and Text sets only the caption.
        Dim dept_frm As New frmControlsGeneric
        dept_frm.control_mode = "DEPARTMENTS"
        dept_frm.Text = "Control Files:DEPARTMENTS"
        dept_frm.ShowDialog(Me)
    End Sub

    Private Sub BarButtonBanks_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonBanks.ItemClick
        Dim banks_frm As New frmControlsGeneric
        banks_frm.control_mode = "BANKS DEFINITION"
        banks_frm.Text = "Control Files:Banks Definition"
        banks_frm.ShowDialog(Me)
    End Sub

    Private Sub BarbankBranches_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarbankBranches.ItemClick
        ' The new frm is always built so its Tag can be passed to IsOpen. If no child is open
        ' under that Tag, frm becomes an MDI child whose caption is suffixed with the child count
        ' taken before it is shown; for example, with two children open it gets " - 2". It is
        ' maximized after Show. Otherwise the existing child at openmdiindex receives focus and
        ' frm is not shown.
        Dim frm As New FormBankBranches
        If IsOpen(frm.Tag.ToString, Me) = False Then
            frm.MdiParent = Me
            frm.Text = frm.Text & " - " & Me.MdiChildren.Length.ToString
            Cursor = Cursors.WaitCursor
            frm.Show()
            frm.WindowState = FormWindowState.Maximized
            Cursor = Cursors.Default
        Else
            If openmdiindex = Nothing Then
                Me.MdiChildren(openmdiindex).Focus()
            Else
                Me.MdiChildren(openmdiindex).Focus()
            End If
        End If
    End Sub

    Private Sub bbtnCPCs_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnCPCs.ItemClick
        ' Same open-or-focus MDI pattern as bank branches, keyed on FrmCPC's Tag.
        Dim frm As New FrmCPC
        If IsOpen(frm.Tag.ToString, Me) = False Then
            frm.MdiParent = Me
            frm.Text = frm.Text & " - " & Me.MdiChildren.Length.ToString
            Cursor = Cursors.WaitCursor
            frm.Show()
            frm.WindowState = FormWindowState.Maximized
            Cursor = Cursors.Default
        Else
            If openmdiindex = Nothing Then
                Me.MdiChildren(openmdiindex).Focus()
            Else
                Me.MdiChildren(openmdiindex).Focus()
            End If
        End If
    End Sub

    Private Sub bbtnDeliveryCtrl_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnDeliveryCtrl.ItemClick
        Dim dv_frm As New frmControlsGeneric
        dv_frm.control_mode = "DELIVERY CODES"
        dv_frm.Text = "Control Files:Delivery Codes"
        dv_frm.ShowDialog(Me)
    End Sub

    Private Sub bbtProcedures_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtProcedures.ItemClick
        ' Same open-or-focus MDI pattern, keyed on FormCustomsProcedures' Tag.
        Dim frm As New FormCustomsProcedures
        If IsOpen(frm.Tag.ToString, Me) = False Then
            frm.MdiParent = Me
            frm.Text = frm.Text & " - " & Me.MdiChildren.Length.ToString
            Cursor = Cursors.WaitCursor
            frm.Show()
            frm.WindowState = FormWindowState.Maximized
            Cursor = Cursors.Default
        Else
            If openmdiindex = Nothing Then
                Me.MdiChildren(openmdiindex).Focus()
            Else
                Me.MdiChildren(openmdiindex).Focus()
            End If
        End If
    End Sub

    Private Sub bbtnRegimes_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnRegimes.ItemClick
        ' Same open-or-focus MDI pattern, keyed on formregimes' Tag.
        Dim frm As New formregimes
        If IsOpen(frm.Tag.ToString, Me) = False Then
            frm.MdiParent = Me
            frm.Text = frm.Text & " - " & Me.MdiChildren.Length.ToString
            Cursor = Cursors.WaitCursor
            frm.Show()
            frm.WindowState = FormWindowState.Maximized
            Cursor = Cursors.Default
        Else
            If openmdiindex = Nothing Then
                Me.MdiChildren(openmdiindex).Focus()
            Else
                Me.MdiChildren(openmdiindex).Focus()
            End If
        End If
    End Sub

    'preferences
    Private Sub bbtnWarehouses_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnWarehouses.ItemClick
        Dim war_frm As New frmControlsGeneric
        war_frm.control_mode = "WAREHOUSES"
        war_frm.Text = "Control Files:WAREHOUSES"
        war_frm.ShowDialog(Me)
    End Sub

    Private Sub bbtnSuppliers_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnSuppliers.ItemClick
        ' FrmImporters also serves suppliers. mcalled_by and control_mode are both set before the
        ' dialog opens.
        Dim supplr_frm As New FrmImporters
        supplr_frm.mcalled_by = "MAIN"
        supplr_frm.control_mode = "SUPPLIERS"
        supplr_frm.Text = "Control Files:SUPPLIERS"
        supplr_frm.ShowDialog(Me)
    End Sub

    Private Sub BarPaymentTerms_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarPaymentTerms.ItemClick
        Dim payterms_frm As New frmControlsGeneric
        payterms_frm.control_mode = "TERMS OF PAYMENT"
        payterms_frm.Text = "Control Files:TERMS OF PAYMENT"
        payterms_frm.ShowDialog(Me)
    End Sub

    Private Sub bbtnVessels_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnVessels.ItemClick
        Dim ves_frm As New FormVessels
        ves_frm.ShowDialog(Me)
    End Sub

    Private Sub BarCategories_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCategories.ItemClick
        Dim cat_frm As New frmControlsGeneric
        cat_frm.control_mode = "CATEGORIES"
        cat_frm.Text = "Control Files:CATEGORIES"
        cat_frm.ShowDialog(Me)
    End Sub

    Private Sub BarCurrencies_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCurrencies.ItemClick
        Dim money_frm As New frmControlsGeneric
        money_frm.control_mode = "CURRENCY DEFINITION"
        money_frm.Text = "Control Files:CURRENCY DEFINITION"
        money_frm.ShowDialog(Me)
    End Sub

    Private Sub bbtnDeclarants_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnDeclarants.ItemClick
        Dim DEC_FRM As New FormDeclarants
        DEC_FRM.ShowDialog(Me)
    End Sub


    Private Sub btnAdditional_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAdditional.ItemClick
        Dim AI_FRM As New FormAdditionalItems
        AI_FRM.ShowDialog(Me)
    End Sub

    ' toolbar utilities
    Private Sub btnimporttariff_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnimporttariff.ItemClick

        Dim confirm_process As DialogResult
        Dim docOpen As OpenFileDialog
        Dim file_name As String
        Dim filter_str As String


        ' The user must confirm before choosing a file; answering No exits before any dialog
        ' opens.
        confirm_process = MessageBox.Show("Please confirm that you want to Upload spreadsheet to the Base Tariff Location.", "Upload Base Tariff", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If confirm_process = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Try
            docOpen = New OpenFileDialog
            file_name = ""

            docOpen.Title = "AlreNo Entries File Locator"
            docOpen.InitialDirectory = "C:\"
            docOpen.FilterIndex = 2
            docOpen.RestoreDirectory = True

            If docOpen.ShowDialog = Windows.Forms.DialogResult.OK Then
                file_name = docOpen.FileName
                ' The chosen file is passed to import_tariff with the "IMPORT_SADAC" mode string.
                import_tariff(file_name, "IMPORT_SADAC")
            End If

            MessageBox.Show("Data has been stored in the Remote Base Tariff.", "Process Completed.", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch
            ' The bare Catch has no exception variable, so the message comes from the legacy Err
            ' object.
            MessageBox.Show(Err.Description, "Error Encountered during process", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub barfromRemoteTariff_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barfromRemoteTariff.ItemClick
        Dim confirm_process As DialogResult
        Dim action_name As String
        Dim tariff_no As String
        Dim trf_desc As String
        Dim agree_code As String
        Dim update_tariffdbtable As DataSet

        ' Pulls tariff lines and rates changed since gtariff_last_updated from the base tariff
        ' into the local tables, one row at a time.
        confirm_process = MessageBox.Show("Please confirm that you want to Load Tariff from Base Tariff", "Load from Base Tariff", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If confirm_process = Windows.Forms.DialogResult.No Then Exit Sub

        action_name = ""
        tariff_no = ""

        Try
            agree_code = ""

            ' The returned DataSet is read as two tables: Tables(0) holds tariff book lines and
            ' Tables(1) holds rates.
            update_tariffdbtable = sp_update_tariff(gtariff_last_updated)
            For Each trow As DataRow In update_tariffdbtable.Tables(0).Rows
                tariff_no = trow("tariff_no")
                action_name = "MODIFY"
                ' A LOCATE call that returns no rows means the tariff line is absent locally, so
                ' the action switches from MODIFY to ADDITION.
                If sp_cat_tariff_book("LOCATE", tariff_no, "", "", "", "", "", "", "", "", "", "", "").Tables(0).Rows.Count = 0 Then
                    action_name = "ADDITION"
                End If
                With trow
                    ' Columns are passed in the order sp_cat_tariff_book expects, and the last two
                    ' arguments are empty.
                    sp_cat_tariff_book(action_name, tariff_no, .Item("item").ToString, .Item("description").ToString, _
                    .Item("rpt_unit"), .Item("discontinued"), .Item("price_controlled"), .Item("license_required"), _
                    .Item("supplementary1"), .Item("supplementary2"), .Item("vin_required"), "", "")
                End With
            Next
            For Each trow As DataRow In update_tariffdbtable.Tables(1).Rows
                tariff_no = trow("tariff_no")
                agree_code = trow("agreement_code")
                action_name = "MODIFY"
                ' CORRECT_RATES serves as the existence check for the tariff_no and agreement_code
                ' pair. An empty result makes this an ADDITION.
                If sp_cat_rates("CORRECT_RATES", tariff_no, agree_code, Decimal.Zero, Decimal.Zero, 0, Decimal.Zero, "", "", "", 0, "").Rows.Count = 0 Then
                    action_name = "ADDITION"
                End If
                With trow
                    ' musername is passed last, so the rate change records the logged-in user.
                    sp_cat_rates(action_name, tariff_no, agree_code, .Item("id_rate"), .Item("et_rate"), _
                    .Item("rrdrate_id"), .Item("gst_rate"), .Item("tax_status"), .Item("social_fee"), _
                    .Item("admin_fee"), .Item("excise_rate"), musername)
                End With

            Next
            ' The date advances only after both loops finish. An exception midway leaves
            ' gtariff_last_updated unchanged, so the next run fetches from the old date and finds
            ' the rows already written, which then go through as MODIFY.
            gtariff_last_updated = Date.Today
            sp_cat_rates("ADJUST_DATE", "", "", Decimal.Zero, Decimal.Zero, 0, Decimal.Zero, "", "", "", 0, "")

            MessageBox.Show("Tariff Update Process has been Completed.", "Process Completed.", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch
            ' The caption shows the last tariff_no assigned, so the user sees which line was being
            ' processed. It is empty if the failure came before the first row.
            MessageBox.Show(Err.Description, tariff_no, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    'Structures
    Private Sub BarDocuments_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarDocuments.ItemClick
        Dim docs_frm As New frmControlsGeneric
        docs_frm.control_mode = "DOCUMENTS"
        docs_frm.Text = "Control Files:DOCUMENTS"
        docs_frm.ShowDialog(Me)
    End Sub

    Private Sub BarButtonInvoicing_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonInvoicing.ItemClick
        Dim bfrm As New FormBills
        bfrm.ShowDialog()
    End Sub

    Private Sub BtnTransferData_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnTransferData.ItemClick
        Exit Sub
    End Sub

    Private Sub btnsocialfee_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnsocialfee.ItemClick
        Dim fee_FRM As New FormSocialFee
        ' FormSocialFee is shared with the admin fee handler; mcurrent_mode "SOCIAL_FEE" selects
        ' this use of it.
        fee_FRM.mcurrent_mode = "SOCIAL_FEE"
        fee_FRM.ShowDialog()
    End Sub

    Private Sub BarButtonGoodsLocation_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonGoodsLocation.ItemClick
        Dim docs_frm As New frmControlsGeneric
        ' The GOODSLOCATION control file opens in the shared generic form, owned by the main form.
        docs_frm.control_mode = "GOODSLOCATION"
        docs_frm.Text = "Control Files:GOODS LOCATION"
        docs_frm.ShowDialog(Me)
    End Sub

    Private Sub btnattachments_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnattachments.ItemClick
        Dim att_frm As New frmControlsGeneric
        ' The ATTACHMENTS mode opens the attached-documents control file in the same generic form.
        att_frm.control_mode = "ATTACHMENTS"
        att_frm.Text = "Control Files:ATTACHED DOCUMENTS"
        att_frm.ShowDialog(Me)
    End Sub

    Private Sub BarAdminFee_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarAdminFee.ItemClick
        Dim fee_FRM As New FormSocialFee
        ' The same fee form opens in "ADMIN_FEE" mode, which is set before ShowDialog.
        fee_FRM.mcurrent_mode = "ADMIN_FEE"
        fee_FRM.ShowDialog()
    End Sub

End Class
