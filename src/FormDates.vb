' Declares the FormDates class with an empty body, importing DevExpress.XtraEditors namespace
' names for its code.
Imports DevExpress.XtraEditors

Public Class FormDates

End Class
