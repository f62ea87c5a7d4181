' Declares the fields, controls and disposal logic of a DevExpress XtraForm. Public fields with
' defaults let a caller preset values such as the agreement type, tariff number, stock number,
' supplier, purchase order and currency rates between constructing the form and showing it.
' Private fields hold an operation string, a flag, an integer and three DataTables used only from
' inside the class. The constructor runs InitializeComponent, and each WithEvents control field
' stays Nothing until that routine assigns it. Dispose releases the components container and then
' always passes control to the base form.
Option Explicit On
Option Strict Off
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Web.Mail
Imports System.Data.SqlClient
Imports System.Diagnostics.Process
Imports System.Math
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Drawing.Printing
Imports System.Data.DataRowView



<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmInventory
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Field initializers run before the constructor body, so a caller that reads this right after
    ''' New gets "MFN" unless it assigns a different string first.
    ''' </summary>
    Public magreement_type As String = "MFN"
    Public mcalling_mode As String = ""
    ''' <summary>
    ''' Starts False, so anything keyed on this flag stays off unless the caller sets it to True.
    ''' </summary>
    Public mshowEntryQtyInvoiced As Boolean = False
    Public mtariff_number As String = ""
    Public mstocknumber As String = ""
    Public msupplier_code As String = ""
    Public mponumber As String = ""
    ''' <summary>
    ''' Private, so only code in this class can move it away from its starting value of "ADDITION".
    ''' </summary>
    Private moperation As String = "ADDITION"
    Public mlast_invoice As String = ""
    Private msecurity_name As String = ""
    ''' <summary>
    ''' Both this flag and color1 start at their zero values and are private to the form.
    ''' </summary>
    Private msupplementary_required As Boolean = False
    Private color1 As Integer = 0
    Public mcurrency_code As String = ""
    ''' <summary>
    ''' Both rates start at 0D; with Decimal, dividing by either before it is set raises
    ''' DivideByZeroException rather than giving infinity.
    ''' </summary>
    Public mdefault_rate As Decimal = 0D
    Public mcurrent_rate As Decimal = 0D
    ''' <summary>
    ''' The three DataTables start as Nothing, so reading rows or columns from any of them before
    ''' one is assigned throws NullReferenceException.
    ''' </summary>
    Private msocial_rates_table As DataTable
    Private mextend_social_table As DataTable
    Private mregime_cpc_table As DataTable
    ''' <summary>
    ''' Starts at 0D, the same as the two currency rates above.
    ''' </summary>
    Private mdefault_social_rate As Decimal = 0D

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because until then every
    ''' WithEvents field below is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the components
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone; components can also be Nothing if the container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Calling the base last lets the form release its own handle and controls after the
            ' owned components are gone.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means handlers written with a Handles clause attach whenever one of these fields
    ''' is assigned and detach from the old object when it is reassigned.
    ''' </summary>
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textstocknumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents checkbaha As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbo_cat_warehouses As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbo_cat_departments As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents textitemname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents texttariff_no As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbo_Cat_packagetype As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents textgrossweight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textnetweight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textstockqty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents texteccode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textretail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textwholesale As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textcpccode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbo_cat_country As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textreorder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents checklicense As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textgeneralprocedure As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbo_cat_regime As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The tab control and its three pages each host one GridControl with its own GridView, so a
    ''' view setting changed on one grid does not carry over to the others.
    ''' </summary>
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an in-place editor that grid columns share by reference, so changing
    ''' its properties affects every column that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnWarehouse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnHistory As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelTbookWarning As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The printable link renders a component through this printing system, so the two objects must
    ''' be used together for preview or print.
    ''' </summary>
    Friend WithEvents PrintingSystem1 As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLink1 As DevExpress.XtraPrinting.PrintableComponentLink
    ''' <summary>
    ''' The standalone supplier lookup and the repository supplier editor below are separate
    ''' objects, so each needs its own data source and settings.
    ''' </summary>
    Friend WithEvents lookupsupplier As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents RepositorySupplier As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnwebsearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents checkdiscontinued As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' These check editors are bound one-to-one to their own fields, so checkinactive and
    ''' checkdiscontinued keep their states independently.
    ''' </summary>
    Friend WithEvents checkinactive As DevExpress.XtraEditors.CheckEdit

End Class
