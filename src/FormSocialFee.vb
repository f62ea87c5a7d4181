' Edits the social (additional) fee catalog or the admin fee catalog, or lets the main form pick a
' fee code, depending on mcurrent_mode. The caller sets that mode before the form loads. Load
' fills the grid with a SELECTION call to the matching utilities wrapper. In the MAIN_ modes a
' double-click writes fee_code into the owner FrmMain and closes. In the editing modes moperation
' becomes ADDITION via btnregular or MODIFY via a double-click, and save sends it to the wrapper
' and rebinds the grid to the returned table.
Imports System.Data.SqlClient

Public Class FormSocialFee
    ''' <summary>
    ''' Sent verbatim as the operation argument on save; stays empty until btnregular or a grid
    ''' double-click sets it.
    ''' </summary>
    Dim moperation As String = ""
    ''' <summary>
    ''' Recognised values are SOCIAL_FEE, MAIN_SOCIAL, ADMIN_FEE and MAIN_ADMIN; any other value
    ''' loads the admin catalog but makes double-click and save do nothing.
    ''' </summary>
    Public mcurrent_mode As String = ""

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Setting checkcif raises CheckedChanged only if it was unchecked, which then locks textbase
    ''' to CIF.
    ''' </summary>
    Private Sub btnregular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnregular.Click
        moperation = "ADDITION"
        textcalculationmode.Text = "REGULAR"
        textfeecode.Text = ""
        textregime.Text = "ALL"
        textcpccode.Text = "ALL"
        texthsnumber.Text = "ALL"
        btnsave.Enabled = True
        checkcif.Checked = True
    End Sub


    Private Sub FormSocialFee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the two SOCIAL modes read the additional catalog; every other mode falls to the
        ' admin wrapper, which takes no user-name argument.
        If mcurrent_mode = "SOCIAL_FEE" Or mcurrent_mode = "MAIN_SOCIAL" Then
            GridControl1.DataSource = utilities.sp_cat_fees_additional("SELECTION", "", 0, "", "", "", 0, "", "").Tables(0)
            labelmode.Text = "SOCIAL FEE CONFIGURATION"
        Else
            GridControl1.DataSource = utilities.sp_cat_fees_admin("SELECTION", "", 0, "", "", "", 0, "").Tables(0)
            labelmode.Text = "ADMIN FEE CONFIGURATION"
        End If
        ' Picker modes only select an existing code, so new entries cannot be started.
        If mcurrent_mode = "MAIN_SOCIAL" Or mcurrent_mode = "MAIN_ADMIN" Then
            btnregular.Enabled = False
        End If
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' Guards both an empty grid and a focused handle that yields no data row.
        If GridView1.RowCount = 0 Then Exit Sub
        Dim mdrow As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle())
        If mdrow Is Nothing Then Exit Sub
        Select Case Me.mcurrent_mode


            Case "MAIN_SOCIAL"
                ' The owner must be a FrmMain, otherwise the conversion throws.
                Dim mform As FrmMain = Me.Owner
                mform.textsocialfeecode.Text = mdrow("fee_code")
                Me.Close()

            Case "SOCIAL_FEE"
                moperation = "MODIFY"

                textcalculationmode.Text = mdrow("extension_mode")
                textfeecode.Text = mdrow("fee_code")
                textdescription.Text = mdrow("description")
                textrate.Text = mdrow("rate")
                textbase.Text = mdrow("unit")
                textcoefficient.Text = mdrow("coefficient")
                ' Runs after unit is loaded, so for a Y row whose check state changes,
                ' CheckedChanged overwrites textbase with CIF.
                checkcif.Checked = IIf(mdrow("cif") = "Y", True, False)
                ' REGULAR rows carry the ALL values btnregular fills in, so the regime, CPC and
                ' tariff selectors stay disabled.
                If mdrow("extension_mode") = "REGULAR" Then
                    btnregime.Enabled = False
                    btncpc.Enabled = False
                    btntariff.Enabled = False
                Else
                    btnregime.Enabled = True
                    btncpc.Enabled = True
                    btntariff.Enabled = True
                End If
                btnsave.Enabled = True

            Case "MAIN_ADMIN"
                Dim mform As FrmMain = Me.Owner
                mform.textadminfeecode.Text = mdrow("fee_code")
                Me.Close()

            Case "ADMIN_FEE"
                moperation = "MODIFY"

                textcalculationmode.Text = mdrow("extension_mode")
                textfeecode.Text = mdrow("fee_code")
                textdescription.Text = mdrow("description")
                textrate.Text = mdrow("rate")
                textbase.Text = mdrow("unit")
                textcoefficient.Text = mdrow("coefficient")
                checkcif.Checked = IIf(mdrow("cif") = "Y", True, False)
                If mdrow("extension_mode") = "REGULAR" Then
                    btnregime.Enabled = False
                    btncpc.Enabled = False
                    btntariff.Enabled = False
                Else
                    btnregime.Enabled = True
                    btncpc.Enabled = True
                    btntariff.Enabled = True
                End If
                btnsave.Enabled = True

        End Select
    End Sub


    ''' <summary>
    ''' Unchecking only unlocks textbase; the CIF text stays until the user edits it.
    ''' </summary>
    Private Sub checkcif_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkcif.CheckedChanged
        If checkcif.Checked Then
            textbase.Properties.ReadOnly = True
            textbase.Text = "CIF"
        Else
            textbase.Properties.ReadOnly = False
        End If
    End Sub


    Private Sub btnextension_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnextension.Click
    End Sub

  
    Private Sub btnregime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnregime.Click
        Using mform As New formregimes
            mform.ShowDialog()
        End Using
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        If moperation = "ADDITION" Then
            If mcurrent_mode = "ADMIN_FEE" Then
                ' The admin call passes textbase.EditValue, whereas the social call passes
                ' textbase.Text plus the current main.musername.
                GridControl1.DataSource = utilities.sp_cat_fees_admin(moperation, textfeecode.Text, textrate.EditValue, textbase.EditValue, IIf(checkcif.Checked, "Y", "N"), textdescription.Text, textcoefficient.EditValue, textcalculationmode.Text).Tables(0)
            End If
            If mcurrent_mode = "SOCIAL_FEE" Then
                GridControl1.DataSource = utilities.sp_cat_fees_additional(moperation, textfeecode.Text, textrate.EditValue, textbase.Text, IIf(checkcif.Checked, "Y", "N"), textdescription.Text, textcoefficient.EditValue, textcalculationmode.Text, main.musername).Tables(0)
            End If

            ' Without this exit, an addition would fall through and repeat the same call below.
            Exit Sub
        End If

        ' Reached for MODIFY or an empty moperation; the calls match the addition block except for
        ' the operation string.
        If mcurrent_mode = "ADMIN_FEE" Then
            GridControl1.DataSource = utilities.sp_cat_fees_admin(moperation, textfeecode.Text, textrate.EditValue, textbase.EditValue, IIf(checkcif.Checked, "Y", "N"), textdescription.Text, textcoefficient.EditValue, textcalculationmode.Text).Tables(0)
        End If

        If mcurrent_mode = "SOCIAL_FEE" Then
            GridControl1.DataSource = utilities.sp_cat_fees_additional(moperation, textfeecode.Text, textrate.EditValue, textbase.Text, IIf(checkcif.Checked, "Y", "N"), textdescription.Text, textcoefficient.EditValue, textcalculationmode.Text, main.musername).Tables(0)
        End If
    End Sub


End Class
