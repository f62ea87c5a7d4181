' Declares the designer-managed half of a DevExpress form, together with the data holders and
' plain fields that the form keeps as state. The holders are a DataSet, current table and row
' references, and seven DataColumn slots. The controls are WithEvents references to grid columns,
' repository editors, a docking panel with its grid, date pickers, text boxes, buttons, a typed
' table adapter and a validation provider. The constructor must run InitializeComponent before any
' control field is touched. Dispose frees the components container before handing off to the base
' form.
Imports MySql.Data.MySqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormBills
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' ds is created with the form, so it is never Nothing here, while dt and dr start as Nothing
    ''' until assigned; being Public, all three can be read or replaced by any code holding the
    ''' form.
    ''' </summary>
    Public ds As New DataSet
    Public dt As DataTable
    Public dr As DataRow

    ''' <summary>
    ''' None of these DataColumn fields is created or attached to a table in this file, so each is
    ''' Nothing until assigned and must be set before use.
    ''' </summary>
    Dim qty_Column As DataColumn
    Dim itm_Column As DataColumn
    Dim chg_column As DataColumn
    Dim com_column As DataColumn
    Dim lin_column As DataColumn
    Dim act_column As DataColumn
    Dim ext_column As DataColumn


    ''' <summary>
    ''' The counter starts at zero and every string field at an empty string rather than Nothing, so
    ''' comparisons and concatenation on them cannot throw before first assignment; mcompany_logo
    ''' has no initializer and stays Nothing until set.
    ''' </summary>
    Dim mcounter As Integer = 0
    Dim moperation As String = ""
    Dim mcompany_logo As Image
    Dim mcompany_name As String = ""
    Dim mcompany_phone As String = ""
    Dim mcompany_email As String = ""
    Dim mcompany_address As String = ""
    Dim mimporter_code As String = ""
    Dim mselected_invoice As String = ""
    Dim merror_message As String = ""

    ''' <summary>
    ''' InitializeComponent creates and configures every WithEvents control below; any access to
    ''' those fields before this call finds Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer added no non-visual components, and the
        ' AndAlso check then skips it; when disposing is False the call comes from finalization,
        ' where managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own resources and child controls are
        ' released even when components was skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these fields WithEvents lets Handles clauses attach handlers to them; assigning a
    ''' new object to a field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemHyperLinkEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemHyperLinkEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items define the in-cell editor that a grid column uses, so hyperlink-style cells
    ''' route clicks through these shared editor objects rather than through the columns.
    ''' </summary>
    Friend WithEvents RepositoryDelete As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The dock panel hosts ControlContainer1, which holds the date range pickers, display button
    ''' and the GridControl3/GridView4 pair.
    ''' </summary>
    Friend WithEvents BillHistoryPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer1 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents btndisplay As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents datestarting As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dateending As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryActivity As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents texttelephone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textaddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnvoid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btncostitems As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A typed TableAdapter generated from the project's dataset; it fills typed tables through its
    ''' own generated queries.
    ''' </summary>
    Friend WithEvents View_purchase_ordersTableAdapter As Global.Entries.reports_datasetTableAdapters.view_purchase_ordersTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' DXValidationProvider checks editors against rules registered on it, and its validation
    ''' result is what code can test before acting on input.
    ''' </summary>
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents btnsave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btncontinue As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnhide As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnhidehistory As DevExpress.XtraEditors.SimpleButton
End Class
