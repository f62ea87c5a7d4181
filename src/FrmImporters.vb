''' <summary>
''' Runs one catalogue form for either importers or suppliers, chosen by control_mode before the
''' form loads. Record reads and saves go through one stored procedure (sp_cat_importers or
''' sp_cat_suppliers) with a fixed 21-name parameter list led by an operation word: SELECTION fills
''' the grid and country lookup, LOCATE pulls one record into the edit boxes, and ADDITION or CHANGE
''' saves. The field moperation carries state between events: btnNew sets ADDITION, a grid
''' double-click sets CHANGE, and btnSave sends whichever was set last. In importer mode the form
''' also lists warehouses and links one to the open importer through sp_cat_importer_warehouse, and
''' when opened from the entries screen, closing refreshes that owner's importer and supplier
''' pickers.
''' </summary>
Public Class FrmImporters
    ''' <summary>
    ''' Must be set before the form loads, since ToUpper is called on it; "IMPORTERS" selects the
    ''' importer procedure, while any other value falls through to the supplier procedure.
    ''' </summary>
    Public control_mode As String
    ''' <summary>
    ''' "ENTRIES" makes btnexit refresh the owner's pickers; any non-empty value also adds the exit
    ''' note to the save message.
    ''' </summary>
    Public mcalled_by As String = ""
    ''' <summary>
    ''' Operation word sent first to the save procedure; switched to CHANGE once an existing record
    ''' is located.
    ''' </summary>
    Private moperation As String = "ADDITION"
    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        If mcalled_by = "ENTRIES" Then
            Dim dssuppliers As DataSet
            ' The refresh procedure returns suppliers as table 0 and importers as table 1, which
            ' is why the bindings below cross over.
            dssuppliers = generic_dataset(CommandType.StoredProcedure, "sp_refresh_importers_suppliers", New String() {}, New String() {})
            ' The owner must be a FrmMain whenever mcalled_by is "ENTRIES", or this cast fails.
            With CType(Me.Owner, FrmMain)
                .cbo_cat_importers.Properties.DataSource = dssuppliers.Tables(1)
                .cbo_cat_importers.Properties.DisplayMember = "name"
                .cbo_cat_importers.Properties.ValueMember = "code"
                .cbo_cat_suppliers.Properties.DataSource = dssuppliers.Tables(0)
                .cbo_cat_suppliers.Properties.DisplayMember = "name"
                .cbo_cat_suppliers.Properties.ValueMember = "code"
                '//make sure that user can see our trail of selections in date selection
                .HeaderPanel.Show()
            End With
        End If
        Me.Close()
    End Sub

    Private Sub FrmImporters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Uppercasing makes the mode match case-insensitively; any other value leaves the designer
        ' captions and button visibility unchanged.
        Select Case control_mode.ToUpper
            Case "IMPORTERS"
                btnNew.Text = "New Importer"
                btnSave.Text = "Save Importer"
                btnassign.Text = "Assign W/House"
                btnassign.Visible = True
            Case "SUPPLIERS"
                btnNew.Text = "New Supplier"
                btnSave.Text = "Save Supplier"
                btnassign.Text = "Assign W/House"
                btnassign.Visible = False
        End Select
        ' Grid and lookups are filled before the active radio default is applied.
        load_data()
        RadioActive.Checked = True
    End Sub
    Private Sub load_data()
        Dim dssuppliers As DataSet
        Dim mparameterlist() As String, mchoicelist() As String
        Dim stored_proc As String = ""
        If control_mode.ToUpper = "IMPORTERS" Then
            stored_proc = "sp_cat_importers"
        Else
            stored_proc = "sp_cat_suppliers"
        End If
        mparameterlist = {"moperation", "mcode", "mname", "mstreet", "mcity", "mdistrict", "mpobox", "mphone", "mfax", "memail", "mcontact", "minactive", "mcpc_dutyfree", "mcpc_dutypaid", "mtin_number", "mdefault_account", "mcellular", "mwebsite", "mperformed_by", "mticker", "mcountry_code"}
        ' Every slot except the operation and mperformed_by is a placeholder "X"; the two lists
        ' are matched by position, so both must keep 21 entries in the same order.
        mchoicelist = {"SELECTION", "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", musername, "X", "X"}
        ' Result tables are used as: 0 for the main grid, 1 for the country lookup, 2 for the
        ' warehouse list (importer mode only).
        dssuppliers = generic_dataset(CommandType.StoredProcedure, stored_proc, mparameterlist, mchoicelist)
        Me.GridControl1.DataSource = dssuppliers.Tables(0)
        ' Columns are addressed by name, so the result set must include code, name, tin_number,
        ' street, city and district.
        Me.GridView1.Columns("code").Caption = "ID Number"
        Me.GridView1.Columns("name").Caption = "Name"
        Me.GridView1.Columns("tin_number").Caption = "Tin Number"
        Me.GridView1.Columns("street").Visible = False
        Me.GridView1.Columns("city").Visible = False
        Me.GridView1.Columns("district").Visible = False
        '''''''''' for country of origin
        With Me.lookupcountry
            .Properties.DataSource = dssuppliers.Tables(1)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
        End With
        ''''''''''By warehouse listing
        If control_mode.ToUpper = "IMPORTERS" Then
            ' Warehouse list is bound only for importers; suppliers have no warehouse assignment
            ' and btnassign is hidden for them.
            GridControl2.DataSource = dssuppliers.Tables(2)
        End If

    End Sub
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' Resetting to ADDITION makes the next save insert rather than update the last located
        ' record.
        moperation = "ADDITION"
        CleanBoxes()
        btnSave.Enabled = True
        ' The code box is editable only for new records; locating a record makes it read-only so
        ' the key cannot change during a CHANGE.
        Me.textcode.Properties.ReadOnly = False
        textcode.Focus()
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Fields flagged by the validation provider block the save before any flags or parameters
        ' are built.
        If Not Me.DxValidationProvider1.Validate Then
            MessageBox.Show("Please provide the missing data - highlighted with the red dot.", "Invalid/Missing information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim minactive As String = "N"
        Dim mdefault_account As String = "N"
        Dim stored_proc As String = ""
        If control_mode.ToUpper = "IMPORTERS" Then
            stored_proc = "sp_cat_importers"
        Else
            stored_proc = "sp_cat_suppliers"
        End If
        Try
            ' The radio and checkbox states are converted to the "Y"/"N" flags the procedure
            ' expects; both default to "N".
            If Me.RadioInactive.Checked = True Then
                minactive = "Y"
            Else
            End If
            If chkdefault.Checked = True Then
                mdefault_account = "Y"
            Else
            End If
            Dim mparameterlist() As String, mchoicelist() As String
            mparameterlist = {"moperation", "mcode", "mname", "mstreet", "mcity", "mdistrict", "mpobox", "mphone", "mfax", "memail", "mcontact", "minactive", "mcpc_dutyfree", "mcpc_dutypaid", "mtin_number", "mdefault_account", "mcellular", "mwebsite", "mperformed_by", "mticker", "mcountry_code"}
            ' Values line up one-to-one with mparameterlist; ticker and country come from
            ' EditValue because those controls hold a selected value rather than typed text.
            mchoicelist = {moperation, textcode.Text, textname.Text, textstreet.Text, textcity.Text, textdistrict.Text, textpobox.Text, textphone.Text, textfax.Text, textemail.Text, textcontact.Text, minactive, textcpc_dutyfree.Text, textcpc_dutypaid.Text, textTin_number.Text, mdefault_account, textcellular.Text, textwebsite.Text, musername, CStr(Me.textticker.EditValue), CStr(Me.lookupcountry.EditValue)}
            Dim dssaveobject As DataSet = generic_dataset(CommandType.StoredProcedure, stored_proc, mparameterlist, mchoicelist)
            Dim mSaveMessage As String = ""
            ' Save is disabled and the grid reloaded so the list shows the stored record; another
            ' save needs New or a fresh double-click first.
            btnSave.Enabled = False
            load_data()
            If control_mode.ToUpper = "IMPORTERS" Then
                mSaveMessage = "The Importer record has been saved."
            Else
                mSaveMessage = "The Supplier record has been saved."
            End If
            ' For example, a supplier saved from the entries screen shows "The Supplier record has
            ' been saved. Record will be loaded to Entries Screen when you exit this form."
            If mcalled_by <> "" Then
                mSaveMessage = mSaveMessage & " Record will be loaded to Entries Screen when you exit this form."
            Else
            End If
            MessageBox.Show(mSaveMessage, "Control Files/Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch
            ' An exception anywhere in the block builds one log line from Err.Description, the
            ' user and gdb_customer, sends it with alreno_email to gsupport_email, then warns the
            ' user.
            Dim log_message As String = ""
            Dim merror_string As String = "Importer/Supplier information."
            log_message = Err.Description & "Error occurred while Saving " & merror_string & _
            "  Process attempted by :" & musername & "/" & gdb_customer & "."
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, log_message, "")
            MessageBox.Show("Errors were encountered while Saving " & merror_string & _
                            "  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving " & merror_string, _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    ''' <summary>
    ''' Restores the new-record state: all text boxes empty, not default, active, no country.
    ''' </summary>
    Private Sub CleanBoxes()
        Me.textcode.Text = ""
        Me.textname.Text = ""
        Me.textstreet.Text = ""
        Me.textcity.Text = ""
        Me.textdistrict.Text = ""
        Me.textpobox.Text = ""
        Me.textphone.Text = ""
        Me.textfax.Text = ""
        Me.textemail.Text = ""
        Me.textcontact.Text = ""
        Me.textcpc_dutyfree.Text = ""
        Me.textcpc_dutypaid.Text = ""
        Me.textTin_number.Text = ""
        Me.textcellular.Text = ""
        Me.textwebsite.Text = ""
        Me.textticker.Text = ""
        chkdefault.Checked = False
        RadioActive.Checked = True
        Me.lookupcountry.EditValue = ""
    End Sub
    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' An empty grid has no focused row to read, so the handler stops.
        If Me.GridView1.RowCount = 0 Then Exit Sub
        Dim dr As DataRow = Me.GridView1.GetDataRow(GridView1.FocusedRowHandle)
        Dim dssuppliers As DataSet, stored_proc As String = ""
        Dim mchoicelist() As String, mparameterlist() As String
        If control_mode.ToUpper = "IMPORTERS" Then
            stored_proc = "sp_cat_importers"
        Else
            stored_proc = "sp_cat_suppliers"
        End If
        mparameterlist = {"moperation", "mcode", "mname", "mstreet", "mcity", "mdistrict", "mpobox", "mphone", "mfax", "memail", "mcontact", "minactive", "mcpc_dutyfree", "mcpc_dutypaid", "mtin_number", "mdefault_account", "mcellular", "mwebsite", "mperformed_by", "mticker", "mcountry_code"}
        ' LOCATE needs only the focused row's code; ticker and country are sent as empty strings
        ' instead of "X".
        mchoicelist = {"LOCATE", dr("code").ToString, "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", "X", musername, "", ""}
        dssuppliers = generic_dataset(CommandType.StoredProcedure, stored_proc, mparameterlist, mchoicelist)
        '/FINE TO LOAD
        With Me
            ' Takes the first row of table 0 as the located record.
            Dim dr2 As DataRow = dssuppliers.Tables(0).Rows(0)
            .textcode.Properties.ReadOnly = True
            .textcode.Text = dr2("code").ToString
            .textname.Text = dr2("name").ToString
            .textstreet.Text = dr2("street").ToString
            .textcity.Text = dr2("city").ToString
            .textdistrict.Text = dr2("district").ToString
            ' EditValue gets the raw code so the lookup matches it against its ValueMember and
            ' shows the country description.
            .lookupcountry.EditValue = dr2("country_code")
            .textpobox.Text = dr2("pobox").ToString
            .textphone.Text = dr2("phone").ToString
            .textfax.Text = dr2("fax").ToString
            .textemail.Text = dr2("email").ToString
            .textcontact.Text = dr2("contact").ToString
            .textcellular.Text = dr2("cellular").ToString
            .textwebsite.Text = dr2("website").ToString
            .textcpc_dutyfree.Text = dr2("cpc_dutyfree").ToString
            .textcpc_dutypaid.Text = dr2("cpc_dutypaid").ToString
            .textTin_number.Text = dr2("tin_number").ToString
            .textticker.Text = dr2("ticker").ToString & ""
            ' Only an exact "Y" marks the record inactive; blank or any other value shows it as
            ' active.
            If dr2("inactive").ToString = "Y" Then
                .RadioActive.Checked = False
                .RadioInactive.Checked = True
            Else
                .RadioActive.Checked = True
                .RadioInactive.Checked = False
            End If
            If dr2("default_account").ToString = "Y" Then
                .chkdefault.Checked = True
            Else
                .chkdefault.Checked = False
            End If
            .btnSave.Enabled = True
            ' From here a save updates this record until New switches back to ADDITION.
            moperation = "CHANGE"
            '''//LOAD WAREHOUSES to which this importer is attached to - if this is an importer that is loaded
            If control_mode.ToUpper = "IMPORTERS" Then
                ' For importers, table 1 of the LOCATE result lists the warehouses already linked
                ' to this importer.
                GridControl3.DataSource = dssuppliers.Tables(1)
            End If
            dr2 = Nothing
        End With
        ' Closes the dock panel once a record is loaded, as btnhide does.
        DockPanel1.HideImmediately()
    End Sub
    Private Sub GridControl2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl2.Click
        If Me.GridView2.RowCount = 0 Then Exit Sub
        Dim dr As DataRow = Me.GridView2.GetDataRow(GridView2.FocusedRowHandle)
        '' to decide how to handle user's requirement
        btngrant.Enabled = True
        ' The picked warehouse code is held in textselection until btngrant sends it.
        textselection.Text = CStr(dr("code"))
    End Sub
    Private Sub btngrant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngrant.Click
        Dim dssuppliers As DataSet
        Dim mparameterlist() As String, mchoicelist() As String

        mparameterlist = {"moperation", "mimporter_code", "mwarehouse_code"}
        ' Links the importer code currently in textcode to the picked warehouse.
        mchoicelist = {"ADDITION", textcode.Text, textselection.Text}
        dssuppliers = generic_dataset(CommandType.StoredProcedure, "sp_cat_importer_warehouse", mparameterlist, mchoicelist)
        ' The procedure's first table replaces the linked-warehouse grid, so the new link shows at
        ' once.
        GridControl3.DataSource = dssuppliers.Tables(0)
        ' Disabled until another warehouse is clicked, so one click in the list allows one grant.
        btngrant.Enabled = False
    End Sub
    Private Sub btnhide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhide.Click
        ' Hides the dock panel without an animated slide.
        DockPanel1.HideImmediately()
    End Sub
    Private Sub DockPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DockPanel1.Click

    End Sub
End Class
