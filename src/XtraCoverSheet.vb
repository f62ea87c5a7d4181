''' <summary>Cover sheet of an entry's file: its particulars, one line per invoice and the totals (sp_get_cover_sheet, Tables(0)).</summary>
Public Class XtraCoverSheet

End Class
