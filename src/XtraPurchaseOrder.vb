''' <summary>A purchase order: the company's and order's particulars, one line per item with its extended price, and the order total (view_purchase_orders).</summary>
Public Class XtraPurchaseOrder

End Class
