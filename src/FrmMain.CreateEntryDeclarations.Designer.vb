Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents BarDockControl12 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl10 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl9 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnnew As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents BarManager4 As DevExpress.XtraBars.BarManager
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barOriginal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barfrombond As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barrepacking As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupCreateEntry As DevExpress.XtraBars.PopupMenu
    Friend WithEvents LabelControl98 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textstatus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkinventory As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents labelentry As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textentrynumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents cbo_cat_item_supplier As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl221 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl253 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texttotallanding As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl234 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textprocedure_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textrptunits_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl239 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textcpc_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textregime_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl235 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texttariffnumber_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl232 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl119 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textsuppvalue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl243 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textsupplDescription_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl229 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textsuppl_weight_unit_sum As DevExpress.XtraEditors.TextEdit
End Class
