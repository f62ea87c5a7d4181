Public Class formtaxrate
    ' The caller fills texthsnumber and GridControl1 (the tariff's rates from view_tax_rates) before showing the form.

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

End Class
