''' <summary>
''' Lets the user tick previous-cost rows and appends each one as a new line on the owning
''' FormBills, then refreshes that form's grid and closes. Owner must be a FormBills.
''' </summary>
Public Class FormPreviousCost

    ''' <summary>
    ''' Holds the last line number used; the owner seeds it with its current row count.
    ''' </summary>
    Public mcounter As Integer = 0

    Private Sub btnadditem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadditem.Click
        For k = 0 To GridView1.DataRowCount - 1
            If GridView1.GetRowCellValue(k, GridView1.Columns("selected")) = "Y" Then
                mcounter += 1
                CType(Me.Owner, FormBills).dr = CType(Me.Owner, FormBills).dt.NewRow
                CType(Me.Owner, FormBills).dr("line_number") = mcounter
                CType(Me.Owner, FormBills).dr("quantity") = 1
                CType(Me.Owner, FormBills).dr("item_code") = GridView1.GetRowCellValue(k, GridView1.Columns("item_code"))
                CType(Me.Owner, FormBills).dr("amount") = GridView1.GetRowCellValue(k, GridView1.Columns("cost"))
                CType(Me.Owner, FormBills).dr("comments") = ""
                CType(Me.Owner, FormBills).dr("extended") = GridView1.GetRowCellValue(k, GridView1.Columns("cost"))
                CType(Me.Owner, FormBills).dr("activity") = "Delete item"
                CType(Me.Owner, FormBills).dt.Rows.Add(CType(Me.Owner, FormBills).dr)
                ' The owner's table is added to its DataSet only while the set is still empty.
                If CType(Me.Owner, FormBills).ds.Tables.Count = 0 Then
                    CType(Me.Owner, FormBills).ds.Tables.Add(CType(Me.Owner, FormBills).dt)
                End If
            End If
        Next k
        '
        '   Refresh grid.
        '
        If CType(Me.Owner, FormBills).ds.Tables.Count > 0 Then
            CType(Me.Owner, FormBills).GridControl2.DataSource = CType(Me.Owner, FormBills).ds.Tables(0)
        End If
        ' Issuing is enabled even when no row was ticked.
        CType(Me.Owner, FormBills).btnissue.Enabled = True
        Me.Close()
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub
End Class
