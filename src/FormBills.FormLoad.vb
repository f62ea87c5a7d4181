' On load, reads a logo into mcompany_logo, builds the billing controls, then sets textinvoice to
' zero.
Partial Public Class FormBills
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub FormBills_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mcompany_logo = utilities.read_logo("XXX")
        load_billing_controls()
        ' Runs after load_billing_controls, so the zero is set once those controls are built.
        Me.textinvoice.EditValue = 0
    End Sub
End Class
