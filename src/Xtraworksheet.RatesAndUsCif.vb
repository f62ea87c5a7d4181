' Formats the current row's excise, et and gst rates as label text, and converts each row's
' cif_value by dividing by 2.0175, adding the result to a running total that another label prints.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Partial Public Class Xtraworksheet
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Sum of the rounded values shown by XrLabel86; it is only ever added to, never reset here.
    ''' </summary>
    Dim mtotal_us_cif As Decimal

    Private Sub XrLabel79_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel79.BeforePrint
        If GetCurrentColumnValue("excise_mode") = "P" Then
            ' Mode P shows the rate as a whole percent, e.g. 0.15 gives 15%.
            Me.XrLabel79.Text = IIf(GetCurrentColumnValue("excise_rate") = 0, "0", Math.Round(GetCurrentColumnValue("excise_rate") * 100)).ToString + "%"
        Else
            ' Any other mode shows the rate times 100 with two decimals, e.g. 0.0525 gives $5.25.
            Me.XrLabel79.Text = "$" & Math.Round(GetCurrentColumnValue("excise_rate") * 100, 2).ToString
        End If
    End Sub

    Private Sub XrLabel44_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel44.BeforePrint
        XrLabel44.Text = IIf(GetCurrentColumnValue("et_rate") = 0, "0", Math.Round(GetCurrentColumnValue("et_rate") * 100)).ToString + "%"
    End Sub

    Private Sub XrLabel72_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel72.BeforePrint
        ' Unlike the other rates, gst keeps one decimal, e.g. 0.075 gives 7.5%.
        XrLabel72.Text = IIf(GetCurrentColumnValue("gst_rate") = 0, "0", Math.Round(GetCurrentColumnValue("gst_rate") * 100, 1).ToString) + "%"
    End Sub

    Private Sub XrLabel86_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel86.BeforePrint
        ' For example, 100 / 2.0175 = 49.566, which rounds to 49.57.
        Dim m As Decimal = Math.Round(GetCurrentColumnValue("cif_value") / 2.0175, 2)
        XrLabel86.Text = m
        mtotal_us_cif = mtotal_us_cif + m
    End Sub

    Private Sub XrLabel87_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel87.BeforePrint
        ' Shows only what XrLabel86 has added before this label prints.
        XrLabel87.Text = mtotal_us_cif
    End Sub
End Class
