Imports DevExpress.XtraBars

Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUCOMPANIES As DevExpress.XtraBars.BarSubItem
    Friend WithEvents MNUOTHERS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUFINANCIALS As DevExpress.XtraBars.BarSubItem
    Friend WithEvents MNUBANKS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUBRANCHES As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUCURRENCIES As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUEXCHANGERATE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUPAYMENTTYPES As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUTERMSOFPAYMENT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUIMPORTERS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUSUPPLIERS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUOTHERCONTROLS As DevExpress.XtraBars.BarSubItem
    Friend WithEvents MNUCOUNTRIES As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUDELIVERY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUDEPARTMENTS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUPACKAGES As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUREGIMES As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUREGIONS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUDECLARANTS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUVEHICLETYPE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUWAREHOUSES As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUDEFAULTVALUES As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupReports As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarManager3 As DevExpress.XtraBars.BarManager
    Friend WithEvents BarDockControl5 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl6 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl7 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl8 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents MNUGSTWORKSHEET As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MNUASYCUDAFORMAT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents EntryHeader As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer1 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents HeaderPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LineItems As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer2 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LabelControl92 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LineItemGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
End Class
