''' <summary>Worksheet of an EPZ/CMZ entry: its particulars, the item lines with their values and duties, totals, and the expense,
''' duties and revenue-loss subreports (sp_get_worksheet_items, Tables(0); the caller binds the subreports).</summary>
Public Class XtraCMZWorksheet

End Class
