' Acts as the ribbon-based MDI shell: each ribbon button handler opens one working form, either as
' a maximized MDI child or as a modal dialog. The MDI handlers share one pattern: build the form,
' pass its Tag to IsOpen, then either attach and show the new form or focus the existing child at
' openmdiindex. On load, the ribbon is locked through secure_application and a login form is
' shown. For network-deployed installs, an online license lookup then picks the connection
' settings handed to encrypt_connection. secure_application is the only switch here that enables
' or disables ribbon items, so another mode must be applied after login for the menus to work.
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars

Partial Public Class FormAlreNoMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub bbtnWarehouse_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnWarehouse.ItemClick


    End Sub

    ''' <summary>
    ''' Creates a fresh form on every click; if IsOpen finds a match, this instance is simply never
    ''' shown and the existing child is focused instead.
    ''' </summary>
    Private Sub bbtnEntries_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnEntries.ItemClick
        Dim fmain As New FrmMain
        ' IsOpen receives the form's Tag, so open forms are matched by Tag rather than by their
        ' changing window titles.
        If IsOpen(fmain.Tag.ToString, Me) = False Then
            fmain.MdiParent = Me
            ' MdiParent is set first, so the numeric suffix is read from MdiChildren after this
            ' form has been attached to the parent.
            fmain.Text = fmain.Text + " - " & Me.MdiChildren.Length.ToString
            ' Show runs the child's Load, which may be slow, so the wait cursor covers it and is
            ' reset straight afterwards.
            Me.Cursor = Cursors.WaitCursor
            fmain.Show()
            ' EntrySearch is shown only after the main form is visible, so it appears on top of
            ' it.
            fmain.EntrySearch.Show()
            fmain.WindowState = FormWindowState.Maximized
            Me.Cursor = Cursors.Default

        Else

            ' Both branches focus the same child, so openmdiindex must be a valid index into
            ' MdiChildren whenever IsOpen reports a match.
            If openmdiindex = 0 Then
                Me.MdiChildren(openmdiindex).Focus()
            Else
                Me.MdiChildren(openmdiindex).Focus()
            End If
        End If


    End Sub

    Private Sub BarButtonItem12_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTariff.ItemClick
        Dim ftariff As New frmTariff
        ' mmode is set before Show so that the tariff form's Load already sees the "MENU" mode.
        ftariff.mmode = "MENU"

        If IsOpen(ftariff.Tag.ToString, Me) = False Then
            ftariff.MdiParent = Me
            ftariff.Text = ftariff.Text + " - " & Me.MdiChildren.Length.ToString
            Me.Cursor = Cursors.WaitCursor
            ftariff.Show()

            ftariff.WindowState = FormWindowState.Maximized
            Me.Cursor = Cursors.Default

        Else

            If openmdiindex = 0 Then
                Me.MdiChildren(openmdiindex).Focus()
            Else
                Me.MdiChildren(openmdiindex).Focus()
        
            End If
        End If

    End Sub

    Private Sub BBtnEntriesMain_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBtnEntriesMain.ItemClick
        ' The wait dialog stays up while the entry form is built and shown, and it is closed at
        ' the end of this handler on both branches.
        Dim wait = New WaitDialogForm(gprograme_name)
        wait.Show()
        ' Collapsing the ribbon leaves more room for the maximized entry form.
        RibbonControl.Minimized = True
        Dim Fentry As New FrmMain
        ' The caption is replaced before the child count is appended, giving titles such as
        ' "AlreNo Customs - 3".
        Fentry.Text = "AlreNo Customs"
        If IsOpen(Fentry.Tag.ToString, Me) = False Then
            Fentry.MdiParent = Me
            Fentry.Text = Fentry.Text + " - " & Me.MdiChildren.Length.ToString
            Me.Cursor = Cursors.WaitCursor
            Fentry.Show()

            Fentry.WindowState = FormWindowState.Maximized
            Me.Cursor = Cursors.Default

        Else

            If openmdiindex = 0 Then
                Me.MdiChildren(openmdiindex).Focus()
            Else
                Me.MdiChildren(openmdiindex).Focus()

            End If
        End If
        wait.Close()
    End Sub
    Private Sub BarButtonItem9_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnImporters.ItemClick
        Dim fconsingee As New FrmImporters
        fconsingee.mcalled_by = "MAIN"
        fconsingee.control_mode = "IMPORTERS"
        fconsingee.Text = "Control Files:IMPORTERS"
        ' ShowDialog blocks until the importers form closes, and a form shown modally is not
        ' disposed on close, hence the explicit Dispose.
        fconsingee.ShowDialog(Me)
        fconsingee.Dispose()


    End Sub

    Private Sub BBtnCustomers_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBtnCustomers.ItemClick
        Dim fcustomers As New frmCustomers
        If IsOpen(fcustomers.Tag.ToString, Me) = False Then
            fcustomers.MdiParent = Me
            fcustomers.Text = fcustomers.Text + " - " & Me.MdiChildren.Length.ToString
            Me.Cursor = Cursors.WaitCursor
            fcustomers.Show()

            fcustomers.WindowState = FormWindowState.Maximized
            Me.Cursor = Cursors.Default

        Else

            If openmdiindex = 0 Then
                Me.MdiChildren(openmdiindex).Focus()

            Else

                Me.MdiChildren(openmdiindex).Focus()


            End If
        End If
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnWarehouseManager.ItemClick
        Dim fwarehouse As New FormWarehouseManager
        ' The warehouse manager is told it was started from the menu; the mode is set before
        ' IsOpen and Show, so its Load can read it.
        fwarehouse.mcalling_mode = "MENU"
        RibbonControl.Minimized = True
        If IsOpen(fwarehouse.Tag.ToString, Me) = False Then
            fwarehouse.MdiParent = Me
            fwarehouse.Text = fwarehouse.Text + " - " & Me.MdiChildren.Length.ToString
            Me.Cursor = Cursors.WaitCursor
            fwarehouse.Show()

            fwarehouse.WindowState = FormWindowState.Maximized
            Me.Cursor = Cursors.Default

        Else

            If openmdiindex = 0 Then
                Me.MdiChildren(openmdiindex).Focus()

            Else

                Me.MdiChildren(openmdiindex).Focus()

            End If


        End If
    End Sub

    Private Sub BarButtonItem14_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInventory.ItemClick
        RibbonControl.Minimized = True
        Dim finv As New FrmInventory
        ' The inventory form receives "MAIN" as its calling mode before it loads.
        finv.mcalling_mode = "MAIN"
        If IsOpen(finv.Tag.ToString, Me) = False Then
            finv.MdiParent = Me
            finv.Text = finv.Text + " - " & Me.MdiChildren.Length.ToString
            Me.Cursor = Cursors.WaitCursor
            finv.Show()

            finv.WindowState = FormWindowState.Maximized
            Me.Cursor = Cursors.Default

        Else

            If openmdiindex = 0 Then
                Me.MdiChildren(openmdiindex).Focus()

            Else

                Me.MdiChildren(openmdiindex).Focus()

            End If
        End If
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btncountries.ItemClick
        Dim fcontrol As New frmControlsGeneric
        ' One generic control-file form serves several code tables, and control_mode selects which
        ' one it edits.
        fcontrol.control_mode = "COUNTRY CODES"
        fcontrol.Text = "Control Files: COUNTRY CODES"

        fcontrol.Text = "Control Files: COUNTRY CODES"

        If IsOpen(fcontrol.Tag.ToString, Me) = False Then
            fcontrol.MdiParent = Me
            fcontrol.Text = fcontrol.Text + " - " & Me.MdiChildren.Length.ToString
            Me.Cursor = Cursors.WaitCursor
            fcontrol.Show()
            fcontrol.WindowState = FormWindowState.Maximized
            Me.Cursor = Cursors.Default

        Else

            If openmdiindex = 0 Then
                Me.MdiChildren(openmdiindex).Focus()

            Else

                Me.MdiChildren(openmdiindex).Focus()

            End If
        End If

    End Sub

    Private Sub BarButtonItem7_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnpackaging.ItemClick

        Dim fcontrol As New frmControlsGeneric
        fcontrol.control_mode = "PACKAGE CODES"
        fcontrol.Text = "Control Files: PACKAGE CODES"
        fcontrol.Text = "Control Files: PACKAGE CODES"
        If IsOpen(fcontrol.Tag.ToString, Me) = False Then
            fcontrol.MdiParent = Me
            fcontrol.Text = fcontrol.Text + " - " & Me.MdiChildren.Length.ToString
            Me.Cursor = Cursors.WaitCursor
            fcontrol.Show()
            fcontrol.WindowState = FormWindowState.Maximized
            Me.Cursor = Cursors.Default

        Else

            If openmdiindex = 0 Then
                Me.MdiChildren(openmdiindex).Focus()

            Else

                Me.MdiChildren(openmdiindex).Focus()

            End If
        End If


    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnvehicletypes.ItemClick

        Dim fcontrol As New frmControlsGeneric
        fcontrol.control_mode = "VEHICLE TYPE DEFINITION"
        fcontrol.Text = "Control Files: VEHICLE TYPE DEFINITION"
        fcontrol.Text = "Control Files: VEHICLE TYPE DEFINITION"
        ' Vehicle types open modally instead of as an MDI child, so no IsOpen check is needed, and
        ' the form is disposed once it closes.
        fcontrol.ShowDialog(Me)
        fcontrol.Dispose()
    End Sub

    Private Sub barmenuxml_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barmenuxml.ItemClick
        Dim fxmlimporter As New FormXMLImporter
        If IsOpen(fxmlimporter.Tag.ToString, Me) = False Then
            fxmlimporter.MdiParent = Me
            fxmlimporter.Text = fxmlimporter.Text + " - " & Me.MdiChildren.Length.ToString
            Me.Cursor = Cursors.WaitCursor
            fxmlimporter.Show()

            fxmlimporter.WindowState = FormWindowState.Maximized
            Me.Cursor = Cursors.Default

        Else

            If openmdiindex = 0 Then
                Me.MdiChildren(openmdiindex).Focus()

            Else

                Me.MdiChildren(openmdiindex).Focus()


            End If
        End If
    End Sub

    Private Sub BBtnPurchaseOrders_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBtnPurchaseOrders.ItemClick
        Dim fpurchaseorders As New FormPurchaseOrders
        ' No MdiParent is set here, so the purchase orders form opens as its own top-level window
        ' rather than inside the shell.
        If IsOpen(fpurchaseorders.Tag.ToString, Me) = False Then

            Me.Cursor = Cursors.WaitCursor
            fpurchaseorders.Show()

            fpurchaseorders.WindowState = FormWindowState.Maximized
            Me.Cursor = Cursors.Default

        Else

            If openmdiindex = 0 Then
                Me.MdiChildren(openmdiindex).Focus()

            Else
                ' This branch runs only when openmdiindex is at least 1, so openmdiindex - 1 is in
                ' range; the child at openmdiindex is focused last and keeps focus.
                Me.MdiChildren(openmdiindex - 1).Focus()

                Me.MdiChildren(openmdiindex).Focus()


            End If
        End If
    End Sub

    Private Sub BBtnDefaults_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BBtnDefaults.ItemClick
        Dim fdefaults As New FrmDefaultValues


        ' With no Else branch, a second click while the defaults form is open does nothing.
        If IsOpen(fdefaults.Tag.ToString, Me) = False Then

            Me.Cursor = Cursors.WaitCursor
            fdefaults.Show()

            ' Unlike the other forms, the defaults window opens at normal size and outside the MDI
            ' area.
            fdefaults.WindowState = FormWindowState.Normal
            Me.Cursor = Cursors.Default

        End If

    End Sub

    Private Sub FormAlreNoMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Everything is disabled before the login form appears, so no menu works until a later
        ' secure_application call unlocks it.
        Me.secure_application("LOCKED")
        Dim flogon As New LoginForm


        ' Show(Me) is modeless with this form as owner, so Load carries on with the license checks
        ' while the login window stays open.
        flogon.Show(Me)

        ' Only ClickOnce-deployed copies take the deployment version and run the online license
        ' check; other builds use the assembly version.
        If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then
            BEIVersion.EditValue = System.Deployment.Application.ApplicationDeployment.CurrentDeployment.CurrentVersion.ToString


            Dim lic_database As New dsLicense.ActiveLicenseDataTable
            'check if the software is registered in the license server 
            lic_database = License.get_online_license(License.gApplicationType, License.gstrRegCode)

            ' An empty result means no registration was found, and the trial branch below is used
            ' instead.
            If lic_database.Rows.Count > 0 Then
                License.gActiveLicense = License.validate_online_license(lic_database)

                If License.gActiveLicense = True Then
                    Dim garrconnection(1) As String

                    ' Each row overwrites the same two slots, so with several rows the last row's
                    ' values are the ones encrypted.
                    For Each lirow As dsLicense.ActiveLicenseRow In lic_database.Rows
                        garrconnection(0) = lirow.gc_asipid
                        garrconnection(1) = lirow.gc_acatgid
                    Next
                    Call License.connection_utilities.encrypt_connection(garrconnection)

                Else

                    ' A deactivated license still gets a local connection written before the
                    ' warning is shown.
                    Dim garrconnection(1) As String
                    garrconnection(0) = "localhost"

                    garrconnection(1) = "entries"
                    Call License.connection_utilities.encrypt_connection(garrconnection)
                    MessageBox.Show("License subscription to AlreNo CE+ services has been deactivated! Please contact customer service. Thank you.", "Subscription Status", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Returning here skips the version, user, licensee and page setup below, and
                    ' also the step that brings the login form to the front.
                    Return
                End If

            Else

                ' With no license row and no trial days left, no connection is written at all.
                If License.mTrialDaysRemain > 0 Then
                    Dim garrconnection(1) As String
                    garrconnection(0) = "203.0.113.10"

                    garrconnection(1) = "entries"
                    Call License.connection_utilities.encrypt_connection(garrconnection)
                End If

            End If

        Else
            BEIVersion.EditValue = My.Application.Info.Version.ToString

        End If
        ' Both deployment paths store their version text through the status-bar item, so
        ' gproduct_version matches what the user sees.
        License.gproduct_version = CStr(BEIVersion.EditValue)

        RibbonControl.SelectedPage = RibbonPageEntries
        musergroup = ""
        BEIUser.EditValue = musername
        BEILicensee.EditValue = gcustomerName
        BEILastEntryNo.EditValue = ""

        MemoryManagement.FlushMemory()
        ' OwnedForms(0) is the login form, the only form shown with Me as owner, and it is brought
        ' in front of the shell.
        Me.OwnedForms(0).BringToFront()


        flogon.Focus()

    End Sub

    ''' <summary>
    ''' Applies a named access mode to the ribbon. The mode must match one of the four cases
    ''' exactly; any other string changes nothing. "REGULAR" only ever enables items, so it relies
    ''' on an earlier "LOCKED" pass having disabled everything else.
    ''' </summary>
    Public Sub secure_application(ByVal msecure_mode As String)
        Dim formname As String = ""
        Dim menuname As String = ""
        Dim modulename As String = ""
        Select Case msecure_mode
            Case "OPEN ALL"
                ' Walks every page, group and item link, so any item placed on the ribbon is
                ' covered without being listed here.
                For Each pge As RibbonPage In Me.RibbonControl.Pages


                    For Each rgroup As RibbonPageGroup In pge.Groups
                        For Each rbar As BarItemLink In rgroup.ItemLinks


                            rbar.Item.Enabled = True

                        Next
                    Next

                Next
                BBtnSecurity.Enabled = True

                BarBtnUsers.Enabled = True
                BarBtnGroup.Enabled = True
                BarbtnModules.Enabled = True
                RibbonControl.SelectedPage = RibbonPageEntries
            Case "LOCKED"
                For Each pge As RibbonPage In Me.RibbonControl.Pages


                    For Each rgroup As RibbonPageGroup In pge.Groups
                        For Each rbar As BarItemLink In rgroup.ItemLinks


                            rbar.Item.Enabled = False

                        Next
                    Next

                Next
                ' After the blanket disable, BBtnSecurity is switched back on while the
                ' user-administration buttons stay off.
                BBtnSecurity.Enabled = True

                BarBtnUsers.Enabled = False
                BarBtnGroup.Enabled = False
                BarbtnModules.Enabled = False
                RibbonControl.SelectedPage = RibbonPageAdmin

            Case "REGULAR"

                For Each pge As RibbonPage In Me.RibbonControl.Pages
                    For Each rgroup As RibbonPageGroup In pge.Groups
                        For Each rbar As BarItemLink In rgroup.ItemLinks
                            ' Item names are upper-cased but module_name is compared as stored, so
                            ' a permission row matches only if its module_name is stored in upper
                            ' case.
                            formname = rbar.Item.Name.ToUpper
                            For Each prow As DataRow In permissions_table.Rows
                                modulename = CStr(prow.Item("module_name"))
                                ' The first matching permission row enables the item and stops the
                                ' scan; an empty permissions_table enables nothing.
                                If prow.Item("module_name") = formname Then
                                    rbar.Item.Enabled = True
                                    Exit For
                                End If
                            Next
                        Next
                    Next
                Next

                ' The entries page is selected only when the user's permissions enabled the main
                ' entries button.
                If BBtnEntriesMain.Enabled = True Then
                    RibbonControl.SelectedPage = RibbonPageEntries

                End If
            ' "ADMIN" turns on only the user-administration buttons and opens the users form
            ' modally; other items keep their current state.
            Case "ADMIN"
                BarBtnUsers.Enabled = True
                BarBtnGroup.Enabled = True
                BarbtnModules.Enabled = True

                Dim fusers As New formUsers

                fusers.ShowDialog()
                fusers.Dispose()

        End Select
    End Sub

    Private Sub BtnPorting_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnPortData.ItemClick

        ' The data-porting form runs modally and is disposed as soon as it closes.
        Dim fbrokerimport As New BrokerageDBImport

        fbrokerimport.ShowDialog()
        fbrokerimport.Dispose()

    End Sub
End Class
