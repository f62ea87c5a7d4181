' Shows the item lines of one entry in a grid, queried according to the grouping mode picked in a
' combo box. The caller sets mentry_number before the grouping button is pressed, since its
' handler passes that value as a query parameter to DataAccessLayer.generic_dataset and binds the
' first returned table to GridControl1.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Data.PivotGrid
Imports DevExpress.XtraPivotGrid

Public Class formitems

    Public mentry_number As Integer = 0
    Public mentry_group As Integer = 0

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub


    Private Sub formitems_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load : End Sub

    Private Sub btngrouping_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngrouping.Click
        Dim Ds As DataSet, dscols As String() = Nothing, dsdata As String() = Nothing, mSQL1 As String = "", mgroup As String
        ' The grid is cleared first, so a mode that builds no query leaves it empty instead of
        ' showing the previous result.
        GridControl1.DataSource = Nothing
        mgroup = cbogroupingmode.Text

        If mgroup = "TARIFF_NUMBER" Then
            ' The left outer join keeps item lines with no matching vehicle row, and their vin
            ' comes back null; grouping by every selected column merges identical lines into one
            ' row.
            mSQL1 = "select tariff_no, country_code, regime_code, cpc_code, procedure_code, ec_code, license_number, preceeding_code,"
            mSQL1 = mSQL1 & " currency_code, vin, entry_code, id_rate, gst_rate, et_rate, rrd_rate, excise_rate from data_entry_items d left outer join data_vehicles v on d.entry_no = v.entry_no and d.line_number = v.line_no"
            mSQL1 = mSQL1 & " where(d.entry_no = @mentry_number And entry_group < 900)"
            mSQL1 = mSQL1 & " group by tariff_no, country_code, regime_code, cpc_code, procedure_code, ec_code, license_number, preceeding_code, currency_code, vin, entry_code, id_rate, gst_rate, et_rate, rrd_rate, excise_rate"
            mSQL1 = mSQL1 & " order by tariff_no, country_code, regime_code, cpc_code, procedure_code, ec_code, license_number, preceeding_code, currency_code, vin, entry_code "

        ElseIf mgroup = "LINE ITEM" Then
        ElseIf mgroup = "TARIFF GROUPING" Then
        ElseIf mgroup = "INVOICE SEQUENCE" Then
        ElseIf mgroup = "COUNTRY GROUPING" Then
        ElseIf mgroup = "NO GROUPING" Then
        End If
        If mSQL1 = "" Then
            Exit Sub
        Else
            ' Names and values are paired by position, so both arrays must keep the same order.
            dscols = {"@mentry_number", "@mgroup"}
            dsdata = {mentry_number, mentry_group}
            Ds = DataAccessLayer.generic_dataset(CommandType.Text, mSQL1, dscols, dsdata)
            GridControl1.DataSource = Ds.Tables(0)
        End If
    End Sub
End Class
