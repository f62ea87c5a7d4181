' Applies bulk corrections to the line items of the entry held in mentry_number: invoice details
' over a line range, splitting the entry by group range, and resetting package counts, reporting
' units, entry codes, country, social fee and admin fee codes. Each handler checks its inputs,
' asks the user to confirm, then writes through the utilities stored-procedure wrappers, the
' DataAccessLayer helpers or a direct MySQL command limited to the entry. Most handlers set
' mregroup_required, and the package and reporting-unit resets also set mchange to "packages",
' leaving flags on the form for other code to read. Splitting is two-step: btnnewsplit loads
' defaults and enables btnsplitentry, which performs the split.
Partial Public Class frmWeightAdjuster
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Reset Invoice information"
    ''' <summary>
    ''' Runs the validation provider, then the line range, then the page if one is requested, and
    ''' only after all pass and the user confirms does it call sp_reset_entry_invoices.
    ''' </summary>
    Private Sub btnrenumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrenumber.Click

        Dim minvoice As String
        ' Default mode; it is replaced by "UPDATE_PAGE" only when the page checkbox is ticked, so
        ' the stored procedure decides what to change from this string.
        minvoice = "UPDATE_INVOICE"
        Dim ponumber As String
        ponumber = ""

        If DxValidateInvoices.Validate = False Then
            MessageBox.Show("Please correct the highlighted errors and retry.", "Invalid Transactions", _
                                  MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Compares the editor values late-bound; a start of 5 with an end of 3 is rejected, while
        ' equal values pass as a one-line range.
        If textstarting.EditValue > textending.EditValue Then
            MessageBox.Show("Invalid Line Number range.  Please correct and retry", _
                            "Invalid Range", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        'now check page if required
        If checkupdatepage.Checked = True Then
            ' The page number is checked only when a page update is requested, so 0 or a negative
            ' page blocks only that mode.
            If textpage.EditValue < 1 Then
                MessageBox.Show("Invalid Page Number.  Please correct and retry", "Invalid Page #", _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            minvoice = "UPDATE_PAGE"
        End If

        If MessageBox.Show("Please confirm that you want to update the invoice information", _
                     "Confirm selected transaction", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If
        ' A blank or whitespace-only PO number is sent as the literal "NONE", so the procedure
        ' always receives a value; otherwise the untrimmed EditValue is passed.
        If textponumber.Text.Trim.Length = 0 Then
            ponumber = "NONE"
        Else
            ponumber = textponumber.EditValue
        End If

        ' The page value is passed in both modes, and the line range limits which lines of this
        ' entry are changed.
        utilities.sp_reset_entry_invoices(minvoice, textinvoice.EditValue, ponumber, dateInvoice.EditValue, _
                                          textpage.EditValue, textstarting.EditValue, textending.EditValue, _
                                          mentry_number, 0)

        If checktariff.Checked = True Then
        End If

        MessageBox.Show("Invoice information has been updated in the Entry", "Update invoice Info.", _
                      MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Set only after the call returns, so a failing procedure call leaves the flag unchanged.
        mregroup_required = True
    End Sub
#End Region

#Region "Split Entry"
    ''' <summary>
    ''' First step of a split: the STARTUP call prefills the group range and entry code for this
    ''' entry and enables the button that performs the split. Rows(0) assumes the procedure returns
    ''' at least one row; an empty result throws before the button is enabled.
    ''' </summary>
    Private Sub btnnewsplit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnewsplit.Click
        Dim dset As DataSet
        dset = utilities.sp_entry_splits("STARTUP", mentry_number, 0, 0, 0)
        Dim drow As DataRow
        drow = dset.Tables(0).Rows(0)
        textstartinggroup.EditValue = drow("first_group")
        textendinggroup.EditValue = drow("last_group")
        textentrycode.EditValue = drow("entry_code")
        drow = Nothing
        textstartinggroup.Focus()
        btnsplitentry.Enabled = True
        mregroup_required = True
    End Sub

    Private Sub btnsplitentry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsplitentry.Click
        Dim dset As DataSet
        ' A reversed group range is rejected before the user is asked to confirm.
        If textstartinggroup.EditValue > textendinggroup.EditValue Then
            MessageBox.Show("Invalid Line Number Range. Please correct and retry.", "Invalid Line Numbers", _
                            MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub
        End If
        If MessageBox.Show("Please confirm that you want to Split this entry as indicated.", _
                           "Process Confirmation.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If
        ' Any exception from the MODIFY call is shown with Err.Description, and btnsplitentry then
        ' stays enabled so the split can be retried.
        Try
            dset = utilities.sp_entry_splits("MODIFY", mentry_number, textentrycode.EditValue, _
                                             textstartinggroup.EditValue, textendinggroup.EditValue)
            ' Disabled after success so the same split cannot be sent twice without reloading the
            ' defaults through btnnewsplit.
            btnsplitentry.Enabled = False
            MessageBox.Show("Entry has been Split as requested.", "Process Completed", _
                            MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch
            MessageBox.Show(Err.Description, "Unable to complete Process", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
        ' Set after the Try block, so it is raised whether or not the split succeeded.
        mregroup_required = True
    End Sub
#End Region

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

#Region "QTY AND Package Numbers"
    ''' <summary>
    ''' Sets packages to 0 on every item of the entry with one statement, then closes the form.
    ''' </summary>
    Private Sub btnZeroPkgs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZeroPkgs.Click
        If MessageBox.Show("Please confirm that you want to reset all package quantities to Zero.", _
                   "Process Confirmation.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If

        Dim mcommand As String
        mcommand = "update data_entry_items set packages = 0 " & _
                   " where entry_no = @mentry_no"

        Dim wait As New DevExpress.Utils.WaitDialogForm(main.gprograme_name)
        wait.SetCaption("Reseting packages to zero . . .")

        Dim mconnection As New MySql.Data.MySqlClient.MySqlConnection(utilities.get_connection_string)
        Try
            mconnection.Open()
            Dim mysql_command As New MySql.Data.MySqlClient.MySqlDataAdapter
            ' The data adapter only carries the command here; ExecuteNonQuery runs the update
            ' directly and no data is filled.
            mysql_command.SelectCommand = mconnection.CreateCommand()
            mysql_command.SelectCommand.CommandText = mcommand
            mysql_command.SelectCommand.CommandType = CommandType.Text
            mysql_command.SelectCommand.Parameters.AddWithValue("@mentry_no", mentry_number)
            mysql_command.SelectCommand.ExecuteNonQuery()
        Finally
            mconnection.Close()
            wait.Close()
        End Try

        mregroup_required = True
        ' Tells other code that package values changed, in addition to the regroup flag.
        mchange = "packages"
        MessageBox.Show("Packages have been set to zero", "Package Adjustment", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same flow as the zero reset, but each row copies its own quantity column, so an item with
    ''' quantity 12 gets 12 packages.
    ''' </summary>
    Private Sub btnPackageQty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPackageQty.Click
        If MessageBox.Show("Please confirm that you want to reset all package quantities to equal the invoiced quantities.", _
                   "Process Confirmation.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If

        Dim mcommand As String
        mcommand = "update data_entry_items set packages = quantity " & _
                   " where entry_no = @mentry_no"

        Dim wait As New DevExpress.Utils.WaitDialogForm(main.gprograme_name)
        wait.SetCaption("Reseting packages to equal invoice quantity . . .")

        Dim mconnection As New MySql.Data.MySqlClient.MySqlConnection(utilities.get_connection_string)
        Try
            mconnection.Open()
            Dim mysql_command As New MySql.Data.MySqlClient.MySqlDataAdapter
            mysql_command.SelectCommand = mconnection.CreateCommand()
            mysql_command.SelectCommand.CommandText = mcommand
            mysql_command.SelectCommand.CommandType = CommandType.Text
            mysql_command.SelectCommand.Parameters.AddWithValue("@mentry_no", mentry_number)
            mysql_command.SelectCommand.ExecuteNonQuery()
        Finally
            mconnection.Close()
            wait.Close()
        End Try

        mregroup_required = True
        mchange = "packages"
        MessageBox.Show("Packages have been set to equal invoice quantity", "Package Adjustment", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub
#End Region

#Region "Reset Reporting Unit and codes"
    ''' <summary>
    ''' Looks up each distinct tariff of the entry with its reporting unit from cat_tariff_book,
    ''' then calls reset_tariff once per pair.
    ''' </summary>
    Private Sub btnresetrpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnresetrpt.Click

        If MessageBox.Show("Please confirm that you want to reset the Reporting Units (based on Tariff)", _
                   "Process Confirmation.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If
        Dim mtariff_no, mrpt_unit, msql_data As String
        mtariff_no = ""
        mrpt_unit = ""
        ' The inner join drops items whose tariff is not in cat_tariff_book, so those items keep
        ' their current rpt_unit.
        msql_data = "select i.tariff_no, t.rpt_unit from data_entry_items i, cat_tariff_book t where entry_no = @mentry_number "
        ' Grouping gives one row per tariff and unit; an entry with 3 lines on tariff A and 2 on
        ' tariff B yields two rows and two updates.
        msql_data += " and i.tariff_no = t.tariff_no  group by i.tariff_no, t.rpt_unit order by i.tariff_no;"
        Dim wait As New DevExpress.Utils.WaitDialogForm(main.gprograme_name)

        wait.SetCaption("Reseting Reporting Units on Line Items.")
        Dim msqlfields() As String
        msqlfields = New String() {"@mentry_number"}
        Dim msqlcriteria() As String
        ' mentry_number is placed in a string array, so it is converted to text for the parameter.
        msqlcriteria = New String() {mentry_number}

        Dim dset As DataTable = DataAccessLayer.generic_selecter(1, msql_data, msqlfields, msqlcriteria)
        Dim drow1 As DataRow
        For Each drow1 In dset.Rows
            mtariff_no = drow1("tariff_no")
            mrpt_unit = drow1("rpt_unit")
            reset_tariff(mrpt_unit, mentry_number, mtariff_no)
        Next
        wait.Close()
        mregroup_required = True
        ' Reuses the "packages" change marker for reporting-unit changes.
        mchange = "packages"

        MessageBox.Show("Reporting Units have been Reset.", "Reporting Unit Reset", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Writes one reporting unit onto every item of the entry that has the given tariff.
    ''' </summary>
    Private Sub reset_tariff(ByVal mrpt_unit As String, ByVal mentry_number As Integer, ByVal mtariff_no As String)
        Dim msql_data As String
        msql_data = "update data_entry_items set rpt_unit = @mrpt_unit where entry_no = @mentry_number and tariff_no = @mtariff_no"
        Dim msql_fields() As String = {"mrpt_unit", "mentry_number", "mtariff_no"}
        Dim msql_values() As String = {mrpt_unit, mentry_number, mtariff_no}
        DataAccessLayer.generic_dataset(CommandType.Text, msql_data, msql_fields, msql_values)
    End Sub
    ''' <summary>
    ''' Sets entry_code to 1 on all items of the entry; unlike the package resets it sets only
    ''' mregroup_required and not mchange.
    ''' </summary>
    Private Sub BtnResetCodes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetCodes.Click
        If MessageBox.Show("Please confirm that you want to reset all Entry Codes to 1.", _
                  "Process Confirmation.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If

        Dim mcommand As String
        mcommand = "update data_entry_items set entry_code = 1 " & _
                   " where entry_no = @mentry_no"

        Dim wait As New DevExpress.Utils.WaitDialogForm(main.gprograme_name)
        wait.SetCaption("Reseting Entry Code to 1 . . .")

        ' Same open, execute and Finally-close pattern as the package resets.
        Dim mconnection As New MySql.Data.MySqlClient.MySqlConnection(utilities.get_connection_string)
        Try
            mconnection.Open()
            Dim mysql_command As New MySql.Data.MySqlClient.MySqlDataAdapter
            mysql_command.SelectCommand = mconnection.CreateCommand()
            mysql_command.SelectCommand.CommandText = mcommand
            mysql_command.SelectCommand.CommandType = CommandType.Text
            mysql_command.SelectCommand.Parameters.AddWithValue("@mentry_no", mentry_number)
            mysql_command.SelectCommand.ExecuteNonQuery()
        Finally
            mconnection.Close()
            wait.Close()
        End Try

        mregroup_required = True

        MessageBox.Show("Entry Codes have all been set to 1", "Entry Code Adjustment", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub

#End Region

#Region "Reset Country Of origin code"
    ''' <summary>
    ''' Updates the country code only for lines inside the inclusive range of this entry, and asks
    ''' for confirmation first.
    ''' </summary>
    Private Sub btncountry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncountry.Click
        If MessageBox.Show("Please confirm that you want to reset the Country code", "Reset Country", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If
        Dim msql_data As String
        msql_data = "update data_entry_items set country_code = @mcountry_code where line_number >= @mstarting and line_number <= @mending "
        msql_data += " and entry_no = @mentry_number"
        Dim msql_field() As String = {"mcountry_code", "@mstarting", "@mending", "@mentry_number"}
        ' Values are matched to the field names by position, so both arrays must keep the same
        ' order.
        Dim msql_data1() As String = {cbo_Cat_countries.EditValue, textstartingnumber.EditValue, textendingnumber.EditValue, mentry_number}
        DataAccessLayer.generic_dataset(CommandType.Text, msql_data, msql_field, msql_data1)
        ' Unlike the other resets this handler sets no regroup or change flag before closing the
        ' form.
        MessageBox.Show("The Country code has been reset as Indicated.", "Country Code", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub
#End Region

#Region "Reset Social Fee Code"
    ''' <summary>
    ''' Requires a selection from the lookup before anything is written, then applies the chosen
    ''' code to every item of the entry.
    ''' </summary>
    Private Sub btnresetsocial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnresetsocial.Click
        If lookupsocialfee.Text = "" Then
            MessageBox.Show("Please select an option from the drop down list.", "Missing Social Fee Code", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If MessageBox.Show("Please Confirm that you want to perform this operation", _
                     "Update Codes", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If
        Dim msql_data As String
        msql_data = "update data_entry_items set social_fee_code = @mcode where entry_no = @mentry_number"
        Dim msql_fields() As String = {"mcode", "@mentry_number"}
        Dim mdata_values() As String = {lookupsocialfee.EditValue, mentry_number}
        DataAccessLayer.generic_dataset(CommandType.Text, msql_data, msql_fields, mdata_values)
        ' The form stays open afterward and no flags are set, so several codes can be applied in
        ' one session.
        MessageBox.Show("The Social code has been reset as Indicated.", "Social Fee Code", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region

#Region "Reset and update Admin Fee Codes"
    ''' <summary>
    ''' Same flow as the social fee reset, applied to admin_fee_code on every item of the entry.
    ''' </summary>
    Private Sub btnresetadmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnresetadmin.Click
        If Lookupadminfee.Text = "" Then
            MessageBox.Show("Please select an option from the drop down list.", "Missing Admin Fee Code", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If MessageBox.Show("Please Confirm that you want to perform this operation", _
                     "Update Codes", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If

        Dim msql_data As String
        msql_data = "update data_entry_items set admin_fee_code = @mcode where entry_no = @mentry_number"
        Dim msql_fields() As String = {"mcode", "@mentry_number"}
        Dim mdata_values() As String = {Lookupadminfee.EditValue, mentry_number}
        ' Parameter values follow the field-name order, the code first and the entry number
        ' second.
        DataAccessLayer.generic_dataset(CommandType.Text, msql_data, msql_fields, mdata_values)
        MessageBox.Show("The Admin code has been reset as Indicated.", "Admin Fee Code", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
#End Region

End Class
