''' <summary>
''' Shows rotation records in a grid. Double-clicking a record copies its rotation number, arrival
''' date and location code into the owning main form's fields, warns that the vessel name may need a
''' manual update, and closes.
''' </summary>
Public Class FormRotation

    Private Sub GridControl1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Dim vform As FrmMain
        Dim drv As DataRow
        Dim mcurrent_row As Integer
        If GridView1.RowCount = 0 Then Exit Sub
        mcurrent_row = GridView1.FocusedRowHandle
        drv = GridView1.GetDataRow(mcurrent_row)
        ' The owner must be the FrmMain that opened this form, because its controls receive the
        ' copied values.
        vform = Me.Owner()
        Dim myrow As DataRow
        myrow = drv
        With vform
            .textmanifest_reference.Text = myrow.Item("rotation_number")
            .DtArrival_Date.EditValue = myrow.Item("arrival_date")
            .cbo_cat_goodsLocations.EditValue = myrow.Item("location_code")
        End With
        myrow = Nothing
        MessageBox.Show("The Rotation Number, Arrival Date and Location of Goods have been updated.  You may need to manually update the name of the Vessel.", "Rotation Number", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub
End Class
