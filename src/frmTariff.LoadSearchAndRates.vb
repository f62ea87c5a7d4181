' Partial form class behind a tariff book screen that looks up tariff items, shows one item with
' its rates, saves rates, and can pass a chosen tariff number back to the form that opened it.
' Every read and write goes through utilities.sp_cat_tariff_book and utilities.sp_cat_rates, which
' take an operation keyword first and return DataSets or DataTables that are bound straight to
' grids and lookups. Form-level state ties the handlers together: mmode picks the attach
' behaviour, mtariffnumber and magreement preload an item, moperation and mrates_operation say
' whether a save adds or modifies, and msecurity_name names the right checked before saving. The
' load handler binds every lookup before any item or rate is loaded, so the edit values set later
' resolve to descriptions.
Partial Public Class frmTariff
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnexit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only "MENU" and "ENTRY" change btnattach here; other modes leave its visibility as it was.
    ''' When mtariffnumber is set, its first two characters are taken as the chapter (for example
    ''' "870321" gives "87"), so it must be at least two characters long.
    ''' </summary>
    Private Sub frmTariff_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If mmode = "MENU" Then
            btnattach.Visible = False
        End If

        If mmode = "ENTRY" Then
            btnattach.Visible = True
        End If

        Dim dataset As DataSet

        ' The STARTUP result is read by table position: 0 chapters, 1 agreements, 2 reporting
        ' units, 3 social fees, 4 excise rates, 5 revenue replacement rates, 6 admin fees.
        ' Changing the table order in the procedure would bind the wrong lists.
        dataset = utilities.sp_cat_tariff_book("STARTUP", "", "", "", "", "", "", "", "", "", "", "", "")
        gridchapters.DataSource = dataset.Tables(0)

        With cbo_cat_agreements.Properties
            .DataSource = dataset.Tables(1)
            .DisplayMember = "description"
            .ValueMember = "code"
            .NullText = "Agreement Type"
        End With

        With cbo_reporting1.Properties
            .DataSource = dataset.Tables(2)
            .DisplayMember = "description"
            .ValueMember = "code"
            .NullText = "Reporting Unit"
        End With

        ' The same reporting unit table feeds all three reporting lookups, so they offer identical
        ' choices.
        With cbo_reporting2.Properties
            .DataSource = dataset.Tables(2)
            .DisplayMember = "description"
            .ValueMember = "code"
            .NullText = "Supplementary # 1"
        End With

        With cbo_reporting3.Properties
            .DataSource = dataset.Tables(2)
            .DisplayMember = "description"
            .ValueMember = "code"
            .NullText = "Supplementary # 2"
        End With

        With cboadminfee.Properties
            .DataSource = dataset.Tables(6)
            .DisplayMember = "description"
            .ValueMember = "admin_fee"
            .NullText = "Admin. Fee"
        End With

        ' Each form lookup has a matching repository editor bound to the same table, so the grid
        ' and the form show the same description for a given value.
        With RepositoryAdminFee
            .DataSource = dataset.Tables(6)
            .DisplayMember = "description"
            .ValueMember = "admin_fee"
            .NullText = "Admin. Fee"
        End With

        With cbosocialfee.Properties
            .DataSource = dataset.Tables(3)
            .DisplayMember = "description"
            .ValueMember = "social_fee"
            .NullText = "Social Fee"
        End With

        With RepositorySocialFee
            .DataSource = dataset.Tables(3)
            .DisplayMember = "description"
            .ValueMember = "social_fee"
            .NullText = "Social Fee"
        End With

        With lookupexcisetax.Properties
            .DataSource = dataset.Tables(4)
            .DisplayMember = "description"
            .ValueMember = "exciserate_id"
            .NullText = "Excise Tax"
        End With

        With RepositoryItemExcise
            .DataSource = dataset.Tables(4)
            .DisplayMember = "description"
            .ValueMember = "exciserate_id"
            .NullText = "Excise Tax"
        End With

        With Lookuprrdrate.Properties
            .DataSource = dataset.Tables(5)
            .DisplayMember = "description"
            .ValueMember = "rrdrate_id"
            .NullText = "Revenue Replacement"
        End With

        With RepositoryItemrrd
            .DataSource = dataset.Tables(5)
            .DisplayMember = "description"
            .ValueMember = "rrdrate_id"
            .NullText = "Revenue Replacement"
        End With

        '' load chapter
        If mtariffnumber <> "" Then
            '' get chapter
            textsearchchapter.Text = mtariffnumber.Substring(0, 2)
            '' load chapter
            display_chapter(textsearchchapter.EditValue)
            '' load selected item.
            load_selected_item(mtariffnumber)
            '' hide the chapters
            DockPanel1.HideImmediately()
            ' Rates are loaded last, after the item and lookups, using the agreement code passed
            ' in with the tariff number.
            load_rates(mtariffnumber, magreement)
        End If

    End Sub

    ''' <summary>
    ''' Resets only the item text and lookup fields; unlike BTNNewItem_Click it leaves the check
    ''' boxes and moperation untouched.
    ''' </summary>
    Private Sub init_page()

        texthsnumber.Text = ""
        texthsdescription.Text = ""
        Texthsitem.Text = ""
        cbo_reporting1.EditValue = "NONE"
        cbo_reporting2.EditValue = "NONE"
        cbo_reporting3.EditValue = "NONE"
        cboIDCalcMode.EditValue = "P"

    End Sub

    ''' <summary>
    ''' A tariff number search takes precedence over a description search when both boxes are
    ''' filled. The text is wrapped in % on both sides so it matches anywhere, for example "0101" is
    ''' sent as "%0101%".
    ''' </summary>
    Private Sub btnlocate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnlocate.Click

        If texttariff.Text.Trim.Length = 0 And textdescription.Text.Trim.Length = 0 Then
            MessageBox.Show("Please enter the search string", "Tariff Search", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Clears the rates grid so rates from the previously shown item do not stay next to new
        ' search results.
        GridControl2.DataSource = Nothing

        Dim dataset As DataSet
        ''
        '' searching with tariff number
        ''
        If texttariff.Text.Trim.Length > 0 Then
            dataset = utilities.sp_cat_tariff_book("HSNUM", "%" & texttariff.Text & "%", "", "", "", "", "", "", "", "", "", "", "")
            GridControl1.DataSource = dataset.Tables(0)
        Else
            ''
            '' searching with item description
            ''
            dataset = utilities.sp_cat_tariff_book("DESCRIPTION", "", "", "%" & textdescription.Text & "%", "", "", "", "", "", "", "", "", "")
            GridControl1.DataSource = dataset.Tables(0)
        End If

        ' GridView3 is the view of GridControl1, so focus moves to the results only when the
        ' search found rows.
        If GridView3.RowCount > 0 Then
            GridControl1.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Sends a LOCATE request with zero and empty placeholders for the unused parameters and fills
    ''' the rate fields from the first returned row, so at least one row is expected.
    ''' </summary>
    Private Sub load_rates(ByVal mtariff_number As String, ByVal magreement_code As String)

        Dim dataset As DataTable
        Dim dr As DataRow

        dataset = utilities.sp_cat_rates("LOCATE", mtariff_number, magreement_code, 0D, 0D, 0, 0D, "", "", "", 0, musername)
        dr = dataset.Rows(0)
        Me.cbo_cat_agreements.EditValue = dr.Item("agreement_code").ToString
        Me.textidrate.Text = dr.Item("id_rate").ToString
        Me.textetrate.Text = dr.Item("et_rate").ToString
        Me.textgstrate.Text = dr.Item("gst_rate").ToString
        ' These lookups receive the raw column values rather than strings so they match the types
        ' of their value members.
        Me.cbosocialfee.EditValue = dr.Item("social_fee")
        Me.cboadminfee.EditValue = dr.Item("admin_fee")
        Me.Lookuprrdrate.EditValue = dr.Item("rrdrate_id")
        Me.lookupexcisetax.EditValue = dr.Item("exciserate_id")
        ' Only the exact status "ACTIVE" ticks the box; any other value leaves it unchecked.
        Me.checkstatus.Checked = IIf(dr.Item("tax_status") = "ACTIVE", True, False)
        dr = Nothing

    End Sub
    ''' <summary>
    ''' Prepares a blank rate for adding: mrates_operation becomes ADDITION, which btnsaverate_Click
    ''' passes to sp_cat_rates, and the revenue replacement mode starts at "P".
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        mrates_operation = "ADDITION"
        msecurity_name = "CREATE_TARIFF_ITEM"
        textidrate.Text = "0"
        textetrate.Text = "0"
        textgstrate.Text = "0"
        textrrdrate.Text = "0"
        textrrdmode.Text = "P"
        labelmode.Text = utilities.set_calculation_mode("P")
        textunits.Text = 0
        btnsaverate.Enabled = True
        checkstatus.Checked = True
        cbo_cat_agreements.Focus()
    End Sub

    ''' <summary>
    ''' Double-clicking cycles the mode P to D to U and back to P; any other text stays as is, but
    ''' the label is still refreshed.
    ''' </summary>
    Private Sub textrrdmode_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles textrrdmode.DoubleClick
        Select Case textrrdmode.Text
            Case "P"
                textrrdmode.Text = "D"
            Case "D"
                textrrdmode.Text = "U"
            Case "U"
                textrrdmode.Text = "P"
        End Select

        labelmode.Text = utilities.set_calculation_mode(textrrdmode.Text)

    End Sub

    ''' <summary>
    ''' Rights are checked against whatever msecurity_name the preparing handler set. The returned
    ''' table replaces the rates grid, and the button is disabled so the same rate is not saved
    ''' twice until another handler enables it again.
    ''' </summary>
    Private Sub btnsaverate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsaverate.Click

        Dim tax_status As String
        Dim dataset As DataTable
        Try

            If Not SecuritySystem.check_rights(msecurity_name, musergroup, permissions_table) Then Exit Sub
            tax_status = "ACTIVE"
            If Me.checkstatus.Checked = False Then tax_status = "INACTIVE"

            ' Arguments follow the same order as the LOCATE call in load_rates: operation, tariff,
            ' agreement, rates, status, fees, excise and user.
            dataset = utilities.sp_cat_rates(mrates_operation, texthsnumber.Text, cbo_cat_agreements.EditValue, textidrate.EditValue, textetrate.EditValue, Lookuprrdrate.EditValue, textgstrate.EditValue, tax_status, cbosocialfee.EditValue, cboadminfee.EditValue, lookupexcisetax.EditValue, musername)
            GridControl2.DataSource = dataset
            btnsaverate.Enabled = False
        Catch ex As System.Exception
            Dim gerror As String = ""
            Dim activity As String = "Tax Rates."
            ' Err.Description carries the message of the caught exception; the support mail adds
            ' the user and customer so the failure can be traced.
            gerror = Err.Description & "Error occurred while Saving " & activity & "" & "  Process attempted by :" & musername & "/" & gdb_customer & "."
            utilities.alreno_email(gsupport_email, "Ce Errors - " & gdb_name, gerror, "")

            MessageBox.Show("Errors were encountered while Saving " & activity & "  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving " & activity, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Clears the item fields and sets moperation to ADDITION, which distinguishes a new item from
    ''' the MODIFY state set by load_selected_item.
    ''' </summary>
    Private Sub BTNNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNewItem.Click

        texthsnumber.Text = ""
        Texthsitem.Text = ""
        texthsdescription.Text = ""
        cbo_reporting1.EditValue = "NONE"
        cbo_reporting2.EditValue = "NONE"
        cbo_reporting3.EditValue = "NONE"
        cboIDCalcMode.EditValue = "P"
        checkprice.Checked = False
        checkpermit.Checked = False
        checkdiscontinued.Checked = False
        checkvin.Checked = False
        btnsavetariff.Enabled = True

        moperation = "ADDITION"
        msecurity_name = "CREATE_TARIFF_ITEM"

        GridControl2.DataSource = Nothing
        texthsnumber.Focus()
    End Sub

    ''' <summary>
    ''' Handles double-clicks on GridControl1, whose view is GridView3. init_screen runs before the
    ''' row check, so the screen is reset even when the grid is empty.
    ''' </summary>
    Private Sub GridView3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick

        Dim selected_number As String
        Dim dr As DataRow
        init_screen()
        If GridView3.RowCount = 0 Then Exit Sub
        init_page()
        dr = GridView3.GetDataRow(GridView3.FocusedRowHandle)
        selected_number = dr.Item("tariff_no")

        load_selected_item(selected_number)
        dr = Nothing

    End Sub

    ''' <summary>
    ''' The TARIFF NUMBER request returns the item in table 0, row 0, and its rates in table 1. Each
    ''' flag column ticks its box only for "Y"; an empty or null value leaves it unchecked.
    ''' </summary>
    Private Sub load_selected_item(ByVal selected_number As String)

        Dim dataset As DataSet
        dataset = utilities.sp_cat_tariff_book("TARIFF NUMBER", selected_number, "", "", "", "", "", "", "", "", "", "", "")

        Dim dr As DataRow
        dr = dataset.Tables(0).Rows(0)
        moperation = "MODIFY"
        texthsnumber.Text = dr.Item("tariff_no").ToString
        textratestariff.Text = dr.Item("tariff_no").ToString
        Texthsitem.Text = dr.Item("item").ToString
        texthsdescription.Text = dr.Item("description").ToString
        cbo_reporting1.EditValue = dr.Item("rpt_unit").ToString
        cbo_reporting2.EditValue = dr.Item("supplementary1").ToString
        cbo_reporting3.EditValue = dr.Item("supplementary2").ToString

        cboIDCalcMode.EditValue = dr.Item("calculation_mode").ToString
        If dr.Item("price_controlled").ToString = "Y" Then
            checkprice.Checked = True
        Else
            checkprice.Checked = False
        End If

        If dr.Item("license_required").ToString = "Y" Then
            checkpermit.Checked = True
        Else
            checkpermit.Checked = False
        End If

        If dr.Item("discontinued").ToString = "Y" Then
            checkdiscontinued.Checked = True
        Else
            checkdiscontinued.Checked = False
        End If


        If dr.Item("vin_required").ToString = "Y" Then
            checkvin.Checked = True
        Else
            checkvin.Checked = False
        End If

        dr = Nothing

        ' Shows the item's rates beneath the item details.
        GridControl2.DataSource = dataset.Tables(1)

        btnnewrate.Enabled = True
        btnsavetariff.Enabled = True
        btnattach.Enabled = True

        ' Hides the chapter panel so the loaded item is in view.
        DockPanel1.HideImmediately()
    End Sub

    ''' <summary>
    ''' mmode decides which owner form type receives the tariff number; DirectCast fails if the
    ''' owner is a different type. The form closes only in one of the three handled modes, and any
    ''' other mode does nothing.
    ''' </summary>
    Private Sub btnattach_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnattach.Click

        If mmode = "INVENTORY" Then
            Dim mowner As FrmInventory
            mowner = DirectCast(Me.Owner, FrmInventory)
            With mowner
                .texttariff_no.Text = texthsnumber.Text
                ' In inventory mode the owner's save button and tariff field are also highlighted
                ' to show an unsaved change.
                .btnSave.Appearance.ForeColor = Color.Crimson
                .texttariff_no.Properties.AppearanceReadOnly.BackColor = Color.Yellow
                Me.Close()
            End With
        End If

        If mmode = "ENTRY" Then
            Dim mowner As FrmMain
            mowner = DirectCast(Me.Owner, FrmMain)
            With mowner
                .texttariffnumber.Text = texthsnumber.Text  '' carefule here, the main form contorl is of different containerwhere some
                Me.Close()                                                              '' tariff number is located besides the import tariff no
            End With                                                                    '' using this scheme

        End If

        If mmode = "EXCEPTION" Then
            Dim mowner As FormSocialExemptions
            mowner = DirectCast(Me.Owner, FormSocialExemptions)
            With mowner
                .texttariffnumber.Text = texthsnumber.Text
                Me.Close()
            End With

        End If

    End Sub


    ''' <summary>
    ''' Only hides the chapter panel; no fields are cleared.
    ''' </summary>
    Private Sub btnclear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclear.Click

        DockPanel1.HideImmediately()


    End Sub

    ''' <summary>
    ''' Reads the Chapter column of the focused row and empties the rates grid. Tariff saving is
    ''' disabled until an item is chosen, because load_selected_item turns it back on.
    ''' </summary>
    Private Sub gridchapters_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridchapters.DoubleClick

        Dim chapter As String
        Dim dr As DataRow

        If GridView1.RowCount = 0 Then Exit Sub

        GridControl2.DataSource = Nothing
        '' remember that the gridview, gridcontrol are linked bycode .....
        dr = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        chapter = dr.Item("Chapter").ToString
        btnsavetariff.Enabled = False

        display_chapter(chapter)

    End Sub

End Class
