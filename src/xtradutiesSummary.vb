''' <summary>Worksheet subreport: the entry's duties and taxes by kind (Tables(2) of sp_get_worksheet_items/_page: description, amount) and their total.</summary>
Public Class xtradutiesSummary

End Class
