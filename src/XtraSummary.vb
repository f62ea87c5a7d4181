''' <summary>
''' Just before each of the four labels prints, its text is set from the current data row: the
''' transaction type and the row's average, maximum and minimum values. Each handler reads its own
''' column, so all four labels show the row the report is on when they print.
''' </summary>
Public Class XtraSummary

    Private Sub xrwording_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrwording.BeforePrint
        Me.xrwording.Text = CStr(Me.GetCurrentColumnValue("trans_type"))
    End Sub

    ''' <summary>
    ''' CStr applies no format string, so these numbers print in the current culture's default
    ''' number form.
    ''' </summary>
    Private Sub xraverage_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xraverage.BeforePrint
        Me.xraverage.Text = CStr(Me.GetCurrentColumnValue("average_rec"))
    End Sub

    Private Sub xrmaximum_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrmaximum.BeforePrint
        Me.xrmaximum.Text = CStr(Me.GetCurrentColumnValue("maximum_rec"))
    End Sub

    Private Sub xrminimum_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrminimum.BeforePrint
        Me.xrminimum.Text = CStr(Me.GetCurrentColumnValue("minimum_rec"))
    End Sub

End Class
