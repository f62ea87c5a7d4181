' Declares the controls of a DevExpress XtraForm along with fields for a MySQL connection string,
' connection, query text, a binding source and a DataSet. The constructor runs
' InitializeComponent, and Dispose releases the designer's component container before handing off
' to the base form.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BrokerageDBImport
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in other parts of this partial class attach to these controls'
    ''' events through Handles clauses.
    ''' </summary>
    Friend WithEvents btninventory As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btmimporters As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnusers As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btndisconnect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textstatus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnconnect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents textpassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textusername As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textdatabase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents textserveraddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextConnectionString As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnbondeditems As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnactives As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnImportTable As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents groupControlRead As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TextMode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnclear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents labelrecords As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents btnclose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsuppliers As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBodies As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLines As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnentrydates As DevExpress.XtraEditors.SimpleButton

#Region "variables"
    ''' <summary>
    ''' The connection string and connection are declared without values, so both stay Nothing until
    ''' code in this class assigns them.
    ''' </summary>
    Dim mconnectionstring As String
    Dim myconnection As MySqlConnection
    ''' <summary>
    ''' Starting as an empty string rather than Nothing means string operations on it work before
    ''' any query text is assigned.
    ''' </summary>
    Dim mysql1 As String = ""
    ''' <summary>
    ''' Created together with the form, so this one BindingSource instance lasts for the form's
    ''' whole lifetime.
    ''' </summary>
    Dim bindingsource1 As New BindingSource
    ''' <summary>
    ''' Stays Nothing until a DataSet is assigned, so any use before then must check for Nothing.
    ''' </summary>
    Dim picklist_ds As DataSet

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only on an explicit Dispose (disposing True) are managed components released, and only
        ' if the container was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
