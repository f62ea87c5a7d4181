Public Class frmItemHistory
    ' The caller fills textstocknumber and textitemname before showing the form.

    Private Sub frmItemHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ITEM_HISTORY lists the entry lines that carried this stock number, latest entry first.
        GridControl1.DataSource = utilities.sp_cat_inventory("ITEM_HISTORY", textstocknumber.EditValue & "", "", "", "", "", 0, 0, 0, "", "", "", 0, "", "", 0, 0, "", "", "", "", "", "", "", 0, musername).Tables(0)
    End Sub

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

End Class
