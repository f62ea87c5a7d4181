' Maintains the CPC catalog through one stored procedure, sp_cat_cpcs, whose first argument
' selects the action. On load, a STARTUP call returns three result tables: the CPC rows for the
' grid, and the social and admin fee lists for the two combos. New clears the editor and sets the
' pending operation to ADDITION. Clicking a grid row loads that row and switches to MODIFY. Save
' sends the pending operation with the editor values and rebinds the grid to the first returned
' table. When the form is opened with a MAIN_SOCIAL or MAIN_ADMIN caller tag, a double-click also
' copies a fee code back to the owning main form.
Imports MySql.Data.MySqlClient

Public Class FrmCPC
    ''' <summary>
    ''' Caller tag set before the form is shown. MAIN_SOCIAL or MAIN_ADMIN turn a grid double-click
    ''' into a pick that fills the owner's fee code box and closes the form.
    ''' </summary>
    Public mcalled_by As String
    ''' <summary>
    ''' Operation code sent as the first procedure argument on Save: ADDITION after New, MODIFY
    ''' after a row is clicked or double-clicked. It stays empty until one of those runs.
    ''' </summary>
    Dim moperation As String

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click

        Me.Close()
    End Sub

    Private Sub FrmCPC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        load_cpcs()
    End Sub

    Private Sub btnnewcpc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnewcpc.Click
        ' ADDITION unlocks the code box and turns both exemption buttons off. They come back on
        ' only when a row is double-clicked with the checkcfz box set.
        moperation = "ADDITION"
        textcpc.Text = ""
        textcpcdescription.Text = ""
        cbosocialfee.EditValue = ""
        checkcfz.Checked = False
        checkbonded.Checked = False
        btnsavecpc.Enabled = True
        textcpc.Properties.ReadOnly = False
        btnexceptions.Enabled = False
        btnadmin.Enabled = False
        textcpc.Focus()
    End Sub

    Private Sub btnsavecpc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsavecpc.Click
        Dim ds As DataSet
        Dim bond As String
        Dim extendsocial As String
        Dim cfz As String
        Dim dbconexion As MySqlConnection
        ' Stops before any database work when the validation provider flags a required editor.
        If Not DxValidationProvider1.Validate Then
            MessageBox.Show("Please provide the missing information", "Missing Info.", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Exit Sub
        End If
        dbconexion = New MySqlConnection(get_connection_string())
        ds = New DataSet
        bond = ""
        extendsocial = "N"
        cfz = ""
        ' The two flags are crossed twice. checkcfz fills bond, which is passed in the mcfz slot,
        ' and checkbonded fills cfz, which is passed as mbond. So checking only checkcfz sends
        ' mcfz = Y and mbond = N.
        If checkcfz.Checked = True Then
            bond = "Y"
        Else
            bond = "N"
        End If
        If checkbonded.Checked = True Then
            cfz = "Y"
        Else
            cfz = "N"
        End If
        If checkextendsocial.Checked = True Then
            extendsocial = "Y"
        End If
        ' The grid is rebound to the table 0 that the procedure returns for this operation. The
        ' combos contribute their fee_code value members.
        GridControl1.DataSource = sp_cat_cpcs(moperation, textregime.Text, textcpc.Text, textcpcdescription.Text, bond, cfz, main.musername, cbosocialfee.EditValue, cboadminfee.EditValue).Tables(0)
    End Sub
    Function sp_cat_cpcs(ByVal moperation As String, ByVal mregime As String, ByVal mcpc As String, ByVal mdescription As String, ByVal mcfz As String, ByVal mbond As String, ByVal mperformed_by As String, ByVal mdefault_social_fee_code As String, ByVal mdefault_admin_fee_code As String) As DataSet
        Dim objDs As DataSet
        ' Upper bounds of 8 give nine slots, indexes 0 to 8. Names and values are matched by
        ' position, so both arrays must keep the same parameter order.
        Dim arrN(8) As String
        arrN(0) = "moperation"
        arrN(1) = "mregime"
        arrN(2) = "mcpc"
        arrN(3) = "mdescription"
        arrN(4) = "mcfz"
        arrN(5) = "mbond"
        arrN(6) = "mperformed_by"
        arrN(7) = "mdefault_social_fee_code"
        arrN(8) = "mdefault_admin_fee_code"
        Dim arrV(8) As String
        arrV(0) = moperation
        arrV(1) = mregime
        arrV(2) = mcpc
        arrV(3) = mdescription
        arrV(4) = mcfz
        arrV(5) = mbond
        arrV(6) = mperformed_by
        arrV(7) = mdefault_social_fee_code
        arrV(8) = mdefault_admin_fee_code

        ' generic_dataset receives the command type, the procedure name and the paired arrays, and
        ' returns the result set.
        objDs = generic_dataset(CommandType.StoredProcedure, "sp_cat_cpcs", arrN, arrV)

        Erase arrN
        Erase arrV
        Return objDs
    End Function

    Sub load_cpcs()
        Dim dbconexion As MySqlConnection
        Dim adp As MySqlDataAdapter
        Dim ds As DataSet
        dbconexion = New MySqlConnection(get_connection_string())
        ds = New DataSet

        Try
        dbconexion.Open()
        adp = New MySqlDataAdapter("sp_cat_cpcs", dbconexion)
        adp.SelectCommand.CommandType = CommandType.StoredProcedure
        ' STARTUP reads the catalog. Only the regime filter comes from the form; every other
        ' declared parameter is still supplied, with a placeholder X.
        adp.SelectCommand.Parameters.AddWithValue("@moperation", "STARTUP")
        adp.SelectCommand.Parameters.AddWithValue("@mregime", textregime.Text)
        adp.SelectCommand.Parameters.AddWithValue("@mcpc", "X")
        adp.SelectCommand.Parameters.AddWithValue("@mdescription", "X")
        adp.SelectCommand.Parameters.AddWithValue("@mcfz", "X")
        adp.SelectCommand.Parameters.AddWithValue("@mbond", "X")
        adp.SelectCommand.Parameters.AddWithValue("@mperformed_by", "X")
        adp.SelectCommand.Parameters.AddWithValue("@mdefault_social_fee_code", "X")
        adp.SelectCommand.Parameters.AddWithValue("@mdefault_admin_fee_code", "X")
        adp.Fill(ds)
        ' The result tables are used by position: 0 for the grid, 1 for social fees, 2 for admin
        ' fees. If the procedure returns fewer tables, these lines throw.
        GridControl1.DataSource = ds.Tables(0)
        With cbosocialfee.Properties
            .DataSource = ds.Tables(1)
            .DisplayMember = "description"
            .ValueMember = "fee_code"
            .NullText = "Social Fee"
        End With
        With cboadminfee.Properties
            .DataSource = ds.Tables(2)
            .DisplayMember = "description"
            .ValueMember = "fee_code"
            .NullText = "Admin Fee"
        End With
        Finally
            ' adp is still Nothing when Open fails, hence the check before disposing it.
            If adp IsNot Nothing Then adp.Dispose()
            dbconexion.Close()
            dbconexion.Dispose()
        End Try

    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        Dim dr As DataRow
        dr = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        Dim formulario As FrmMain
        ' Picker mode casts the owner to FrmMain, so these tags need the form to be shown with a
        ' FrmMain owner.
        If mcalled_by = "MAIN_SOCIAL" Or mcalled_by = "MAIN_ADMIN" Then
            formulario = Me.Owner
            With formulario
                If mcalled_by = "MAIN_SOCIAL" Then
                    .textsocialfeecode.Text = dr("default_social_fee_code")
                End If
                If mcalled_by = "MAIN_ADMIN" Then
                    .textadminfeecode.Text = dr("default_admin_fee_code")
                End If
            End With
            Me.Close()
        End If
        textcpc.Text = dr("code").ToString
        textcpcdescription.Text = dr("description").ToString
        textregime.EditValue = dr("regime").ToString
        textregimedescription.EditValue = dr("regime_description").ToString
        checkcfz.Checked = IIf(dr("cfz") = "Y", True, False)
        checkbonded.Checked = IIf(dr("bond") = "Y", True, False)
        cbosocialfee.EditValue = dr("default_social_fee_code")
        cboadminfee.EditValue = dr("default_admin_fee_code")
        btnsavecpc.Enabled = True
        ' MODIFY together with a read-only code box makes Save act on the shown code rather than
        ' on a new one.
        moperation = "MODIFY"
        textcpc.Properties.ReadOnly = True
        ' Both exemption buttons follow the checkcfz box as loaded from the row's cfz column. For
        ' example, cfz = Y enables both buttons.
        If checkcfz.Checked = True Then
            btnexceptions.Enabled = True
            btnadmin.Enabled = True
        Else
            btnexceptions.Enabled = False
            btnadmin.Enabled = False
        End If
        textcpcdescription.Focus()
    End Sub

    Private Sub btnexceptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexceptions.Click
        Dim frm As New FormSocialExemptions
        frm.textcpccode.Text = textcpc.Text
        frm.textregime.Text = textregime.Text
        ' The code type is set both on the visible box and on mcode_type. The admin button does
        ' the same with ADMIN.
        frm.textcodetype.Text = "SOCIAL"
        frm.mcode_type = "SOCIAL"
        frm.ShowDialog()
    End Sub

    Private Sub btnadmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadmin.Click
        Dim frm As New FormSocialExemptions
        frm.textcpccode.Text = textcpc.Text
        frm.textregime.Text = textregime.Text
        frm.textcodetype.Text = "ADMIN"
        frm.mcode_type = "ADMIN"
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' A single click only shows the row. It leaves the Save button as it was, and a pending
    ''' addition becomes a modification of the shown row.
    ''' </summary>
    Private Sub GridControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.Click
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        Dim dr As DataRow
        dr = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        textcpc.Text = dr("code").ToString
        textcpcdescription.Text = dr("description").ToString
        textregime.EditValue = dr("regime").ToString
        textregimedescription.EditValue = dr("regime_description").ToString
        checkcfz.Checked = IIf(dr("cfz") = "Y", True, False)
        checkbonded.Checked = IIf(dr("bond") = "Y", True, False)
        cbosocialfee.EditValue = dr("default_social_fee_code")
        cboadminfee.EditValue = dr("default_admin_fee_code")
        ' The code box stays locked here as well, so only New unlocks it.
        textcpc.Properties.ReadOnly = True
        If moperation = "ADDITION" Then
            moperation = "MODIFY"
        End If
    End Sub
End Class
