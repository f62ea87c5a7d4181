''' <summary>Invoice sequence sheet: the entry's item lines in invoice and line order, with the invoice amount and CIF totals (sp_data_entry_items_loader SELECTION, Tables(0)).</summary>
Public Class xtraInvoiceSequence

End Class
