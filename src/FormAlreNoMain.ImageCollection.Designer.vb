Partial Class FormAlreNoMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private WithEvents ImageCollection2 As DevExpress.Utils.ImageCollection
End Class
