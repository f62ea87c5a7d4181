''' <summary>
''' Collects an invoice number; once the validation provider passes, it hands the number to the
''' owning purchase-orders form to attach items, then returns OK.
''' </summary>
Public Class FormGetInvoice

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        Me.Close()
    End Sub

    Private Sub btncontinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncontinue.Click
        If Not DxValidationProvider1.Validate Then
            MessageBox.Show("Please provide the missing invoice number.", _
                "Invalid / Missing Invoice number", _
                MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim lfrm As FormPurchaseOrders
        ' The owner must be a FormPurchaseOrders, or CType throws here.
        lfrm = CType(Me.Owner, FormPurchaseOrders)
        ' Regime, CPC and procedure come from global defaults rather than this dialog.
        lfrm.attach_items_to_entry(textinvoicenumber.Text, gdefault_regime, gdefault_cpc, gdefault_procedure, "")
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
