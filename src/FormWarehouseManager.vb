<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormWarehouseManager
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents fields are visible across the assembly, and assigning a new control to one
    ''' moves any Handles-bound procedures from the old instance to the new one.
    ''' </summary>
    Friend WithEvents LabelQtyOutError As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelOverCommited As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The numbered grid columns say nothing through their names, so a column's role comes from its
    ''' FieldName and Caption, not its number.
    ''' </summary>
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDisplayLedger As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A TextEdit exposes its entry both as an Object through EditValue and as a String through
    ''' Text, and EditValue may be Nothing when the box is empty.
    ''' </summary>
    Friend WithEvents textSearchStkNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnRefreshWse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelDisplayMode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Visual Basic ignores case, so a new member named TextOfficeCode would clash with this
    ''' lowercase field.
    ''' </summary>
    Friend WithEvents textofficecode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnExportWse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextContainer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextDocument As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl51 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl52 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textagreement As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl53 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textalternate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnextract As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A PrintableComponentLink renders an IPrintable component, such as a grid, into pages held by
    ''' a PrintingSystem, and its Component must be set before a document is created from it.
    ''' </summary>
    Friend WithEvents PrintingSystem1 As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink

    ''' <summary>
    ''' This is Public, so code outside the form can read and set it. It defaults to 0 when no
    ''' caller assigns it. The Integer range rule for mbonding_number applies to any conversion into
    ''' it as well.
    ''' </summary>
    Public mentrynumber As Integer

End Class
