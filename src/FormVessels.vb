' Maintains a vessel list on a form. On load, one "STARTUP" call to sp_cat_vessels returns three
' tables: countries, transport modes and the vessels shown in the grid. Double-clicking a row
' copies it into the editors and sets the shared moperation to "MODIFY", while the new button
' clears the editors and sets "ADDITION". Save sends moperation and the editor values to
' sp_cat_vessels and rebinds the grid to the first returned table, so one of those two paths must
' run first.
Imports DevExpress.XtraEditors.Repository

Public Class FormVessels

    ''' <summary>
    ''' Operation name sent on save; it stays empty until new or a double-click sets it.
    ''' </summary>
    Dim moperation As String = ""
    Dim merror_message As String = ""


    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub btnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclear.Click
        SearchPanel.HideImmediately()
    End Sub

    Private Sub FormVessels_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Table order matters here: 0 is countries, 1 is transport modes and 2 is the vessel list.
        Dim myds As DataSet = sp_cat_vessels("STARTUP", "", "", "", "", "", "")

        With lookupcountry.Properties
            .DataSource = myds.Tables(0)
            .DisplayMember = "description"
            .ValueMember = "code"
            .NullText = "Country where Registered"
        End With

        ' The repository items are bound to the same tables as the lookups, so codes show as
        ' descriptions there too.
        With RepositoryCountry
            .DataSource = myds.Tables(0)
            .DisplayMember = "description"
            .ValueMember = "code"
            .NullText = "Country where Registered"
        End With


        With lookuptransportation.Properties
            .DataSource = myds.Tables(1)
            .DisplayMember = "description"
            .ValueMember = "transport_code"
            .NullText = "Mode of Transport Type"
        End With


        With Repositorytransport
            .DataSource = myds.Tables(1)
            .DisplayMember = "description"
            .ValueMember = "transport_code"
            .NullText = "Mode of Transport Type"
        End With

        GridControl1.DataSource = myds.Tables(2)

    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' Nothing changes when the grid is empty or no data row has focus.
        If GridView1.RowCount = 0 Then Exit Sub

        Dim myrow As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        If myrow Is Nothing Then Exit Sub

        With myrow
            textvesselid.EditValue = .Item("vessel_code")
            textvesselname.EditValue = .Item("vessel_name")
            lookupcountry.EditValue = .Item("country_code")
            lookuptransportation.EditValue = .Item("transport_code")
            btnsave.Enabled = True
            moperation = "MODIFY"
            ' The id is locked while modifying, and the new button unlocks it.
            textvesselid.Properties.ReadOnly = True
            SearchPanel.HideImmediately()
        End With

    End Sub

    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        moperation = "ADDITION"
        btnsave.Enabled = True
        textvesselid.EditValue = ""
        textvesselname.EditValue = ""
        textvesselid.Properties.ReadOnly = False
        lookupcountry.EditValue = ""
        lookuptransportation.EditValue = ""

        textvesselid.Focus()
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        If DxValidationProvider1.Validate = False Then
            Exit Sub
        End If

        Try
            ' Argument order is operation, name, country, transport, vessel id, then the user name
            ' twice.
            Dim myds As DataSet = sp_cat_vessels(moperation, textvesselname.EditValue, lookupcountry.EditValue, lookuptransportation.EditValue, textvesselid.EditValue, musername, musername)
            ' Save is disabled after success until new or a double-click enables it again.
            btnsave.Enabled = False
            GridControl1.DataSource = myds.Tables(0)

        Catch
            Dim message_caption As String = "Vessel Controls."
            merror_message = Err.Description & "Error occurred while Saving " & message_caption & "  Process attempted by :" & musername & "/" & gdb_customer & "."
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while Saving " & message_caption & "  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving " & message_caption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

End Class
