Partial Class FormAlreNoMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
