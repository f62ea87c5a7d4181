' A lookup dialog that lets the user pick a tariff entry or a CPC code from a grid and copies the
' chosen row's fields back into text boxes on the owning FrmMain. The public mcurrent_mode field,
' set before the form loads, picks the behaviour. "CPC" fills the grid on load from sp_cat_cpcs,
' using the regime chosen in the owner's combo. Any other value shows the tariff search menu,
' whose three items call tariff_search with different operations. Double-clicking a row writes
' back fields by the same mode and closes the dialog, so the owner must be a FrmMain.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraReports.UI

Public Class FrmLookup
    ''' <summary>
    ''' Must be set by the caller before the form is shown, because Load reads it to configure the
    ''' form; a value other than "CPC" or "TARIFF" gives the tariff layout but makes double-click
    ''' close without copying anything.
    ''' </summary>
    Public mcurrent_mode As String = ""

#Region " Local Variables "


#End Region

#Region " Controls Events "

    Private Sub FrmTariffLookup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

#End Region

#Region " Local Procedures "

    ''' <summary>
    ''' search_mode goes to the procedure as moperation; the empty check reads texttariffnumber
    ''' directly, not search_string, so it relies on callers passing that box's text.
    ''' </summary>
    Private Sub tariff_search(ByVal search_mode As String, ByVal use_substring_search As Boolean, ByVal search_string As String)

        If texttariffnumber.Text.Trim.Length = 0 Then
            MessageBox.Show("Please enter the Search String", "Tariff Search", MessageBoxButtons.OK, MessageBoxIcon.Information)
            texttariffnumber.Focus()
            Exit Sub
        End If
        ' Substring mode wraps the trimmed text in % on both sides, so "shoe" becomes "%shoe%";
        ' prefix mode only appends one, so "0101" becomes "0101%".
        If use_substring_search = True Then
            search_string = "%" & search_string.Trim() & "%"
        Else
            search_string = search_string.Trim() & "%"
        End If
        Dim mysql_conn As New MySqlConnection(utilities.get_connection_string())
        Dim returned_dataset As New DataSet
        mysql_conn.Open()
        Dim dataadapter_tariffs As New MySqlDataAdapter("sp_cat_tariff_book", mysql_conn)
        dataadapter_tariffs.SelectCommand.CommandType = CommandType.StoredProcedure
        dataadapter_tariffs.SelectCommand.Parameters.AddWithValue("moperation", search_mode)
        dataadapter_tariffs.SelectCommand.Parameters.AddWithValue("msearch_string", search_string)
        ' Finally closes the connection even when Fill throws; the exception still propagates,
        ' leaving the grid's previous data in place.
        Try
            dataadapter_tariffs.Fill(returned_dataset)
        Finally
            mysql_conn.Close()
        End Try


        ' Assumes the procedure returns at least one result set; Tables(0) fails otherwise.
        GridControl1.DataSource = returned_dataset.Tables(0)
        If GridView1.RowCount > 0 Then
            GridView1.Focus()
        End If
    End Sub

#End Region

#Region " Grid Events "

    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.DoubleClick
        ' Guards GetDataRow against an empty grid, where no row can be focused.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        ' Column names read below must match those the stored procedures return for each mode.
        Dim currentrow As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)

        Select Case mcurrent_mode
            Case "TARIFF"
                CType(Owner, FrmMain).texttariffnumber.Text = currentrow("tariff_no").ToString()
                CType(Owner, FrmMain).texttariffdescription.Text = currentrow("description").ToString()
                CType(Owner, FrmMain).textrptunits.Text = currentrow("rpt_unit").ToString()
            Case "CPC"
                CType(Owner, FrmMain).textregime.Text = currentrow("regime").ToString()
                CType(Owner, FrmMain).textcpc.Text = currentrow("code").ToString()

        End Select

        Me.Close()

    End Sub

#End Region

    Private Sub FrmLookup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If mcurrent_mode = "CPC" Then
            Dim mysql_conn As New MySqlConnection(utilities.get_connection_string())
            Dim returned_dataset As New DataSet
            mysql_conn.Open()
            Dim dataadapter_cpcs As New MySqlDataAdapter("sp_cat_cpcs", mysql_conn)
            dataadapter_cpcs.SelectCommand.CommandType = CommandType.StoredProcedure
            dataadapter_cpcs.SelectCommand.Parameters.AddWithValue("moperation", "REGIME")
            ' The regime currently selected on the owner filters the list; the remaining
            ' parameters get the fixed value "X", so the full parameter list is always supplied.
            dataadapter_cpcs.SelectCommand.Parameters.AddWithValue("mregime", CType(Owner, FrmMain).cbo_cat_regimes.EditValue)
            dataadapter_cpcs.SelectCommand.Parameters.AddWithValue("mcpc", "X")
            dataadapter_cpcs.SelectCommand.Parameters.AddWithValue("mdescription", "X")
            dataadapter_cpcs.SelectCommand.Parameters.AddWithValue("mcfz", "X")
            dataadapter_cpcs.SelectCommand.Parameters.AddWithValue("mperformed_by", main.musername)
            Try
                dataadapter_cpcs.Fill(returned_dataset)
            Finally
                mysql_conn.Close()
            End Try

            GridControl1.DataSource = returned_dataset.Tables(0)
            If GridView1.RowCount > 0 Then
                GridView1.Focus()
            End If
            Me.Text = "CPC Codes Lookup"
            ' CPC mode hides the tariff search drop-down and shows btnDisplay; tariff mode does
            ' the reverse, so each mode exposes only its own way of loading the grid.
            DropDownButton1.Visible = False
            btnDisplay.Visible = True
        Else
            Me.Text = "Tariff Lookup"
            DropDownButton1.Visible = True
            btnDisplay.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Only acts in CPC mode. It reloads the grid with operation "SELECTION" and passes "X" rather
    ''' than the owner's regime, unlike Load.
    ''' </summary>
    Private Sub btnDisplay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDisplay.Click
        If mcurrent_mode = "CPC" Then
            Dim mysql_conn As New MySqlConnection(utilities.get_connection_string())
            Dim returned_dataset As New DataSet
            mysql_conn.Open()
            Dim dataadapter_tariffs As New MySqlDataAdapter("sp_cat_cpcs", mysql_conn)
            dataadapter_tariffs.SelectCommand.CommandType = CommandType.StoredProcedure
            dataadapter_tariffs.SelectCommand.Parameters.AddWithValue("moperation", "SELECTION")
            dataadapter_tariffs.SelectCommand.Parameters.AddWithValue("mregime", "X")
            dataadapter_tariffs.SelectCommand.Parameters.AddWithValue("mcpc", "X")
            dataadapter_tariffs.SelectCommand.Parameters.AddWithValue("mdescription", "X")
            dataadapter_tariffs.SelectCommand.Parameters.AddWithValue("mcfz", "X")
            dataadapter_tariffs.SelectCommand.Parameters.AddWithValue("mperformed_by", main.musername)
            Try
                dataadapter_tariffs.Fill(returned_dataset)
            Finally
                mysql_conn.Close()
            End Try
            GridControl1.DataSource = returned_dataset.Tables(0)
            If GridView1.RowCount > 0 Then
                GridView1.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tariff number search matches by prefix only, while the item and additional description
    ''' searches below match anywhere in the text.
    ''' </summary>
    Private Sub barbtntariffnumber_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtntariffnumber.ItemClick

        tariff_search("TARIFF NUMBER", False, texttariffnumber.Text)
    End Sub

    Private Sub barbtnitem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnitem.ItemClick
        tariff_search("ITEM DESCRIPTION", True, texttariffnumber.Text)
    End Sub

    Private Sub barbtnadditional_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barbtnadditional.ItemClick
        tariff_search("ADDL DESCRIPTION", True, texttariffnumber.Text)
    End Sub
End Class
