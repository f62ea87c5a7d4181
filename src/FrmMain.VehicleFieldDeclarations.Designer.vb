Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents textcostings As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl165 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnaddlcost As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents textvehiclebill As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl85 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl87 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textvehicleprice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbo_cat_vehicletype As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl86 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textvehiclevin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl66 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl68 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textvehiclemake As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl67 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textvehiclecolor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl84 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textvehicleLicense As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl69 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textvehicleyear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textvehiclepaxCapacity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl83 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textvehicleengine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl82 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl73 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textvehicleClass As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textvehiclemileage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textvehicleEngCapacity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl72 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl71 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textvehiclegvw As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnnavigateprevious As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnnavigationhome As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnnavigatelast As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnnavigatenext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarXMLExporter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LabelControl58 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn105 As DevExpress.XtraGrid.Columns.GridColumn
End Class
