Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

#Region "General Variables"
    ''' <summary>
    ''' The record operation starts as ADDITION while the header operation starts as MODIFY; the two
    ''' are held separately.
    ''' </summary>
    Dim moperation As String = "ADDITION"
    Dim moperation_header As String = "MODIFY"        'header entry operation
    Dim msecurity_name As String = ""
    Dim mentryNumber As Int32 = 0
    ''' <summary>
    ''' Dates start at 1 January 1900, not at the Date default of 1 January 0001.
    ''' </summary>
    Dim marrival_date As Date = #1/1/1900#
    Dim minvoice_date As Date = #1/1/1900#
    Dim mdocument_received As Date = #1/1/1900#
    Dim mdefault_date As Date = #1/1/1900#          'used for validation of attachment entries
    Dim minvoice_number As String = ""
    Dim mcpc_code As String = ""                    'selected code in invoice
    Dim mregime_code As String = ""                 'selected regime entry whle carrying out certificate operations
    Dim mpage_number As String = "1"
    ''' <summary>
    ''' Today.Date is read once, when the form is created, so a form left open past midnight keeps
    ''' the earlier day.
    ''' </summary>
    Dim mIteminvoice_date As Date = Today.Date
    '-----------used during carrying out entries search

    Public mbonding_number As Int64 = 0    'entry number when used to link invoice line with entry
    Dim mmultiple As Integer = 1
    Dim mrecord_number As Int32 = 0 'for multiple invoice line entry
    Dim mgroup_mode As String = ""
    Dim mline_number As String = ""
    Dim mfile_filter As String = ""
    ''' <summary>
    ''' This field uses a g prefix although it is a form field like the others.
    ''' </summary>
    Dim gtariffNumber As String = ""
    Dim mvehicletype_code As String = "",
        mfinal_destination As String = "",
        mget_vin As String = "",
        mtransaction_type As String = ""            'used on license
    Dim mattach_STRING As String = ""
    Dim mmode As String = ""

    Dim mattachment_operation As String = "" 'attachment operation next state , modify or add
    Dim mattachment_rowid As Int32 = 0  'used by detail forms to select current record
    Dim mcertificate_rowid As Int32 = 0 'used by detail cert form to select current record
    Dim mcertificate_operation As String = ""
    Dim mcostItem_rowid As Int32 = 0    'used by detail costItem form to select current record
    Dim mcostItem_operation As String = ""
    Dim mentrytype As String = "ORIGINAL"               'used to store the general entry type
    Dim mlast_supplier As String = ""        'used to store last supplier being followed
    Dim minvoice_group As String = ""
    Dim malternate_group As String = "" 'used for carrying out beneficiaries groupings during CD declarations
    Dim mselected_entry_code As String = ""     'used during selection of FINAL_CODE in Attachments
    Dim massessed As Boolean = False 'used to flag when CD item has been assessed
    Dim mread_only As Boolean = False   'used to flag read only entry
    Dim mregimechange As Boolean = False    'used to check for regime change; treated as a re-assessment
    Dim merror_message As String = ""
    Dim mtotal_groups As Int32 = 0
    Dim mtotal_summary_groups As Int32 = 0
    Dim mtotal_summary_weight As Decimal = 0
    Dim mfirst_group As Integer = 0
    Dim mlast_group As Integer = 0
    Dim mlimit As Integer = 0 'No. of CD Display lines to display
    Dim minitial_load As Boolean = True
    Public mselectedentry As Int32 = 0  'selected entry number
    Public mcalling_mode As String = "" 'e.g historical transactions
    Public mcaller_routine As String = "" 'caller routine
    Public mcaller_number As Int32 = 0  'caller_number for historical transaction routine
#End Region

    'Required by the Windows Form Designer

    ''' <summary>
    ''' InitializeComponent must run before any control on the form is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the component list
        ' throws.
        Try
            ' Components are disposed only on an explicit Dispose call, not when disposing is
            ' False during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
