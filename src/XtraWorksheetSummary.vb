''' <summary>Worksheet summary: the entry's lines summed by tariff, with CIF value, each duty and tax, and their totals (sp_data_entry_items_loader SUMMARIZE, Tables(0)).</summary>
Public Class XtraWorksheetSummary

End Class
