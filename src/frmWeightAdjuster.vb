' Declares the designer half of a DevExpress XtraForm: the WithEvents control fields, a table
' adapter, three public fields, a constructor and a Dispose override. The public fields let other
' code pass values in or read them back around showing the form. Because the control fields are
' WithEvents, handlers elsewhere in the class can bind to their events with Handles clauses.
' Dispose releases the components container only on an explicit dispose, then always passes on to
' the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWeightAdjuster
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only for an explicit Dispose call; on the finalizer path it
        ' is False, and managed objects such as the container must not be touched then. The IsNot
        ' Nothing check covers a form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths, so the base XtraForm still frees its own resources even when
        ' components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new instance to one of these fields moves its Handles-bound
    ''' event handlers to that instance.
    ''' </summary>
    Friend WithEvents textentrycode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textendinggroup As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textstartinggroup As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnsplitentry As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnnewsplit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnexit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnPackageQty As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnZeroPkgs As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents checktariff As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents texttariff As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnresetrpt As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnResetCodes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbosocialfee As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboadminfee As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents textendingnumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents textstartingnumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btncountry As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbo_Cat_countries As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents XtraTabPage8 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupsocialfee As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lookupadminfee As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnresetadmin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnresetsocial As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents View_cost_sheet_itemsTableAdapter As Global.Entries.reports_datasetTableAdapters.view_cost_sheet_itemsTableAdapter

    ''' <summary>
    ''' These fields are public so a caller can set them before showing the form. mentry_number has
    ''' no initializer and starts at 0.
    ''' </summary>
    Public mentry_number As Integer
    Public mregroup_required As Boolean = False
    Public mchange As String = ""

    ''' <summary>
    ''' InitializeComponent must run first in the constructor. Any added setup belongs after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
