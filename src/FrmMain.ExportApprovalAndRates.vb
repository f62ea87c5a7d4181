' Handles the main entry form's toolbar, button and grid events. These switch which line-item
' columns the grid shows, export an entry's items to delimited text files, approve and close an
' entry, and reload tariff rates for a stock number. Most actions take the form's current entry
' number (mentryNumber) and pass it either to the utilities stored-procedure loaders or to a
' separate form. Approval runs its date and validator checks first, then calls
' approve_selected_entry, close_entry and export_to_txt in that order. Any exception during
' posting is sent through alreno_email and shown in a message box. The two lock checkboxes keep
' each other in opposite states.
Imports System.ComponentModel
Imports System.Deployment.Application
Imports System.Resources
Imports DevExpress
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel


Imports Microsoft
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.VisualBasic.ControlChars
Imports MySql.Data.MySqlClient
Imports System.String
Imports DevExpress.XtraSplashScreen
Imports System.IO


Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each choice only turns its own columns on, so columns shown by earlier choices stay visible
    ''' until "Standard Worksheet" hides them; views therefore build up. The grid must contain a
    ''' column for every field name used here, because ColumnByFieldName returns Nothing for an
    ''' unknown name.
    ''' </summary>
    Private Sub cboGridView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGridView.SelectedIndexChanged

        'normalize the GridView
        GridView1.Columns.ColumnByFieldName("source_entry").Visible = False
        ' The combo's edit value must equal one of these captions exactly; any other value does
        ' nothing beyond hiding source_entry above.
        Select Case cboGridView.EditValue
            Case "Bonded Entry"
                GridView1.Columns.ColumnByFieldName("preceeding_code").Visible = True
                GridView1.Columns.ColumnByFieldName("packing_list").Visible = True
                GridView1.Columns.ColumnByFieldName("source_entry").Visible = True
            Case "Vehicle Data"
                GridView1.Columns.ColumnByFieldName("vin_required").Visible = True
                GridView1.Columns.ColumnByFieldName("vin_number").Visible = True
                ' Giving a DevExpress column a non-negative VisibleIndex also makes it visible, so
                ' this both shows GridColumn199 and fixes its position.
                GridColumn199.VisibleIndex = 6
            Case "Export Entry"
                GridView1.Columns.ColumnByFieldName("social_fee").Visible = True
                GridView1.Columns.ColumnByFieldName("admin_fee").Visible = True
            Case "Duty Exempt"
                GridView1.Columns.ColumnByFieldName("id_rate_exemption").Visible = True

            ' The Column Chooser choice opens the grid's customization window so the user can pick
            ' columns by hand, instead of applying a fixed set.
            Case "Column Chooser"
                GridView1.ShowCustomization()
            Case "Standard Worksheet"
                ' This resets the social fee, admin fee, VIN, exemption and preceding-code
                ' columns. Columns shown by Multi Currency, Tax Rates and Add'l Charges are not
                ' touched here and keep their current visibility.
                GridView1.Columns.ColumnByFieldName("social_fee").Visible = False
                GridView1.Columns.ColumnByFieldName("admin_fee").Visible = False
                GridView1.Columns.ColumnByFieldName("vin_required").Visible = False
                GridView1.Columns.ColumnByFieldName("vin_number").Visible = False
                GridView1.Columns.ColumnByFieldName("id_rate_exemption").Visible = False
                GridView1.Columns.ColumnByFieldName("preceeding_code").Visible = False
            Case "Multi Currency"
                GridView1.Columns.ColumnByFieldName("supplier_fob").Visible = True
                GridView1.Columns.ColumnByFieldName("exchange_rate").Visible = True

            Case "Tax Rates"
                GridView1.Columns.ColumnByFieldName("id_rate").Visible = True
                GridView1.Columns.ColumnByFieldName("rrd_rate").Visible = True
                GridView1.Columns.ColumnByFieldName("excise_rate").Visible = True
                GridView1.Columns.ColumnByFieldName("et_rate").Visible = True
                GridView1.Columns.ColumnByFieldName("gst_rate").Visible = True

            Case "Add'l Charges & Discount"
                GridView1.Columns.ColumnByFieldName("additional_charge").Visible = True
                GridView1.Columns.ColumnByFieldName("discount").Visible = True
                ' Both columns become visible through VisibleIndex and are placed at positions 9
                ' and 10, next to each other.
                Me.GridColumn201.VisibleIndex = 9
                Me.GridColumn202.VisibleIndex = 10

        End Select
        ' Column widths are refitted after the visible set changes. Focus then returns to the grid
        ' so the combo does not keep keyboard focus.
        GridView1.BestFitColumns()
        LineItemGridControl.Focus()


    End Sub
    ' Export  this entry into a csv file 
    Private Sub export_to_csv(ByVal mentry As Integer, ByVal mfilepath As String)
        Dim msheet As String
        Dim linecounter As Integer = 0 ';

        If MessageBox.Show("Export this entry to CSV file?", "Activity Confirmation", MessageBoxButtons.YesNo, _
                          MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        msheet = String.Empty
        linecounter = 0
        Dim mydataset As DataSet
        mydataset = utilities.sp_data_entry_items_loader("EXPORT_ITEMS", mentry, 0, "", 0, "")
        ' The caption line keeps the comma after its last caption. Data lines have their trailing
        ' comma removed below.
        For Each mycolumn As DataColumn In mydataset.Tables(0).Columns
            msheet = msheet & mycolumn.Caption & ","
        Next

        msheet = msheet & vbCrLf

        Dim myRow As DataRow

        ' print the selected columns
        For Each myRow In mydataset.Tables(0).Rows
            Dim mitems = myRow.ItemArray
            Dim mcounter As Integer = 0
            Dim mdata As String
            ' DBNull.ToString gives an empty string, so null fields come out as nothing between
            ' two commas. Commas inside a value become semicolons so the value stays in one
            ' column; no quoting is used.
            Do While mcounter < mitems.Length
                mdata = mitems(mcounter).ToString
                msheet = msheet & mdata.ToString.Replace(",", ";") & ","
                mcounter = mcounter + 1
            Loop
            ' msheet holds the whole file built so far, so cutting its length by one removes only
            ' the comma just added after this row's last value. For example, "...\r\nA,B," becomes
            ' "...\r\nA,B".
            linecounter = msheet.Length
            msheet = msheet.Substring(0, linecounter - 1)
            msheet = msheet & vbCrLf
        Next
        ' WriteAllText creates or overwrites the file. The folder in mfilepath must already exist,
        ' or the call throws.
        IO.File.WriteAllText(mfilepath & "\csv" & mentry.ToString & ".csv", msheet)
        MessageBox.Show("The Data has been exported to " & mfilepath & "\csv" & mentry.ToString & ".csv", "File Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub
    ''' <summary>
    ''' Produces the same rows as export_to_csv but with no caption line, written to
    ''' &lt;path&gt;\CE_&lt;entry&gt;.TXT. For example, entry 1520 with path C:\Exports gives
    ''' C:\Exports\CE_1520.TXT. Approval calls this after closing the entry, so its confirmation
    ''' prompt also appears during approval; answering No there skips only the file, not the
    ''' approval.
    ''' </summary>
    Private Sub export_to_txt(ByVal mentry As Integer, ByVal mfilepath As String)
        Dim msheet As String
        Dim linecounter As Integer = 0 ';
        If MessageBox.Show("Export this entry to a Text file?", "Activity Confirmation", MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        msheet = String.Empty
        linecounter = 0
        Dim mydataset As DataSet
        mydataset = utilities.sp_data_entry_items_loader("EXPORT_ITEMS", mentry, 0, "", 0, "")

        Dim myRow As DataRow

        ' print the selected columns
        For Each myRow In mydataset.Tables(0).Rows
            Dim mitems = myRow.ItemArray
            Dim mcounter As Integer = 0
            Dim mdata As String
            Do While mcounter < mitems.Length
                mdata = mitems(mcounter).ToString
                msheet = msheet & mdata.ToString.Replace(",", ";") & ","
                mcounter = mcounter + 1
            Loop
            linecounter = msheet.Length
            msheet = msheet.Substring(0, linecounter - 1)

            msheet = msheet & vbCrLf
        Next
        IO.File.WriteAllText(mfilepath & "\CE_" & mentry.ToString & ".TXT", msheet)
        MessageBox.Show("The Data has been exported to " & mfilepath & "\CE_" & mentry.ToString & ".TXT", "File Transfer", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub

    ''' <summary>
    ''' Passes the invoice quantity and the caller tag "ENTRY" to the conversion tool. The tool is
    ''' registered as an owned form so it stays above this form, and ShowDialog blocks until it is
    ''' closed.
    ''' </summary>
    Private Sub btnconversiontool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnconversiontool.Click


        'variable declaration
        Dim mconversionForm As New FormConversionTool
        Dim mcaller As String = "ENTRY"
        mconversionForm.mquantity = textinvoicequantity.EditValue
        mconversionForm.mcaller = mcaller

        'display the conversion tool
        Me.AddOwnedForm(mconversionForm)
        mconversionForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Closing is never cancelled here. Editable sessions send UNLOCK for the current entry through
    ''' the loader, while read-only sessions skip that call.
    ''' </summary>
    Private Sub FrmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If mread_only = True Then
            'do nothing
        Else
            utilities.sp_data_entry_items_loader("UNLOCK", mentryNumber, 0, "", 0, "")
        End If

    End Sub

    ''' <summary>
    ''' The two lock boxes are kept opposite each other. Setting the other box raises its handler,
    ''' which assigns this box the value it already holds, so no further change event fires and the
    ''' chain stops after one round.
    ''' </summary>
    Private Sub chkLockItemPg_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLockItemPg.CheckStateChanged
        If chkLockItemPg.Checked = False Then
            chkLockHeader.Checked = True
        Else
            chkLockHeader.Checked = False
        End If

    End Sub

    Private Sub chkLockHeader_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLockHeader.CheckedChanged
        If chkLockHeader.Checked = False Then
            chkLockItemPg.Checked = True
        Else
            chkLockItemPg.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order: approval right, drop-off date against the status dates,
    ''' validator, paid on or after assessment, delivered on or after paid, the confirmation prompt,
    ''' and finally the clearing date on or after assessment. Any failed check exits before anything
    ''' is posted.
    ''' </summary>
    Private Sub btnentryapproval_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnentryapproval.Click


        'verify if the user has approval rights
        Dim mcommand_text As String
        Dim p_Param_name() As String
        Dim p_Param_value() As String
        If check_rights("APPROVE_ENTRY", musergroup, permissions_table) = False Then
            Exit Sub
        End If

        'check if the date entered coronides with the approval date
        Dim mapprovaldate As Date
        Dim mdata_set As DataSet
        Dim mdatabase_date As Date

        mcommand_text = "select actual_dropoff from data_entryheader where entry_no = " & mentryNumber

        ReDim p_Param_name(0)
        p_Param_name(0) = "mentryNumber"

        ReDim p_Param_value(0)
        p_Param_value(0) = mentryNumber

        mdata_set = generic_dataset(CommandType.Text, mcommand_text, p_Param_name, p_Param_value)

        'erase the parameters
        p_Param_name = Nothing
        p_Param_value = Nothing

        ' The entry must have a header row with a non-null actual_dropoff, or this conversion
        ' throws. This line sits outside the Try below, so such an error is not emailed.
        mdatabase_date = mdata_set.Tables(0).Rows(0)("actual_dropoff")
        'verify if the entry date corresponds with the staus date
        If mdatabase_date > datepaid.EditValue Or mdatabase_date > dateassessment.EditValue Or mdatabase_date > _
        datedelivered.EditValue Then
            MessageBox.Show("Dates provided do not correspond with the Date submitted.", "Assessment information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Verify that the provided information is valid

        If DxAssessmentValidator.Validate = False Then
            MessageBox.Show("Please enter the required Assessment information and retry the Posting.", "Assessment information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        'lets check if the payment dates was dated before assessment date
        If datepaid.EditValue < dateassessment.EditValue Then
            MessageBox.Show("Please enter a valid payment date and retry the Posting", "Assessment information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If datedelivered.EditValue < datepaid.EditValue Then
            MessageBox.Show("Please enter a valid delivery date and retry the Posting", "Assessment information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If MessageBox.Show("Please confirm that you want to Post / Approve this entry?", "Entry Approval", MessageBoxButtons.YesNo, _
                         MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ' This check runs after the user has already confirmed, so a bad clearing date sends them
        ' back after confirmation, with focus placed on the date field.
        If datelimit.EditValue < dateassessment.EditValue Then
            MessageBox.Show("Please enter a valid Clearing date and retry the Posting", "Assessment information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            datelimit.Focus()
            Exit Sub
        End If
        Dim msystem_message As String

        ' lets approve this entry
        Try

            'this will udpdate the custom column in the header table 
            'first method will post by entry aka selection by + their own sequence, method two is a global sequence with no regards to packing lists
            If mentrytype = "FROM BOND" Then
                ' The two calls differ only in the first argument. Every date except datelimit is
                ' passed as text through convert_date_to_string, while datelimit is passed as its
                ' raw edit value.
                approve_selected_entry("SELECTION", mentryNumber, textentrycode.EditValue, textassessmentnumber.EditValue, convert_date_to_string(dateassessment.EditValue), musername, convert_date_to_string(datepaid.EditValue), convert_date_to_string(datedelivered.EditValue), lookupwarehouse.EditValue, mentrytype, datelimit.EditValue)
            Else
                approve_selected_entry("ISSUE_NUMBER", mentryNumber, textentrycode.EditValue, textassessmentnumber.EditValue, convert_date_to_string(dateassessment.EditValue), musername, convert_date_to_string(datepaid.EditValue), convert_date_to_string(datedelivered.EditValue), lookupwarehouse.EditValue, mentrytype, datelimit.EditValue)
            End If
            'post the entry
            msystem_message = close_entry(mentryNumber)

            ' The approve button is disabled after any posting that reaches this point, whether or
            ' not close_entry reported the declaration as closed.
            btnentryapproval.Enabled = False
            'this needs to be provided to the user to get some closure. 
            If msystem_message = "Declaration has been closed" Then
                BtnSave.Enabled = False
                textstatus.Text = "CLOSED"
            End If
            ' The export runs inside the Try. A failure here, such as a missing export folder, is
            ' reported as an approval error even though approve_selected_entry and close_entry
            ' have already run.
            export_to_txt(mentryNumber, gexport_path)

            MessageBox.Show("Entry No. " & mentryNumber & " Part  " & mselected_entry_code & " has been Posted" & Environment.NewLine & Environment.NewLine & _
msystem_message, "Posting of Entries", MessageBoxButtons.OK, MessageBoxIcon.Information)

            'set the navigator correctly.
            BtnSave.Enabled = False

            'lets abandon the process halt this entire process and log it for administration
        Catch
            ' Err.Description holds the caught exception's message. The text, with the user and
            ' customer database, is stored in merror_message and passed to alreno_email with
            ' gsupport_email and the database name in the subject.
            merror_message = Err.Description & "Error occurred while approving Entry.  Process attempted by :" & musername & "/" & gdb_customer & "."
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while approving entry.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Approving Entry.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try


    End Sub

    Private Sub btnVerifyToBond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerifyToBond.Click

        ' Show is non-modal, so the verification form runs alongside this one. It is given the
        ' entry number and the selected part code as they stand at click time.
        Dim mentry_status As New FormVerifyPartEntry

        mentry_status.mentry_number = mentryNumber
        mentry_status.mpartentry = mselected_entry_code
        mentry_status.Show()


    End Sub


    Private Sub btnPivotCost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPivotCost.Click

        'lets analyze the entry 
        'by customs specified legacy lines

        'lets analyze by cost criterion
        Dim mcostanalysis As New FormCostDetail
        mcostanalysis.mentry_no = mentryNumber
        mcostanalysis.Show()

    End Sub
    Private Sub barerrorchecker_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barerrorchecker.ItemClick
        ' Non-modal; each click opens another checker window for the current entry.
        Dim mverification As New FormErrorChecker
        mverification.mentrynumber = mentryNumber
        mverification.Show()
    End Sub
    Private Sub LineItemGridControl_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LineItemGridControl.DoubleClick
        Dim drv As DataRow

        ' With no rows there is no focused data row, so GetDataRow would have nothing to return.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        ' The detail grid is cleared before load_selected_item fills it for the chosen line.
        GridControl2.DataSource = Nothing

        drv = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        ' The value goes through CDbl first so text such as "12.0" converts. CInt then rounds half
        ' to even, so 7.5 becomes 8 and 6.5 becomes 6.
        mrecord_number = CInt(CDbl(drv("record_number")))
        mline_number = drv("line_number")
        load_selected_item(mrecord_number, mline_number, textentrynumber.EditValue)
    End Sub
    ''' <summary>
    ''' Looks up the tariff for the stock number in textstocknumber under the agreement in
    ''' cboagreementB and reads its rates into locals. Only the TO_SCREEN operation copies them onto
    ''' the form and recomputes the social and admin fee codes.
    ''' </summary>
    Private Sub reset_rates(ByVal moperation As String, ByVal mstock_number As String, ByVal mrecord_number As Integer)
        Dim mdata_set As DataSet

        ' Lets do a generic search for the Tariff code to populate the rest of the fields
        mdata_set = utilities.sp_cat_tariff_book("STOCK_NUMBER", cboagreementB.EditValue, "", "", "", "", "", "", "", "", "", textstocknumber.EditValue, "")

        Dim mtariff_no As String = ""
        Dim mdescription As String = ""
        Dim msupplement1 As String = ""
        Dim msupplement2 As String = ""
        Dim mrptunit As String = ""
        Dim mid_rate As Decimal = 0.0
        Dim mcalculation_mode As String = ""
        Dim mgst_rate As Decimal = 0.0
        Dim met_rate As Decimal = 0.0
        Dim mexcise_rate As Decimal = 0.0
        Dim mexcise_divisor As Integer = 0
        Dim mexcise_symbol As String = ""
        Dim mrrdrate_id As Integer = 0
        Dim mrrd_base As String = ""
        Dim mrrd_unit As Decimal = 0.0
        Dim mrrd_rate As Decimal = 0.0

        Dim mex_rate As Decimal = 0.0

        Dim msocial_fee_code As String
        Dim mTariffno As String = ""
        Dim mdefaultSocialfee As String
        Dim madmindefaultfee As String


        Dim mrowx As DataRow
        ' Only the first matching tariff row is used; with none, the rates are left as they are.
        If mdata_set.Tables(0).Rows.Count = 0 Then Exit Sub
        mrowx = mdata_set.Tables(0).Rows(0)
        mtariff_no = mrowx("tariff_no").ToString
        mdescription = mrowx("description").ToString
        msupplement1 = mrowx("supplementary1").ToString
        msupplement2 = mrowx("supplementary2").ToString
        mrptunit = mrowx("rpt_unit").ToString
        ' Each value is read as text and converted to Decimal or Integer using the current
        ' culture. A null numeric column is skipped and keeps its zero default.
        If Not IsDBNull(mrowx("id_rate")) Then mid_rate = mrowx("id_rate").ToString
        mcalculation_mode = mrowx("calculation_mode").ToString
        If Not IsDBNull(mrowx("gst_rate")) Then mgst_rate = mrowx("gst_rate").ToString
        If Not IsDBNull(mrowx("et_rate")) Then met_rate = mrowx("et_rate").ToString
        If Not IsDBNull(mrowx("excise_rate")) Then mexcise_rate = mrowx("excise_rate").ToString
        If Not IsDBNull(mrowx("ex_rate")) Then mex_rate = mrowx("ex_rate").ToString
        If Not IsDBNull(mrowx("excise_divisor")) Then mexcise_divisor = mrowx("excise_divisor").ToString
        mexcise_symbol = mrowx("excise_symbol").ToString
        If Not IsDBNull(mrowx("rrdrate_id")) Then mrrdrate_id = mrowx("rrdrate_id").ToString
        mrrd_base = mrowx("rrd_base").ToString
        If Not IsDBNull(mrowx("rrd_units")) Then mrrd_unit = mrowx("rrd_units").ToString
        If Not IsDBNull(mrowx("rrd_rate")) Then mrrd_rate = mrowx("rrd_rate").ToString

        If moperation = "TO_SCREEN" Then

            Dim mrow As DataRow

            mrow = mdata_set.Tables(0).Rows(0)
            texttariffnumber.Text = mtariff_no
            texttariffdescription.Text = mdescription
            textrptunits.Text = mrptunit
            textidrate.Text = mid_rate
            textcalculationMode.Text = mcalculation_mode
            textgstrate.Text = mgst_rate
            textetrate.Text = met_rate
            lookupexcisetax.EditValue = mexcise_rate
            textexrate.EditValue = mex_rate
            textexcise_divisor.EditValue = mexcise_divisor
            textex_symbol.EditValue = mexcise_symbol
            lookuprrdtax.EditValue = mrrdrate_id
            textrrdcalculationMode.Text = mrrd_base
            textunit.EditValue = mrrd_unit
            textrrdrate.EditValue = mrrd_rate
            textsuppl_weight_unit.Text = msupplement1
            textsupplDescription.Text = msupplement2

            ' when we apply this methodolgy then we neeed to know that we need to change the tariff 
            Dim mrow1 As DataRow 'used in the function call related to the bond rate

            Dim mcpc As String = textcpc.Text
            Dim mregime As String = textregime.Text
            ' texttariffnumber was just filled from the lookup, so the fee-code match below uses
            ' the looked-up tariff.
            mTariffno = texttariffnumber.Text 'this is updated when the tariff number is modified by the user at click on 

            ' The defaults come from the regime/CPC table, and mextended_table can then override
            ' them for this exact regime, CPC and tariff. Neither loop stops at a match, so the
            ' last matching row wins; for example, two matching SOCIAL rows give the second row's
            ' code.
            msocial_fee_code = get_default_social_fee_code(mregime, mcpc, mregime_cpc_table)

            madmindefaultfee = get_default_admin_fee_code(mregime, mcpc, mregime_cpc_table)

            For Each mrow1 In mextended_table.Rows
                If mregime = mrow1("regime_code") And mcpc = mrow1("cpc_code") And mTariffno = mrow1("tariff_code") And mrow1("code_type") = "SOCIAL" Then
                    msocial_fee_code = mrow1("social_code")
                End If
            Next
            For Each mrow1 In mextended_table.Rows
                If mregime = mrow1("regime_code") And mcpc = mrow1("cpc_code") And mTariffno = mrow1("tariff_code") And mrow1("code_type") = "ADMIN" Then
                    ' ADMIN rows keep their code in the social_code column too; code_type is what
                    ' separates them.
                    madmindefaultfee = mrow1("social_code")
                End If
            Next

            textsocialfeecode.Text = msocial_fee_code
            textadminfeecode.Text = madmindefaultfee

        End If

    End Sub
    Private Sub BarConsolidated_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarConsolidated.ItemClick

        ' Both fields are set before new_entry runs, so they already hold the consolidated type
        ' when the new entry is created.
        mentrytype = "CONSOLIDATED"
        msecurity_name = "CREATE_CONSOLIDATE"
        new_entry(mentrytype)


    End Sub

    Private Sub BarInvoiceSequence_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarInvoiceSequence.ItemClick

        Dim mXtraInvoiceSequence As New xtraInvoiceSequence

        ' The invoice sequence report previews the entry's rows from the SELECTION loader
        ' operation.
        mXtraInvoiceSequence.DataSource = utilities.sp_data_entry_items_loader("SELECTION", mentryNumber, 0, "", 0, "")
        mXtraInvoiceSequence.ShowPreviewDialog()

    End Sub
    Private Sub BarWSheetSummary_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarWSheetSummary.ItemClick

        Dim mXtraWorksheetSummary As New XtraWorksheetSummary

        ' The worksheet summary report is fed by the loader's SUMMARIZE operation for the current
        ' entry.
        mXtraWorksheetSummary.DataSource = utilities.sp_data_entry_items_loader("SUMMARIZE", mentryNumber, 0, "", 0, "")
        mXtraWorksheetSummary.ShowPreviewDialog()

    End Sub

    Private Sub BarResetRates_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarResetRates.ItemClick

        ' The wait dialog stays up while the rates refresh. Finally closes it even if
        ' refresh_tax_rates throws, and the exception still leaves this handler.
        Dim d_wait As New DevExpress.Utils.WaitDialogForm(gprograme_name)
        d_wait.SetCaption("Assigning tax rates for classified items . . .")
        Try
            utilities.refresh_tax_rates(mentryNumber, True)
        Finally
            d_wait.Close()
        End Try
    End Sub

    Private Sub bbtnGenericFromExcel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles bbtnGenericFromExcel.ItemClick


    End Sub


End Class
