''' <summary>Detailed cost sheet: per item the FOB, freight, insurance, CIF, duties and costs, their totals, and the additional charges subreport (view_cost_sheet_items).</summary>
Public Class XtraCostSheetDetails

End Class
