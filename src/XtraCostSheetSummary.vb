''' <summary>Cost sheet summary: per item the US CIF, local CIF, taxes and costs, their totals, and the additional charges subreport (view_cost_sheet).</summary>
Public Class XtraCostSheetSummary

End Class
