''' <summary>Value of imports assessed in a period: one line per entry part with its CIF value and taxes, and their totals (view_import_statistics).</summary>
Public Class XtraImports

End Class
