Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LabelControl131 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl134 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texttotalrrd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl133 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texttotalet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl136 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textTotalsocialfee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl135 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextTotalAdminfee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textlossrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textdescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl102 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textreference_number As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dtDocument_received As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtInvoice_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl80 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl81 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dt_duedate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl78 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textdocumentnumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnviewlist As System.Windows.Forms.Button
    Friend WithEvents cbo_cat_documenttype As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl79 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textcontainer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textInvoice_number As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DropDownButton1 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents btnreports As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents texttransactionid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnAttach As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents cmdcloseheader As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
End Class
