Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors
Imports Entries.utilities
Partial Public Class FormPurchaseOrders
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds each order line flagged "Y" with a received quantity above zero to entry mentry_number,
    ''' then recalculates that entry's taxes once, after all lines are added.
    ''' </summary>
    Sub attach_items_to_entry(ByVal minvoice_number As String, ByVal mregime_code As String, _
                            ByVal mcpc_code As String, ByVal mprocedure_code As String, ByVal mrepresentative As String)
        Dim count As Integer
        Dim row As System.Data.DataRow
        Dim adp As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim ds As DataSet
        Dim mnet_value As Decimal = 0.0
        Dim mval As Decimal = 0.0
        Dim mvqty As Decimal = 0.0
        Dim mtariff_code As String = ""
        Dim mstock_code As String
        Dim mpackage_code As String = ""
        Dim mconnum As Integer
        Dim mbonded As String = ""

        mconnum = mentry_number

        count = GridView1.DataRowCount
        Dim mpr_code As String
        For i As Integer = 0 To count - 1
            ' Only the exact value "Y" includes a line.
            If GridView1.GetRowCellValue(i, "include") = "Y" Then
                If CDec(GridView1.GetRowCellValue(i, "received")) > 0 Then
                    mvqty = GridView1.GetRowCellValue(i, "received")
                    ' For example, 10 received at a price of 2.50 gives a net value of 25.00.
                    mnet_value = CDec(mvqty * GridView1.GetRowCellValue(i, "price")) 'note no freight here
                    mtariff_code = GridView1.GetRowCellValue(i, "tariff_no")
                    mstock_code = GridView1.GetRowCellValue(i, "stock_no")
                    mpackage_code = GridView1.GetRowCellValue(i, "package_code")

                    ' These weights are form-level fields, so each line overwrites them and the
                    ' last added line's values remain after the loop.
                    mgross_weight = GridView1.GetRowCellValue(i, "gross_weight")
                    mnet_weight = GridView1.GetRowCellValue(i, "net_weight")
                    mbonded = GridView1.GetRowCellValue(i, "bonded")
                    ' The rates depend on the agreement currently selected, and only the first row
                    ' returned is used.
                    ds = sp_cat_tariff_book("RATES", mtariff_code, "", cboagreement.EditValue, "", "", "", "", "", _
                                             "", "", "", "")
                    ' Currency, exchange rate, country, supplier and order number come from the
                    ' form, so every item added in this call shares them.
                    update_entry_items("ADDITION", "", mstock_code, mtariff_code, mvqty, GridView1.GetRowCellValue(i, "description"), _
                                       mgross_weight, mnet_weight, mpackage_code, mnet_value, 0, 0, lookupcurrency.EditValue, _
                                       CDec(textxchrate.EditValue), mregime_code, mcpc_code, mprocedure_code, 0.0, "", "1", 1, _
                                       lookupcountry.EditValue, ds.Tables(0).Rows(0).Item("rpt_unit").ToString, "", minvoice_number, _
                                       1, textordernumber.Text, "", CDec(ds.Tables(0).Rows(0).Item("id_rate")), CDec(ds.Tables(0).Rows(0).Item("gst_rate")), _
                                       CDec(ds.Tables(0).Rows(0).Item("et_rate")), CDec(ds.Tables(0).Rows(0).Item("rrd_rate")), cboagreement.EditValue, _
                                       mvqty, ds.Tables(0).Rows(0).Item("rrd_mode").ToString, ds.Tables(0).Rows(0).Item("supplementary1").ToString, _
                                       0, 0, 0, 0, 0, ds.Tables(0).Rows(0).Item("calculation_mode").ToString, 0, "", "", "", "", "", _
                                       0, "", "", 0, "", "", 0, "", "", mbonded, mconnum, 0, 0, 0, _
                                       convert_date_to_string(Date.Today), mrepresentative, musername, LookUpSupplier.EditValue, 0, _
                                       0, CInt(ds.Tables(0).Rows(0).Item("excise_rate")), CDec(ds.Tables(0).Rows(0).Item("rrdrate_id")), 0, 0, 0, 0, 0, 0, 0, 0, 0, "N", "P", 1, 0, 0, 0, "", "", "")
                End If
            End If

        Next
        ' make sure gst etc all pick up all

        refresh_tax_rates(mentry_number, False)


    End Sub
    ''' <summary>
    ''' Marks every grid row as included.
    ''' </summary>
    Private Sub btninclude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For i As Integer = 0 To GridView1.RowCount - 1
            Dim dr As System.Data.DataRow
            dr = GridView1.GetDataRow(i)
            dr("include") = "Y"
            ' Accepting changes leaves the row unchanged in the DataTable, so this flag is not
            ' seen as a pending edit.
            dr.AcceptChanges()

        Next

    End Sub
End Class
