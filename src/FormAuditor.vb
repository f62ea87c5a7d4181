' Fills a search-mode lookup from a stored-procedure result and sets both date pickers to today
' when the form loads. Picking a mode reads that mode's row and decides which input is shown and
' focused and which label text appears. The close button closes the form and the clear button
' hides the search panel.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Public Class FormAuditor
    Private mselection As String = ""
    Private Sub btnclear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclear.Click
        Me.searchpanel.HideImmediately()
    End Sub
    Private Sub btnclose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
    Private Sub FormAuditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Rows come from the first table returned for the AUDIT_STARTUP operation, and search_mode
        ' is both the display and value member, so EditValue holds the mode text itself.
        Dim dxs As DataSet = DataAccessLayer.generic_dataset(SQLTYPES.GENERAL, "sp_startup_controls", {"moperation"}, {"AUDIT_STARTUP"})
        With Me.lookupsearchmodes.Properties
            .DataSource = dxs.Tables(0)
            .DisplayMember = "search_mode"
            .ValueMember = "search_mode"
            .NullText = "Select Search Mode"
        End With
        Me.datestarting.EditValue = Date.Today
        Me.dateending.EditValue = Date.Today
        searchpanel.Show()
    End Sub
    Private Sub lookupsearchmodes_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lookupsearchmodes.EditValueChanged
        ' This is Nothing when no mode matches the current value, for example after clearing, so
        ' nothing changes.
        Dim dxs As DataRowView = Me.lookupsearchmodes.Properties.GetDataSourceRowByKeyValue(Me.lookupsearchmodes.EditValue)
        If dxs Is Nothing Then Return
        ' The label is reset on every change so a DATE mode's description does not stay after
        ' switching modes.
        Me.LabelControl2.Text = "Starting and Ending date "
        ' Rows without "Y" leave the input boxes exactly as the previous mode set them.
        If dxs("user_supplied") = "Y" Then
            Select Case dxs("search_type")
                ' DATE keeps whichever text box is currently visible and only relabels the date
                ' range.
                Case "DATE"
                    Me.datestarting.Focus()
                    Me.LabelControl2.Text = dxs("description")
                Case "INTEGER"
                    Me.textstring.Visible = False
                    Me.textinteger.Visible = True
                    Me.LabelControl4.Text = dxs("description")
                    Me.textinteger.Focus()
                Case "STRING"
                    Me.textstring.Visible = True
                    Me.textinteger.Visible = False
                    Me.LabelControl4.Text = dxs("description")
                    Me.textstring.Focus()
                ' Any unrecognised type shows the string box but does not move focus to it.
                Case Else
                    Me.textstring.Visible = True
                    Me.textinteger.Visible = False
                    Me.LabelControl4.Text = dxs("description")
            End Select
        End If


    End Sub
    Private Sub btndisplay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btndisplay.Click

        Dim str_select As Object = Me.lookupsearchmodes.EditValue
        Select Case str_select
            Case ""
                Exit Sub
            Case ""

            Case ""

            Case ""
            Case ""

        End Select


    End Sub


End Class
