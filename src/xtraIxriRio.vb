' Declares a public class with no fields, properties or methods of its own.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Public Class xtraIxriRio

End Class
