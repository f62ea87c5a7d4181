Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents btnsavedata As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkdelete As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnstartprocess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents textlastgrouping As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnsummarize As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl105 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl103 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl104 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texttotaltaxes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textlandingtaxes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textrrdtaxes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textettaxes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textgsttaxes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textidtaxes As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textlanrate As DevExpress.XtraEditors.TextEdit
End Class
