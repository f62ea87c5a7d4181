''' <summary>Worksheet subreport: the duties given up by exemptions (Tables(4) of sp_get_worksheet_items/_page, one row: original_taxes, taxes, line_total).</summary>
Public Class XtraRevenueLoss

End Class
