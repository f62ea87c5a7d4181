' Worksheet report class that tailors a few labels for each data row as it prints, working from
' the row's column values. The fields hold the report's labels, lines, style and subreports,
' including the expense-summary, duties-summary and revenue-loss report instances. Each
' BeforePrint handler runs just before its control is rendered. It reads the current row through
' GetCurrentColumnValue and changes only that control's text, visibility or wrapping. The handlers
' share no state, so their order does not matter.
Imports System.Drawing.Printing
Partial Public Class Xtraworksheet
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrLabel66 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel65 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel64 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel63 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel62 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel71 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel70 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel69 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel68 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel67 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrrotation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrratio As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdocument As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrarrivaldate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel72 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
    ''' <summary>
    ''' Private, unlike the Friend controls, so only code inside this class can reach this report
    ''' instance; the same holds for the other two summary reports.
    ''' </summary>
    Private WithEvents XtraExpenseSummary1 As Entries.XtraExpenseSummary
    Friend WithEvents XrSubreport2 As DevExpress.XtraReports.UI.XRSubreport
    Private WithEvents XtraDutiesSummary1 As Entries.xtradutiesSummary
    Friend WithEvents XrControlStyle1 As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents XrLabel73 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel74 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel76 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel75 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel78 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel77 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel79 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel80 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel81 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xroriginate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel83 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrContainNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrSubreport3 As DevExpress.XtraReports.UI.XRSubreport
    Private WithEvents XtraRevenueLoss1 As Entries.XtraRevenueLoss
    Friend WithEvents XrLabel82 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelPtCode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelPt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrdeclarant As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel84 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrcurrency_type As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel85 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel86 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel87 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Runs once per detail row and changes nothing, so the row prints as laid out.
    ''' </summary>
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint

    End Sub

    ''' <summary>
    ''' Builds a tax caption from the rrd and excise columns. Both above zero gives two lines split
    ''' by a carriage return, with wrapping on so both show.
    ''' </summary>
    Private Sub XrLabel74_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel74.BeforePrint
        Dim taxes As Boolean
        taxes = ((GetCurrentColumnValue("rrd_taxes")) > 0) And ((GetCurrentColumnValue("excise_taxes")) > 0)
        If taxes Then
            XrLabel74.Text = "RRD: " & GetCurrentColumnValue("rrd_description").ToString & vbCr & "Ex: " & GetCurrentColumnValue("excise_description").ToString
            XrLabel74.Visible = True
            XrLabel74.WordWrap = True
        Else
            taxes = GetCurrentColumnValue("rrd_taxes") > 0
            If taxes Then
                XrLabel74.Text = "RRD: " & GetCurrentColumnValue("rrd_description").ToString
                XrLabel74.Visible = True
            End If
            taxes = GetCurrentColumnValue("excise_taxes") > 0
            If taxes Then
                XrLabel74.Text = "Ex: " & GetCurrentColumnValue("excise_description").ToString
                XrLabel74.Visible = True
            End If
        End If
        ' Runs after either branch: when the two taxes sum to zero, the label is hidden whatever
        ' text was set.
        taxes = (GetCurrentColumnValue("excise_taxes") + GetCurrentColumnValue("rrd_taxes") = 0)
        If taxes Then
            XrLabel74.Visible = False
        End If
    End Sub

    Private Sub XrLabel4_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel4.BeforePrint
        ' Only rows with a VIN are changed; other rows keep the label's existing text.
        If Len(GetCurrentColumnValue("vin_number").ToString) > 0 Then
            ' Mid keeps at most the first 20 characters of the description, or the whole of a
            ' shorter one, then puts the VIN on a second line.
            XrLabel4.Text = Mid(GetCurrentColumnValue("description").ToString, 1, 20) & vbCr & GetCurrentColumnValue("vin_number").ToString
            XrLabel4.WordWrap = True
        End If
    End Sub

    Private Sub XrLabel17_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel17.BeforePrint
        ' Mode "P" shows the rate as a whole percent; any other mode shows it with a dollar sign
        ' and up to two decimals.
        If GetCurrentColumnValue("calculation_mode") = "P" Then
            ' Math.Round without digits rounds half to even, so an id_rate of 0.125 shows "12%"
            ' rather than "13%". IIf evaluates both arguments, so the Round call runs even when
            ' the rate is zero.
            XrLabel17.Text = IIf(GetCurrentColumnValue("id_rate") = 0, "0", Math.Round(GetCurrentColumnValue("id_rate") * 100)).ToString & "%"
        Else : XrLabel17.Text = "$" & Math.Round(GetCurrentColumnValue("id_rate") * 100, 2).ToString
        End If
    End Sub

    ''' <summary>
    ''' Same rules as the id_rate label, applied to the rrd_mode and rrd_rate columns.
    ''' </summary>
    Private Sub XrLabel18_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrLabel18.BeforePrint
        If GetCurrentColumnValue("rrd_mode") = "P" Then
            ' For rrd_rate 0.15 this gives "15%". In the other mode the same rate gives "$15".
            XrLabel18.Text = IIf(GetCurrentColumnValue("rrd_rate") = 0, "0", Math.Round(GetCurrentColumnValue("rrd_rate") * 100)).ToString & "%"
        Else : XrLabel18.Text = "$" & Math.Round(GetCurrentColumnValue("rrd_rate") * 100, 2).ToString
        End If
    End Sub

End Class
