' Declares one part of a DevExpress form class: its tabbed layout of grids, buttons, text boxes
' and lookups, the state that callers set before showing it, and private working defaults. The
' constructor builds the controls through InitializeComponent, so the control fields are Nothing
' until it has run. Dispose tears down the designer component container before the base form
' releases itself. Code outside the form passes context in through the public fields, such as the
' entry number, currency, exchange rate, regime and supplier. Other methods of the class share the
' private defaults, the two flags and the grid dataset.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors.Mask
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEntryLines
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws,
        ' so the form's handle and child controls are still released.
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects must
            ' not be touched. The container can also be Nothing when no designer component needed
            ' one, hence both checks.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base XtraForm disposal releases the window handle and the controls in the
            ' Controls collection, so it must run last.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses, and Friend
    ''' makes them reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' Each GridControl shows its data through the GridView declared after it; the GridColumn
    ''' fields are that view's columns as set up by the designer.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are in-place editors that grid columns borrow for editing cells; one item
    ''' can serve several columns.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnfiledisplay As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents textmode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnclear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnselection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btndisplay As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents textentrynumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btncopy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumnmissing As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnunbalanced As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents textrecordcount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btncontinue As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ComboSortOrder As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textfilter As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' lblpath is a standard Windows Forms Label, not a DevExpress control, so its appearance does
    ''' not follow the DevExpress skin applied to the rest of the form.
    ''' </summary>
    Friend WithEvents lblpath As System.Windows.Forms.Label
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemCheckEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btncleargrid As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A LookUpEdit shows rows from its bound data source and returns the value of its value
    ''' member, not the text the user sees.
    ''' </summary>
    Friend WithEvents lookupsources As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CheckSeparate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Repositorydescription As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents textPkgAlert As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnremove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' The public fields are the form's input contract, filled by the caller before the form is
    ''' shown; the two Integers start at 0 when not set.
    ''' </summary>
    Public mentry_number As Integer
    Public mlines As Integer
    ''' <summary>
    ''' calling_mode has no initializer, so it is Nothing until a caller sets it; in Visual Basic,
    ''' comparing it with "" by = still gives True in that case.
    ''' </summary>
    Public calling_mode As String
    Public magreement_code As String = ""
    Public mcurrency As String = ""
    ''' <summary>
    ''' The exchange rate starts at 0, so a caller that never sets it leaves a zero rate for any
    ''' later arithmetic that uses it.
    ''' </summary>
    Public mexchange_rate As Decimal = 0
    Public mregime As String = ""
    Public mcpc As String = ""
    Public mgeneral_procedure As String = ""
    Public mcountry_code As String = ""
    Public msupplier_code As String = ""
    ''' <summary>
    ''' minvoice_date starts at Date.MinValue when the caller leaves it unset, which can be tested
    ''' to tell a missing date from a real one.
    ''' </summary>
    Public minvoice_date As Date
    ''' <summary>
    ''' minvoice_number and mentry_format, unlike the other public strings, have no "" initializer
    ''' and start as Nothing, so members such as Length or Trim would throw on them until set.
    ''' </summary>
    Public minvoice_number As String
    Public mentry_format As String
    ''' <summary>
    ''' curItem starts at a drive-root path string and is private, so only this class can change it.
    ''' </summary>
    Private curItem As String = "C:\"
    ''' <summary>
    ''' The private mdefault_ fields all start empty or zero, so the class must fill them before
    ''' relying on them as defaults.
    ''' </summary>
    Private mdefault_regime As String = ""
    Private mdefault_cpc As String = ""
    Private mdefault_department As String = ""
    Private mdefault_package_code As String = ""
    Private mdefault_ec_code As String = ""
    Private mdefault_general_code As String = ""
    Private mdefault_catalogue_code As String = ""
    ''' <summary>
    ''' Net and gross weight defaults are Decimal, which avoids the binary rounding a Double would
    ''' add to weight values.
    ''' </summary>
    Private mdefault_net_weight As Decimal = 0
    Private mdefault_gross_weight As Decimal = 0
    Private mdefault_tariff As String = ""
    Private mdefault_warehouse_code As String = ""
    ''' <summary>
    ''' Both Boolean flags start False, and each new instance of the form begins with both cleared.
    ''' </summary>
    Private mget_sheets As Boolean = False
    Private mnewproducts_added As Boolean = False
    ''' <summary>
    ''' gridds is created with the instance as an empty DataSet with no tables, so methods can add
    ''' tables to it without checking for Nothing; all methods of the form share this one object.
    ''' </summary>
    Private gridds As New DataSet

    ''' <summary>
    ''' The parameterless constructor must call InitializeComponent before anything touches the
    ''' control fields, or they are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
