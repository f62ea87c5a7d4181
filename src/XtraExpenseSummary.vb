''' <summary>Worksheet subreport: the entry's expenses (Tables(1) of sp_get_worksheet_items/_page: description, currency, insurance (the amount), local_value) and their total.</summary>
Public Class XtraExpenseSummary

End Class
