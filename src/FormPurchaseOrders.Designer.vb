<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPurchaseOrders
    Inherits DevExpress.XtraEditors.XtraForm

    Private moperation As String = ""
    Private msecurity_name As String = ""
    Private mitem_operation As String = ""
    Private mpurchase_order As Integer = 0
    Private mitem_rowid As Long = 0
    Private mcustomername As String = ""
    Private mcity As String = ""
    Private mclosed As String = "N"
    Private maddress As String = ""
    Public mcalled_by As String = ""
    Public mentry_number As Integer = 0
    Private mdefault_vessel As String = "TBD"
    Private mdefault_document As String = ""
    Private mgross_weight As Decimal = 0.0
    Private mnet_weight As Decimal = 0.0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupOrderHeader As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupcountry As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpSupplier As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents dateissued As DevExpress.XtraEditors.DateEdit
    Friend WithEvents textordernumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents hideContainerTop As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents PurchaseOrderPanels As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents btnclear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupcurrency As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents textinsurancerate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textxchrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textfreight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnneworder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsaveorder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents textreference As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents checkclosed As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lookupvessels As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateexpected As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboagreement As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintOrder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textinvoicenumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textdocumentnumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbo_cat_document_type As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StyleController1 As DevExpress.XtraEditors.StyleController
    Friend WithEvents details As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer1 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents textprice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textreceived As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textquantity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents texttariffnumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MemoItemName As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents textstocknumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnreceiveall As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsaveitem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnaddItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btncloseorder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsaveall As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnmodifyitems As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnremove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnhidedetails As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnimport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btncalculatetaxes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents memocomments As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents textothercharges As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcalculatedratio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textdrayagerate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbo_cat_regimes As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents checkbonded As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lookuprrdtax As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lookupexcisetax As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl175 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl60 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl63 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textidrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcifBase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textetrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textgstrate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl62 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl61 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textrrdcalculationMode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textcalculationMode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textunit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textrptunits As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textsupplDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textsuppl_weight_unit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl88 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl89 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memotariffdescription As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cbo_cat_agreements As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookuppackages As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryPackages As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents textnetweight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textgrossweight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl

    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnAttach As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btninclude As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textitemdescription As DevExpress.XtraEditors.TextEdit
End Class
