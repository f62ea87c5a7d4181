''' <summary>
''' Lets the user pick a port from a grid filled by the sp_cat_locodes procedure and writes it into
''' the owner form. Loading shows the full list and a search narrows it. Enter or a double-click on
''' a row calls pick_port, which uses mloading_mode to choose the target fields and then closes the
''' form. Owner and mloading_mode must be set before the form is shown, because pick_port casts
''' Owner to the form type that the mode names.
''' </summary>
Public Class frmlocodes
    ''' <summary>
    ''' Set before showing the form: which port field of the owner the picked port fills.
    ''' "ORIGINAL" / "PREVIOUS": FrmMain's loading / previous port; "DEFAULT_ORIGINAL" /
    ''' "DEFAULT_PREVIOUS": FrmDefaultValues' loading / previous port.
    ''' </summary>
    Public mloading_mode As String = ""

    ''' <summary>
    ''' The two names and two values are paired by position, and both values go to the procedure as
    ''' strings.
    ''' </summary>
    Private Function sp_cat_locodes(ByVal moperation As String, ByVal msearch_string As String) As DataSet
        Dim mselectedparameter() As String = {"moperation", "msearch_string"}
        Dim mselectedvalue() As String = {moperation, msearch_string}
        Return DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_cat_locodes", mselectedparameter, mselectedvalue)
    End Function

    Private Sub frmlocodes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GridControl1.DataSource = sp_cat_locodes("SELECTION", "").Tables(0)
    End Sub

    Private Sub btnsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsearch.Click
        ' Matches anywhere in the code, the port name or the country.
        GridControl1.DataSource = sp_cat_locodes("SEARCH", "%" & textsearch.Text.Trim & "%").Tables(0)
        ' Focus moves to the grid only when the search found rows, so a following Enter picks the
        ' focused port. With no rows, focus stays in the search box.
        If GridView1.RowCount > 0 Then GridControl1.Focus()
    End Sub

    Private Sub textsearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textsearch.KeyDown
        ' Enter in the search box runs the same search as the button.
        If e.KeyCode = Keys.Enter Then btnsearch.PerformClick()
    End Sub

    Private Sub frmlocodes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub GridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridView1.KeyDown
        If e.KeyCode = Keys.Enter Then pick_port()
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.DoubleClick
        pick_port()
    End Sub

    ''' <summary>
    ''' Puts the focused port's code, and its name with the country, into the owner's fields.
    ''' </summary>
    Private Sub pick_port()
        ' An empty grid has no focused row to read, so nothing is picked and the form stays open.
        If GridView1.RowCount = 0 Then Exit Sub
        Dim currentrow As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        Dim mcode As String = currentrow("code").ToString()
        ' Only the description is trimmed. For example, description "Port A  " with country "XX"
        ' gives "Port A, XX".
        Dim mname As String = currentrow("description").ToString().Trim & ", " & currentrow("country").ToString()

        ' Any other mode, including the empty default, writes nothing, but the form still closes.
        ' If the mode names a form type that Owner is not, CType throws.
        Select Case mloading_mode
            Case "ORIGINAL"
                CType(Owner, FrmMain).textloadingPort.Text = mcode
                CType(Owner, FrmMain).textloadingname.Text = mname
            Case "PREVIOUS"
                CType(Owner, FrmMain).textPreviousPort.Text = mcode
                CType(Owner, FrmMain).textpreviousname.Text = mname
            Case "DEFAULT_ORIGINAL"
                CType(Owner, FrmDefaultValues).textloadingPort.Text = mcode
                CType(Owner, FrmDefaultValues).textLoadingName.Text = mname
            Case "DEFAULT_PREVIOUS"
                CType(Owner, FrmDefaultValues).textPreviousPort.Text = mcode
                CType(Owner, FrmDefaultValues).textPreviousName.Text = mname
        End Select
        Me.Close()
    End Sub

End Class
