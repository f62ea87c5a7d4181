Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraReports.UI
Imports System
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.StyleFormatConditions
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors.Repository

Partial Public Class FormWarehouseManager
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim mrecord_number As Integer = 0
    Dim mline_number As Integer = 0
    Dim moperation As String = ""
    Dim mbonding_number As Integer = 0
    Public mcalling_mode As String = ""
    Dim msupplier_code As String = ""
    Dim mvessel_code As String = ""
    Dim mcontainer As String = ""
    Dim mdocument As String = ""
    Dim mmanifest_number As String = ""
    Dim mlocal_currency As String = ""
    Dim mget_vin As String = "N"

    Public magreement_type As String = ""
    Public mregime As String = ""
    Public mcpc As String = ""

    ''' <summary>
    ''' InitializeComponent must run first, because it builds the controls and layout the form uses.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not from the finalizer, and
        ' only if the designer created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case so the form releases its own handle and controls.
        MyBase.Dispose(disposing)
    End Sub
End Class
