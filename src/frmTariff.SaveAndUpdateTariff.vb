' Maintains customs tariff records and their search and rate screens. Two handlers write the
' edited tariff fields through the sp_cat_tariff_book stored procedure: one builds a MySQL command
' directly, the other calls a utilities wrapper. Both then copy the same values into the focused
' GridView3 row so the grid matches without reloading. The tariff number, description and chapter
' searches call the same procedure with a mode word and fill GridControl1 from its first table.
' The form fields moperation and msecurity_name are shared state: the save handlers pass
' moperation to the procedure and msecurity_name to the rights check, and a rate double-click sets
' msecurity_name to a MODIFY value.
Partial Public Class frmTariff
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnupdater_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdater.Click
        ' Checks run in order: tariff number, then item, then description. Only the first blank
        ' one is reported, and whitespace-only text counts as blank. Nothing is written until all
        ' three have text.
        If texthsnumber.Text.Trim.Length = 0 Then
            MessageBox.Show("Please enter the Tariff number being created.", "Missing Tariff Number", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf Texthsitem.Text.Trim.Length = 0 Then
            MessageBox.Show("Please enter the data in the item field", "Tariff Item", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf texthsdescription.Text.Trim.Length = 0 Then
            MessageBox.Show("Please enter the tariff description in the description field", "Description Field", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' The rights check runs only after the fields pass, using whatever msecurity_name
            ' currently holds. A False result ends the handler with no message shown here.
            If SecuritySystem.check_rights(msecurity_name, main.musergroup, main.permissions_table) = False Then
                Exit Sub
            End If
            'here we want to update the tariff information in the item header
            Dim mdiscontinued, mpermited, mpricecontroled, msecurityrequired As String
            Dim scmd As MySql.Data.MySqlClient.MySqlCommand
            ' Each checkbox becomes a "Y" or "N" flag, and unchecked boxes keep the "N" default.
            ' For example, with only checkprice ticked, mpricecontroled is "Y" and the other three
            ' flags are "N".
            mdiscontinued = "N" : mpermited = "N" : mpricecontroled = "N" : msecurityrequired = "N"
            If checkdiscontinued.Checked = True Then
                mdiscontinued = "Y"
            End If
            If checkprice.Checked = True Then
                mpricecontroled = "Y"
            End If
            If checkpermit.Checked = True Then
                mpermited = "Y"
            End If
            If checkvin.Checked = True Then
                msecurityrequired = "Y"
            End If

            'We want to update the tariff information to the database at this point in time

            Dim cconx As New MySql.Data.MySqlClient.MySqlConnection(utilities.get_connection_string)
            ' Parameter names must match the procedure's declared arguments. msearch_string is
            ' blank because this is a write, and mstock_number is always "XXX". The three combo
            ' EditValue objects are passed as they are.
            scmd = New MySql.Data.MySqlClient.MySqlCommand("sp_cat_tariff_book", cconx)
            scmd.CommandType = CommandType.StoredProcedure
            scmd.Parameters.AddWithValue("moperation", moperation)
            scmd.Parameters.AddWithValue("msearch_string", "")
            scmd.Parameters.AddWithValue("mtariff_no", texthsnumber.Text)
            scmd.Parameters.AddWithValue("mitem", Texthsitem.Text)
            scmd.Parameters.AddWithValue("mdescription", texthsdescription.Text)
            scmd.Parameters.AddWithValue("mrpt_unit", cbo_reporting1.EditValue)
            scmd.Parameters.AddWithValue("mdiscontinued", mdiscontinued)
            scmd.Parameters.AddWithValue("mprice_controlled", mpricecontroled)
            scmd.Parameters.AddWithValue("mlicense_required", mpermited)
            scmd.Parameters.AddWithValue("msupplementary1", cbo_reporting2.EditValue)
            scmd.Parameters.AddWithValue("msupplementary2", cbo_reporting3.EditValue)
            scmd.Parameters.AddWithValue("mvin_required", msecurityrequired)
            scmd.Parameters.AddWithValue("mstock_number", "XXX")

            Try
                cconx.Open()
                ' ExecuteReader runs the procedure, but the returned reader is never read. Closing
                ' the connection in Finally ends it.
                scmd.ExecuteReader()
            Catch ex As Exception
                MessageBox.Show("Errors were encountered while Saving Customs Tariff Record.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving Customs Tariff Record.", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' On failure the handler leaves after Finally closes the connection and disposes
                ' the command. The grid row is not touched and still shows the old values.
                Exit Sub
            Finally
                cconx.Close()
                scmd.Dispose()
            End Try

            'update the grid header with the relevant information
            Dim irow As DataRow

            ' The focused GridView3 row is taken to be the tariff just saved. If no row is
            ' focused, GetDataRow returns Nothing and the handler stops after the database write
            ' has already happened.
            irow = GridView3.GetDataRow(GridView3.FocusedRowHandle)
            If irow Is Nothing Then Exit Sub


            irow.Item("item") = Texthsitem.Text
            irow.Item("description") = texthsdescription.Text
            ' Only rpt_unit is copied back to the grid; the two supplementary units are sent to
            ' the procedure but not written into this row.
            irow.Item("rpt_unit") = cbo_reporting1.EditValue
            irow.Item("price_controlled") = mpricecontroled
            irow.Item("license_required") = mpermited
            irow.Item("discontinued") = mdiscontinued
            irow.Item("vin_required") = msecurityrequired

            ' AcceptChanges makes the new values the row's original state, so the DataTable does
            ' not hold them as pending edits.
            irow.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Unlike btnupdater, this handler validates through the DxValidationProvider1 rules. It also
    ''' sends cboIDCalcMode.EditValue as a thirteenth argument to the wrapper.
    ''' </summary>
    Private Sub btnsavetariff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsavetariff.Click
        'First check to make sure that the items are not empty 

        If DxValidationProvider1.Validate = False Then
            MessageBox.Show("Please enter the missing data highlighed in red.", "Missing Tariff Information.", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        'we want to check the user rights here as well.

        If SecuritySystem.check_rights(msecurity_name, main.musergroup, main.permissions_table) = False Then
            Exit Sub
        End If

        Dim mdiscontinued, mpermited, mpricecontroled, msecurityrequired As String


        mdiscontinued = "N" : mpermited = "N" : mpricecontroled = "N" : msecurityrequired = "N"
        If checkdiscontinued.Checked = True Then
            mdiscontinued = "Y"
        End If
        If checkprice.Checked = True Then
            mpricecontroled = "Y"
        End If
        If checkpermit.Checked = True Then
            mpermited = "Y"
        End If
        If checkvin.Checked = True Then
            msecurityrequired = "Y"
        End If

        'here we want to update the tariff information in the item header

        Try
            ' The arguments are operation, tariff, item, description, report unit, discontinued,
            ' price controlled, license, two supplementary units, vin, stock "XXX" and calc mode.
            ' This is the same flag order btnupdater uses for its parameters.
            utilities.sp_cat_tariff_book(moperation, texthsnumber.Text, Texthsitem.Text, texthsdescription.Text, cbo_reporting1.EditValue, mdiscontinued, mpricecontroled, mpermited, cbo_reporting2.EditValue, cbo_reporting3.EditValue, msecurityrequired, "XXX", cboIDCalcMode.EditValue)

            'update the grid header with the relevant information
            Dim irow As DataRow

            ' If no row is focused, irow is Nothing and the next line throws. Control then goes to
            ' the Catch below after the wrapper call has already run.
            irow = GridView3.GetDataRow(GridView3.FocusedRowHandle)

            irow.Item("item") = Texthsitem.Text
            irow.Item("description") = texthsdescription.Text
            irow.Item("rpt_unit") = cbo_reporting1.EditValue
            irow.Item("price_controlled") = mpricecontroled
            irow.Item("license_required") = mpermited
            irow.Item("discontinued") = mdiscontinued
            irow.Item("vin_required") = msecurityrequired

            irow.AcceptChanges()
            ' The button is disabled only on success, so after an error it stays enabled for
            ' another attempt.
            btnsavetariff.Enabled = False

        Catch
            ' This local moperation hides the form field inside the Catch block only and serves as
            ' the message label. The text starts with the exception description and is emailed to
            ' main.gsupport_email before the warning box appears.
            Dim user_message, moperation As String
            user_message = "" : moperation = "Customs Tariff Record."
            user_message = Err.Description & "Error occurred while Saving " & moperation & _
                "  Process attempted by :" & main.musername & "/" & main.gdb_customer & "."
            utilities.alreno_email(main.gsupport_email, "Ce Errors - " & main.gdb_name, user_message, "")
            MessageBox.Show("Errors were encountered while Saving " & moperation & "  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving " & moperation, MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End Try

    End Sub

    ''' <summary>
    ''' Only Enter runs the search. The typed text is wrapped in % on both sides and sent as the
    ''' search string with mode HSNUM; an empty box sends "%%". Tables(0) of the result becomes the
    ''' grid's source.
    ''' </summary>
    Private Sub texttariff_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles texttariff.KeyDown
        If e.KeyCode <> Keys.Enter Then
            Exit Sub
        End If
        'here we want to load the gridcontrol 1 with the selected values
        GridControl1.DataSource = utilities.sp_cat_tariff_book("HSNUM", "%" & texttariff.Text & "%", "", "", "", "", "", "", "", "", "", "", "").Tables(0)

    End Sub

    ''' <summary>
    ''' Here the wrapped text goes in the fourth argument, the description position, while the
    ''' search-string slot stays empty. Which argument carries the pattern depends on the mode.
    ''' </summary>
    Private Sub textdescription_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textdescription.KeyDown
        If e.KeyCode <> Keys.Enter Then
            Exit Sub
        End If
        'here we want to load the gridcontrol 1 with the selected values
        GridControl1.DataSource = utilities.sp_cat_tariff_book("DESCRIPTION", "", "", "%" & textdescription.Text & "%", "", "", "", "", "", "", "", "", "").Tables(0)
    End Sub

    Private Sub GridControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridControl1.KeyDown
        If e.KeyCode <> Keys.Enter Then
            Exit Sub
        End If
        ' Enter on the results grid loads the chosen row through load_selected_item with an empty
        ' argument.
        load_selected_item("")
    End Sub

    ''' <summary>
    ''' The handler is wired to double-clicks on both GridControl2 and GridView4. An empty view
    ''' exits before any row lookup.
    ''' </summary>
    Private Sub GridView4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick, GridView4.DoubleClick
        Dim irow As DataRow
        If GridView4.RowCount = 0 Then
            Exit Sub
        End If
        ' Both fields are set before load_rates and keep these MODIFY values afterwards.
        ' msecurity_name is also what the tariff save handlers pass to check_rights.
        mrates_operation = "MODIFY"
        msecurity_name = "MODIFY_TARIFF_ITEM"
        irow = GridView4.GetDataRow(GridView4.FocusedRowHandle)

        'here we want to load the data on the lookup edit above
        load_rates(irow.Item("tariff_no").ToString, irow.Item("agreement_code").ToString)
        btnsaverate.Enabled = True

    End Sub

    Private Sub btnlocaterecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlocaterecord.Click
        'Here we want to relocate to the item that has been searched for
        If textsearchchapter.Text.Trim.Length > 0 Then
            display_chapter(textsearchchapter.EditValue)
        End If
    End Sub
    ''' <summary>
    ''' Called by both the locate button and Enter in the chapter box, and each caller first checks
    ''' for non-blank text. The chapter goes as the search string with mode CHAPTER, and DockPanel1
    ''' is shown so the results are visible.
    ''' </summary>
    Private Sub display_chapter(ByVal mselection As String)
        Dim iset As DataSet = utilities.sp_cat_tariff_book("CHAPTER", mselection, "", "", "", "", "", "", "", "", "", "", "")
        GridControl1.DataSource = iset.Tables(0)
        DockPanel1.Show()
    End Sub

    Private Sub textsearchchapter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textsearchchapter.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        If textsearchchapter.Text.Trim.Length > 0 Then
            display_chapter(textsearchchapter.EditValue)
        End If
    End Sub

    ''' <summary>
    ''' Clears the rate fields first, then runs SimpleButton2's click handler with the same sender
    ''' and event args.
    ''' </summary>
    Private Sub btnnewrate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnewrate.Click
        init_screen()
        SimpleButton2_Click(sender, e)
    End Sub
    Private Sub init_screen()
        cbo_cat_agreements.EditValue = ""
        ' Numeric rates reset to 0, the lookups and combos to "", and checkstatus is unchecked.
        textidrate.EditValue = 0 : textetrate.EditValue = 0 : textgstrate.EditValue = 0
        lookupexcisetax.EditValue = "" : Lookuprrdrate.EditValue = "" : cbosocialfee.EditValue = ""
        cboadminfee.EditValue = "" : checkstatus.Checked = False
    End Sub
    Private Sub btnrrd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrrd.Click
        'here we want to recalculate the rrd rates on the items and update them
        If MessageBox.Show("Please Confirm that you want to update the RRD Rates Listing", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' A SELECTION call lists the rows. Each row is then sent back as MODIFY with its own
        ' tariff_no, rrdrate_id and rate_type, so n rows cost n+1 procedure calls. An exception in
        ' any call leaves the loop and skips the final message.
        Dim iset As DataSet = utilities.sp_cat_rrd_utility("SELECTION", "", 0, "")

        For Each irow As DataRow In iset.Tables(0).Rows
            utilities.sp_cat_rrd_utility("MODIFY", irow.Item("tariff_no"), irow.Item("rrdrate_id"), irow.Item("rate_type"))
        Next
        MessageBox.Show("The RRD Rates for the Tariff have been updated.", "RRD Rates Update", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub btnclone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclone.Click
        Dim iform As New FormCloneRates
        ' ShowDialog blocks until the clone form closes, and nothing is read back from it here.
        iform.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens a file dialog starting at C:\ and stores the chosen path in cfilename only when the
    ''' user clicks OK. On cancel cfilename stays "".
    ''' </summary>
    Private Sub load_from_file(ByVal mselected_mode As String, ByVal mincrement_entry_code As Boolean, ByVal mrows_number As Integer)
        Dim ifiledialog As New OpenFileDialog
        Dim cfilename As String = ""


        With ifiledialog
            .Title = "AlreNo File Update Locator"
            .InitialDirectory = "C:\"
            .FilterIndex = 2
            .RestoreDirectory = True
        End With

        If ifiledialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            cfilename = ifiledialog.FileName()

        End If

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' HideImmediately hides DockPanel2 at once rather than through a gradual hide.
        DockPanel2.HideImmediately()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Any selection change in ComboBox1 opens the file dialog with mode TEST, no increment and
        ' zero rows.
        load_from_file("TEST", False, 0)
    End Sub
End Class
