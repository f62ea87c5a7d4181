''' <summary>Cover sheet of an entry: its FOB value, each charge and each duty as lines (section, description, currency, amount, exchange_rate, line_total) and their total (sp_get_cover_sheet, Tables(0)).</summary>
Public Class XtraCoverSheet

End Class
