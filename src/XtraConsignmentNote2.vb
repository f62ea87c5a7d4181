' Declares the public class XtraConsignmentNote2, which adds no members of its own.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Public Class XtraConsignmentNote2

End Class
