Partial Class FormPurchaseOrders
    Inherits DevExpress.XtraEditors.XtraForm

End Class
