''' <summary>Worksheet subreport: the duties given up by exemptions (Tables(4) of sp_get_worksheet_items/_page: description, line_total) and their total.</summary>
Public Class XtraRevenueLoss

End Class
