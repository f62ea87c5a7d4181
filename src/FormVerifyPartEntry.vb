Public Class FormVerifyPartEntry

    ''' <summary>
    ''' Set before showing the form: the entry and its part (entry code) to check against the bond.
    ''' </summary>
    Public mentry_number As Integer = 0
    Public mpartentry As String = ""

    Private Sub FormVerifyPartEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mselectedparameter() As String = {"mentry_no", "mentry_code"}
        Dim mselectedvalue() As String = {mentry_number, mpartentry}
        Dim myds As DataSet = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_verify_part_entry", mselectedparameter, mselectedvalue)
        ' Table 0: the part's summary lines with the bond flag of their regime / CPC; table 1: what the warehouse ledger holds for the part.
        GridControl1.DataSource = myds.Tables(0)
        GridControl2.DataSource = myds.Tables(1)
        LabelControl1.Text = "Entry No. " & mentry_number & "  Part " & mpartentry & ":  " & myds.Tables(0).Select("bond = 'Y'").Length & " line(s) to bond, " & myds.Tables(1).Rows.Count & " line(s) in the warehouse ledger."
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

End Class
