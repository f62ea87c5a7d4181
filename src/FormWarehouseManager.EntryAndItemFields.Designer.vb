Partial Class FormWarehouseManager
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Windows Form Designer generated code"

    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnnew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents hideContainerTop As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents ItemsPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents griditems As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnhide As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnattach As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupcountry As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texttariffnumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textassessmentdate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textassessmentnumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookuppackages As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents textentryno As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textitemname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textrrd As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textenvironmental As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textgst As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textimport As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl91 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textrrdexemptrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textetexemptrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textgstexemptrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textidexemptrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl75 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textrrdrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textetrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textgstrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textidrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl63 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl62 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl61 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl60 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl59 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textitemfob As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl94 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl89 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl88 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textsupplementaryqty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textsuppl_weight_unit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textsupplDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textsupplWeight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textnetweight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textgrossweight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textitemcost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textExchangeRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lookupcurrency As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents textrepacking As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textinvoicequantity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textstocknumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
#End Region

End Class
