Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LabelControl230 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl224 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textitemname_sum As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl223 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texttariffdescription_sum As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl227 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textsupplWeight_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textsupplementaryqty_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl228 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textpackages_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl240 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl237 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textgrossweight_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textpackinglist_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl241 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textpreceeding_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl236 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl233 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbocountryofOrigin_sum As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl222 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textinvoicequantity_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl226 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbopackages_sum As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl238 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textnetweight_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl242 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textrepacking_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl231 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboagreementB_sum As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents textimportlicense_sum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl225 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnrefreshcontrols As DevExpress.XtraEditors.SimpleButton
End Class
