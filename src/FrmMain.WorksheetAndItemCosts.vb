' Builds and previews printable reports for the current declaration, and keeps each line item's
' FOB value in step with its cost inputs. The worksheet report is filled from two sources: a
' multi-table dataset returned by a stored procedure, and header values read from the form's own
' controls. Sub-reports are fed from further tables of that same dataset. Print handlers check the
' user's rights and confirm the items grid has rows before building a report. Other handlers hide
' sliding panels, copy an exchange rate from the chosen currency, open the entry-lines dialog as
' an owned form, and call stored procedures to delete or reload entry data.
Imports System.Management
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports System.ComponentModel

Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fetches the worksheet dataset and binds it to an Xtraworksheet report, then shows the
    ''' preview. A mentry_code of 0 selects the full item procedure and any other value selects the
    ''' page procedure; both receive the same two parameters. Tables 0, 1, 2, 4 and 5 are all read,
    ''' and table 5 must have at least one row holding bz_ratio.
    ''' </summary>
    Private Sub generate_worksheet(ByVal mcurrency_type As String, ByVal mentry_code As Integer)

        ' Parameter names and values are paired by position, so both arrays must keep the same
        ' order and length.
        Dim mysql_items As String() = New String(1) {"mentry_number", "mentry_code"}
        ' mentryNumber is the form-level entry number, not an argument of this method; mentry_code
        ' is converted to text to fit the string array.
        Dim mysql_values As String() = New String(1) {mentryNumber, mentry_code}
        Dim ds As DataSet
        If mentry_code = 0 Then
            ds = DataAccessLayer.generic_dataset(MyEnums.DatabaseName.Entries, "sp_get_worksheet_items", mysql_items, mysql_values)
        Else
            ds = DataAccessLayer.generic_dataset(MyEnums.DatabaseName.Entries, "sp_get_worksheet_page", mysql_items, mysql_values)
        End If

        Dim x As New Xtraworksheet
        x.DataSource = ds.Tables(0)
        x.xrcurrency_type.Text = mcurrency_type
        x.xrdeclarant.Text = cbo_cat_declarants.Text & " (" & cbo_cat_declarants.EditValue & ")"
        x.xrimporter.Text = cbo_cat_importers.Text.Trim & " (" & cbo_cat_importers.EditValue & ")"
        x.xrsupplier.Text = cbo_cat_suppliers.Text
        x.xrpaymenttype.Text = cbo_cat_paymentterms.Text
        x.xrvessel.Text = cbo_cat_vessel.Text
        x.xrreference.Text = textreference_number.Text
        x.xrdocument.Text = textdocumentnumber.Text
        x.xrratio.Text = ds.Tables(5).Rows(0).Item("bz_ratio")

        x.xrrotation.Text = textmanifest_reference.EditValue
        x.xrarrivaldate.Text = DtArrival_Date.EditValue
        x.xrxchrate.Text = textexchrate.EditValue
        x.XrContainNo.Text = textcontainer.EditValue
        x.xroriginate.Text = cbo_Cat_countries.EditValue

        ' The two pt labels become visible only when GridView7 holds more than one row; otherwise
        ' they keep their designed visibility.
        If GridView7.RowCount > 1 Then
            x.XrLabelPt.Visible = True
            x.XrLabelPtCode.Visible = True
        End If
        ' The expense summary sub-report is always bound to table 1, and its document is built
        ' before the main preview.
        Dim rsummary As XtraExpenseSummary = x.XrSubreport1.ReportSource
        rsummary.DataSource = ds.Tables(1)
        rsummary.CreateDocument()

        ' When table 2 has no rows, the duties sub-report is hidden rather than printed empty.
        If ds.Tables(2).Rows.Count > 0 Then
            Dim rduties As xtradutiesSummary = x.XrSubreport2.ReportSource
            rduties.DataSource = ds.Tables(2)
            rduties.CreateDocument()
        Else
            x.XrSubreport2.Visible = False
        End If

        ' The revenue-loss sub-report is shown only when table 4 has rows and the first row's
        ' line_total is above zero. For example, a line_total of 0 skips binding and leaves the
        ' sub-report as designed.
        If ds.Tables(4).Rows.Count > 0 Then
            If ds.Tables(4).Rows(0).Item("line_total") > 0 Then
                Dim rrevenueloss As XtraRevenueLoss = x.XrSubreport3.ReportSource
                rrevenueloss.DataSource = ds.Tables(4)
                x.XrSubreport3.Visible = True
                rrevenueloss.CreateDocument()
            End If
        End If

        x.ShowPreview()
    End Sub

    ''' <summary>
    ''' Requires the PRINT_WORKSHEET right and at least one item row, then prints in BZD with entry
    ''' code 0, which selects the full item procedure.
    ''' </summary>
    Private Sub MNUGSTWORKSHEET_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles MNUGSTWORKSHEET.ItemClick
        msecurity_name = "PRINT_WORKSHEET"
        If Not SecuritySystem.check_rights(msecurity_name, main.musergroup, main.permissions_table) Then
            Exit Sub
        End If
        If Me.GridView1.RowCount = 0 Then
            MessageBox.Show("Cannot generate this report.  No items have been added to this declaration", "Missing line items", MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub
        End If
        generate_worksheet("BZD", 0)
    End Sub

    Private Sub cmdcloseheader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcloseheader.Click
        close_form()
    End Sub

    Private Sub btnCloseItemsForms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseItemsForms.Click
        LineItems.HideSliding()
    End Sub
    Private Sub cbocurrency_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbocurrency.EditValueChanged
        ' Finds the currency's source row by the selected key; if nothing matches, the exchange
        ' rate box is left unchanged.
        Dim mview As DataRowView = cbocurrency.Properties.GetDataSourceRowByKeyValue(cbocurrency.EditValue)
        If mview Is Nothing Then Return
        textExchangeRate.Text = mview("exchange_rate")

    End Sub

    ''' <summary>
    ''' Recomputes FOB from cost, additional charges, discount and both exchange rate boxes, and
    ''' mirrors the result into textfobvalue. The save button is tinted here to flag an unsaved cost
    ''' change; the additional and discount handlers below recompute the same way but do not tint
    ''' it.
    ''' </summary>
    Private Sub textitemcost_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles textitemcost.EditValueChanged
        textitemfob.EditValue = utilities.calculate_fob(textitemcost.EditValue, textadditional.EditValue, textdiscount.EditValue, textexchrate.EditValue, Me.textExchangeRate.EditValue)
        textfobvalue.EditValue = textitemfob.EditValue
        btnSaveitem.Appearance.BackColor = Color.LightSalmon
    End Sub

    Private Sub textadditional_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textadditional.EditValueChanged
        textitemfob.EditValue = utilities.calculate_fob(textitemcost.EditValue, textadditional.EditValue, textdiscount.EditValue, textexchrate.EditValue, Me.textExchangeRate.EditValue)
        textfobvalue.EditValue = textitemfob.EditValue
    End Sub

    Private Sub textdiscount_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textdiscount.EditValueChanged
        textitemfob.EditValue = utilities.calculate_fob(textitemcost.EditValue, textadditional.EditValue, textdiscount.EditValue, textexchrate.EditValue, Me.textExchangeRate.EditValue)
        textfobvalue.EditValue = textitemfob.EditValue
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        EntrySearch.HideSliding()
    End Sub

    ''' <summary>
    ''' Hands the current entry's context to frmEntryLines and shows it modally. The Finally block
    ''' removes the owner link and disposes the dialog even if ShowDialog throws.
    ''' </summary>
    Private Sub load_efilers_screen(ByVal entry_format As String)
        Dim efilers As New frmEntryLines
        efilers.textfilter.Text = mfile_filter
        ' Converting through CDbl first lets entry number text with a decimal part, such as
        ' "125.0", become an integer.
        efilers.mentry_number = CInt(CDbl(Me.textentrynumber.Text))
        efilers.mlines = GridView1.RowCount
        efilers.magreement_code = cbo_cat_agreements.EditValue
        efilers.mcountry_code = cbo_Cat_countries.EditValue
        efilers.mcpc = gdefault_cpc
        efilers.mcurrency = cbo_cat_currencies.EditValue
        efilers.mexchange_rate = textExchangeRate.EditValue
        efilers.mexchange_rate = Me.textexchrate.EditValue
        efilers.calling_mode = "ENTRY"
        efilers.mgeneral_procedure = gdefault_procedure
        efilers.mregime = cbo_cat_regimes.EditValue
        efilers.msupplier_code = cbo_cat_suppliers.EditValue
        efilers.mentry_format = entry_format
        Me.AddOwnedForm(efilers)
        Try
            efilers.ShowDialog()
        Finally
            Me.RemoveOwnedForm(efilers)
            efilers.Dispose()
        End Try
    End Sub

    Private Sub BarButtonApplication_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonApplication.ItemClick
        print_container_application(False)
    End Sub

    ''' <summary>
    ''' Before building the container application, three checks are made in order: print rights, at
    ''' least one item, and a non-empty total weight. The total weight is only filled once the
    ''' declaration has been summarized.
    ''' </summary>
    Private Sub print_container_application(ByVal mguarantee As Boolean)
        msecurity_name = "PRINT_CONTAPPL"
        If Not SecuritySystem.check_rights(msecurity_name, main.musergroup, main.permissions_table) Then
            Exit Sub
        End If
        If Me.GridView1.RowCount = 0 Then
            MessageBox.Show("Cannot generate this report.  No items have been added to this declaration", "Missing line items", MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub
        End If
        If texttotalweight.Text.Trim.Length = 0 Then
            MessageBox.Show("Please summarize the declaration before generating the Container Application", "Summarize entry required", MessageBoxButtons.OK, MessageBoxIcon.Information) : Exit Sub

        End If
        Dim mcontainer As XtraContainerApplication = New XtraContainerApplication
        mcontainer.xrvessel.Text = cbo_cat_vessel.Text
        mcontainer.XrLabeldateofarrival.Text = DtArrival_Date.Text
        mcontainer.xrlabelrotno.Text = textmanifest_reference.Text
        mcontainer.XrLabelbol.Text = textdocumentnumber.Text
        mcontainer.XrLabelContainer.Text = textcontainer.Text
        mcontainer.XrLabeldescription.Text = textdescription.Text
        mcontainer.XrLabelconsignment.Text = Me.TextConsignment.Text

        mcontainer.XrImporter.Text = cbo_cat_importers.Text
        mcontainer.XrLabelentrynumber.Text = ""
        mcontainer.xrlabelcifvalue.Text = texttotalcif.EditValue
        mcontainer.XrLabelweight.Text = Me.texttotalweight.EditValue
        mcontainer.xrcompanyname.Text = cbo_cat_importers.Text
        mcontainer.xrcontactinformation.Text = textconsigneeaddress.Text & ", " & vbCrLf & textconsigneescity.Text
        mcontainer.XrLabeldated.Text = ""
        ' With mguarantee True, the guarantee label and text are shown and the text carries the
        ' all-duties total; the menu handler passes False, so these stay hidden.
        If mguarantee Then
            mcontainer.XrLabelguarantee.Visible = True
            mcontainer.XrtextGuarantee.Visible = True
            mcontainer.XrtextGuarantee.Text = TextAllDuties.EditValue
        End If

        mcontainer.ShowPreview()

    End Sub

    Private Sub btnclearsummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclearsummary.Click
        EntrySummary.HideSliding()
    End Sub

    ''' <summary>
    ''' Runs sp_summary_control in DELETE ALL mode for the given entry number against database index
    ''' 4.
    ''' </summary>
    Private Sub delete_entry_bodies(ByVal mentry_number As Long)
        Dim mysql_items As String() = New String(1) {"mentry_no", "moperation_type"}
        Dim mysql_values As String() = New String(1) {mentry_number, "DELETE ALL"}
        DataAccessLayer.generic_updater(4, "sp_summary_control", mysql_items, mysql_values)
        mysql_items = Nothing : mysql_values = Nothing
    End Sub
    ''' <summary>
    ''' Returns whatever dataset the header loader produces in RELOAD mode for this entry and
    ''' sub-entry, with "X" passed as the third argument.
    ''' </summary>
    Private Function reload_entry_headers(ByVal mentry_number As Long, ByVal msubentry As Long) As DataSet
        Dim ds As DataSet = utilities.sp_data_entryheader_loader("RELOAD", mentry_number, "X", msubentry)
        Return ds
    End Function

End Class
