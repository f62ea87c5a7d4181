''' <summary>
''' Holds application-wide state in public module fields that any code in the project can read or
''' assign: the logged-in user and group, two rights tables, paths, and default codes. The initial
''' values shown here hold until other code assigns new ones.
''' </summary>
Module main
    ''' <summary>
    ''' Both tables start as Nothing, so any code that reads their Rows must run after they are
    ''' assigned.
    ''' </summary>
    Public grights_table, permissions_table As DataTable
    Public gcustomerName As String = ""
    Public gprograme_name As String = ""
    Public gcity As String = ""
    Public gaddress As String = ""
    Public gdefault_tariff As String = "0000.0000"
    Public gdefault_cpc As String = "4000"
    Public gdefault_regime As String = ""
    Public gdefault_warehouse As String = ""
    Public gdefault_country As String = ""
    Public gdefault_procedure As String = "000"
    Public musername As String = ""
    Public musergroup As String = ""
    Public gdistrict_code As String = ""
    Public gasycuda_path As String = ""
    Public galreno_path As String = ""
    Public gexport_path As String = ""
    Public gdepartment As String = ""
    Public gcatalog As String = ""
    Public gsupplier As String = ""
    Public gpackage_code As String = ""
    Public gec_code As String = ""
    Public ggeneral_code As String = ""
    Public gdefault_currency As String = ""
    Public glan_exchange As Decimal
    Public gshow_all As String = "N"
    Public glinelength As Integer = 362
    Public gdb_name As String = ""
    Public gdb_customer As String = ""
    Public gdefault_social_fee_code As String = ""
    Public gdefault_admin_fee_code As String = ""
    Public gsupport_email As String = "support@helpdesk.example"
    Public gtariff_last_updated As Date
    Public gmodule_license As String = "111-111-111-111-111"
    ''' <summary>
    ''' Starts at zero, and both Date fields start at the default Date value until assigned.
    ''' </summary>
    Public openmdiindex As Integer = 0
    Public gbol_type_code As String = ""
    Public gbol_nature_code As String = ""
    Public gbol_freight_code As String = ""
    Public mgrand_total_taxes As Double = 0
End Module
