''' <summary>The additional-charges breakdown. Only btnprintChargelisting_Click (FrmMain.ChargesAndHeaderLookups.vb), which no control
''' calls, prints it, so it holds no bands of its own.</summary>
Public Class xtraAdditionalBreakdown
    Inherits DevExpress.XtraReports.UI.XtraReport
End Class
