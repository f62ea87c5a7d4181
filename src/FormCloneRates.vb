' Lets the user clone tariff rates from one region to another, with both regions chosen in two
' lookups bound to the same startup query table. The clone button confirms, checks that both
' regions are chosen and differ, and closes the form only when the call succeeds.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports System.Drawing
Public Class FormCloneRates
    ''' <summary>
    ''' Holds the last failure text, which the catch block rebuilds and e-mails to support.
    ''' </summary>
    Dim merror_message As String = ""
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub FormCloneRates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both lookups are bound to the first table of this one result, so they offer the same
        ' list.
        Dim dsTemp As DataSet = sp_cat_tariff_book("CLONE_STARTUP", "", "", "", "", "", "", "", "", "", "", "", "")
        With cbosource.Properties
            .DataSource = dsTemp.Tables(0) 'Region Code
            .DisplayMember = "description"
            .ValueMember = "code"
            .NullText = "Agreement Type"
        End With

        With cbodestination.Properties
            .DataSource = dsTemp.Tables(0) 'Region Code
            .DisplayMember = "description"
            .ValueMember = "code"
            .NullText = "Agreement Type"
        End With
    End Sub

    Private Sub btnclone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclone.Click
        Dim dsTemp As DataSet
        If MessageBox.Show("Please confirm that you want to Clone the selected Region.", "Clone Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' An empty display text means no selection, and this check runs after the confirmation
        ' prompt.
        If cbodestination.Text = "" Or cbosource.Text = "" Then
            MessageBox.Show("Please select the Source Region and the Destination Region.", "Missing / Invalid information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Compares the bound codes, not the displayed descriptions.
        If cbodestination.EditValue = cbosource.EditValue Then
            MessageBox.Show("The Source / Destination Regions cannot be the same.", "Missing / Invalid information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Try
            ' The destination code goes before the source code, and if this call throws, the form
            ' stays open.
            dsTemp = sp_cat_tariff_book("CLONE", CStr(cbodestination.EditValue), CStr(cbosource.EditValue), "", "", "", "", "", "", "", "", "", "")
            Me.Close()
        Catch
            ' The message records the user and the customer database along with the error
            ' description.
            merror_message = Err.Description & "Error occurred while Cloning Tax Rates.  Process attempted by :" & musername & "/" & gdb_customer & "."
            utilities.alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while Cloning Tax Rates.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving Cloning Tax Rates.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
End Class
