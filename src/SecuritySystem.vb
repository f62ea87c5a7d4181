Option Strict Off
Option Explicit On 

Imports System.Drawing.Imaging.ColorMatrix
Imports System.Data.OleDb
Imports Microsoft.VisualBasic

''' <summary>
''' Wraps security queries and stored procedures. Each method fills parallel name and value arrays,
''' where index i of one pairs with index i of the other, and passes them to
''' DataAccessLayer.generic_dataset.
''' </summary>
Public Class SecuritySystem
    'Security Functions

    Public Shared Function manage_users(ByVal moperation As String, ByVal mlogin_name As String, ByVal muser_password As String, ByVal mclosed As String, ByVal mgroup_code As String, ByVal mbranch_code As String, ByVal mcomments As String, ByVal mcashier As String, ByVal mcreated_by As String, ByVal mform_code As String, ByVal mchange_password As String, ByVal mfirst_name As String, ByVal mlast_name As String) As DataSet
        Dim stored_procedure As String = "sp_security_officers"
        ' A Visual Basic array declared with (12) has 13 slots, indexes 0 to 12, one for each
        ' parameter.
        Dim parameters_name(12) As String
        parameters_name(0) = "moperation"
        parameters_name(1) = "mlogin_name"
        parameters_name(2) = "muser_password"
        parameters_name(3) = "mclosed"
        parameters_name(4) = "mgroup_code"
        parameters_name(5) = "mbranch_code"
        parameters_name(6) = "mcomments"
        parameters_name(7) = "mcashier"
        parameters_name(8) = "mcreated_by"
        parameters_name(9) = "mform_code"
        parameters_name(10) = "mchange_password"
        parameters_name(11) = "mfirst_name"
        parameters_name(12) = "mlast_name"
        Dim parameters_values(12) As String
        parameters_values(0) = moperation
        parameters_values(1) = mlogin_name
        parameters_values(2) = muser_password
        parameters_values(3) = mclosed
        parameters_values(4) = mgroup_code
        parameters_values(5) = mbranch_code
        parameters_values(6) = mcomments
        parameters_values(7) = mcashier
        parameters_values(8) = mcreated_by
        parameters_values(9) = mform_code
        parameters_values(10) = mchange_password
        parameters_values(11) = mfirst_name
        parameters_values(12) = mlast_name
        ' Setting the arrays to Nothing only drops the local references; the DataSet is returned
        ' unchanged.
        Dim _usersTable As DataSet = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, stored_procedure, parameters_name, parameters_values)
        parameters_name = Nothing
        parameters_values = Nothing
        Return _usersTable
    End Function
    ''' <summary>
    ''' Trims before counting, so "abcdefghi " with a trailing space counts 9 and fails, while text
    ''' of 10 or more characters after trimming passes.
    ''' </summary>
    Public Shared Function verify_password_length(ByVal mpassword_string As String) As Boolean
        If mpassword_string.Trim.Length < 10 Then Return False Else Return True
    End Function
    ''' <summary>
    ''' Follows the same pattern as manage_users, sending five parameters to sp_security_modules.
    ''' </summary>
    Public Shared Function manage_modules(ByVal moperation As String, ByVal mmodule_code As String, ByVal mmodule_description As String, ByVal mmodule_type As String, ByVal mpage_code As String) As DataSet
        Dim stored_procedure As String = "sp_security_modules"
        Dim parameters_name(4) As String
        parameters_name(0) = "moperation"
        parameters_name(1) = "mmodule_code"
        parameters_name(2) = "mmodule_description"
        parameters_name(3) = "mmodule_type"
        parameters_name(4) = "mpage_code"
        Dim parameters_values(4) As String
        parameters_values(0) = moperation
        parameters_values(1) = mmodule_code
        parameters_values(2) = mmodule_description
        parameters_values(3) = mmodule_type
        parameters_values(4) = mpage_code
        Dim _usersTable As DataSet = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, stored_procedure, parameters_name, parameters_values)
        parameters_name = Nothing
        parameters_values = Nothing
        Return _usersTable
    End Function
    ''' <summary>
    ''' The dates go through utilities.convert_date_to_string because the value array holds only
    ''' strings.
    ''' </summary>
    Public Shared Function get_audit_trail(ByVal moperation As String, ByVal mstarting_date As Date, ByVal mending_date As Date) As DataSet
        Dim stored_procedure As String = "sp_display_audit_trail"
        Dim parameters_name(2) As String
        parameters_name(0) = "moperation"
        parameters_name(1) = "mstarting_date"
        parameters_name(2) = "mending_date"
        Dim parameters_values(2) As String
        parameters_values(0) = moperation
        parameters_values(1) = utilities.convert_date_to_string(mstarting_date)
        parameters_values(2) = utilities.convert_date_to_string(mending_date)
        Dim _usersTable As DataSet = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, stored_procedure, parameters_name, parameters_values)
        parameters_name = Nothing
        parameters_values = Nothing
        Return _usersTable
    End Function
    Public Shared Function get_user_account(ByVal musername As String, ByVal mworkstation As String) As DataSet
        Dim sql As String
        sql = "select o.user_password, o.closed, o.group_code, o.branch_code, o.cashier, "
        sql += " o.change_password, g.description as group_description, o.access_all "
        sql += " from security_officers o, security_groupdefinition g "
        ' The join is written in the WHERE clause, so a user whose group_code has no row in
        ' security_groupdefinition returns no account row.
        sql += " where o.login_name = @musername  and o.group_code = g.group_code;"
        sql += " select branch_code, active from security_workstations where workstation = @mworkstation;"
        sql += " select count(login_name) as records from security_officers;"
        sql += " select r.group_code, r.module_name  FROM security_rights r, security_officers o"
        sql += " where r.group_code = o.group_code and rights_status = 'ACTIVE' "
        sql += " and  o.login_name = @musername; "
        sql += " select report_card_code from cat_customer;"
        Dim parameters_name(1) As String
        parameters_name(0) = "musername"
        parameters_name(1) = "mworkstation"
        Dim parameters_values(1) As String
        parameters_values(0) = musername
        parameters_values(1) = mworkstation
        Dim _usersTable As DataSet = DataAccessLayer.generic_dataset(CommandType.Text, sql, parameters_name, parameters_values)
        parameters_name = Nothing
        parameters_values = Nothing
        Return _usersTable
    End Function
    ''' <summary>
    ''' Reads Environment.MachineName, the name of the local computer.
    ''' </summary>
    Public Shared Function get_computer_name() As String
        Return System.Environment.MachineName.ToString
    End Function
    ''' <summary>
    ''' The ADMINISTRATOR group skips the table. Any other group needs a row whose module_name
    ''' equals mrights_name, and with Option Strict Off this comparison of an Object with a String
    ''' is late-bound. A denial shows a message; in every case sp_security_modules runs afterwards,
    ''' so each check makes a database call.
    ''' </summary>
    Public Shared Function check_rights(ByVal mrights_name As String, ByVal mgroup_name As String, ByVal security_table As DataTable) As Boolean
        Dim access_granted As Boolean = False
        If mgroup_name = "ADMINISTRATOR" Then
            access_granted = True
        Else
            For Each security_row As DataRow In security_table.Rows
                If security_row.Item("module_name") = mrights_name Then
                    access_granted = True
                End If
            Next
        End If
        If Not access_granted Then MessageBox.Show("Insufficient rights to selected feature", mrights_name, MessageBoxButtons.OK, MessageBoxIcon.Information)
        sp_security_modules(mrights_name)
        Return access_granted
    End Function
    ''' <summary>
    ''' Calls the procedure sp_security_modules with only mmodule_name, unlike the five-parameter
    ''' call in manage_modules, and discards the DataSet it returns.
    ''' </summary>
    Private Shared Sub sp_security_modules(ByVal current_module As String)
        Dim parameters_name(0) As String
        parameters_name(0) = "mmodule_name"
        Dim parameters_values(0) As String
        parameters_values(0) = current_module
        Dim _usersTable As DataSet = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_security_modules", parameters_name, parameters_values)
        parameters_name = Nothing
        parameters_values = Nothing
    End Sub
    ''' <summary>
    ''' Sends six parameters to sp_security_attempts, converting both dates to strings as
    ''' get_audit_trail does.
    ''' </summary>
    Public Shared Function sp_security_attempts(ByVal moperation As String, ByVal musername As String, ByVal mstarting_date As Date, ByVal mending_date As Date, ByVal mip_address As String, ByVal mworkstation As String) As DataSet
        Dim stored_procedure As String = "sp_security_attempts"
        Dim parameters_name(5) As String
        parameters_name(0) = "moperation"
        parameters_name(1) = "musername"
        parameters_name(2) = "mstarting_date"
        parameters_name(3) = "mending_date"
        parameters_name(4) = "mip_address"
        parameters_name(5) = "mworkstation"
        Dim parameters_values(5) As String
        parameters_values(0) = moperation
        parameters_values(1) = musername
        parameters_values(2) = utilities.convert_date_to_string(mstarting_date)
        parameters_values(3) = utilities.convert_date_to_string(mending_date)
        parameters_values(4) = mip_address
        parameters_values(5) = mworkstation
        Dim _usersTable As DataSet = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, stored_procedure, parameters_name, parameters_values)
        parameters_name = Nothing
        parameters_values = Nothing
        Return _usersTable
    End Function
    ''' <summary>
    ''' Sends two parameters to sp_get_useraccount and returns its DataSet.
    ''' </summary>
    Public Shared Function sp_get_useraccount(ByVal moperation As String, ByVal musername As String) As DataSet
        Dim stored_procedure As String = "sp_get_useraccount"
        Dim parameters_name(1) As String
        parameters_name(0) = "moperation"
        parameters_name(1) = "musername"
        Dim parameters_values(1) As String
        parameters_values(0) = moperation
        parameters_values(1) = musername
        Dim _usersTable As DataSet = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, stored_procedure, parameters_name, parameters_values)
        parameters_name = Nothing
        parameters_values = Nothing
        Return _usersTable
    End Function
    ''' <summary>
    ''' Runs three statements: the officer's group, district and show_all; the officer's ACTIVE
    ''' rights with module_name upper-cased; and every row of cat_default_values.
    ''' </summary>
    Public Shared Function get_user_group(ByVal mlogin_name As String) As DataSet
        Dim sql As String = "select group_code, district_code, show_all from security_officers where login_name = @mlogin_name; "
        sql += " SELECT login_name, s.group_code, upper(module_Name) as module_name FROM security_officers s, security_rights r"
        sql += " where (s.group_code = r.group_code) and rights_status = 'ACTIVE' and login_name = @mlogin_name;"
        sql += " select * from cat_default_values"
        Dim parameters_name(0) As String
        parameters_name(0) = "mlogin_name"
        Dim parameters_values(0) As String
        parameters_values(0) = mlogin_name
        Dim groupsTable As DataSet = DataAccessLayer.generic_dataset(CommandType.Text, sql, parameters_name, parameters_values)
        parameters_name = Nothing
        parameters_values = Nothing
        Return groupsTable
    End Function

End Class
