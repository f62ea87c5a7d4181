' Builds and holds the form's MySQL connection from the server, database, user and password boxes,
' and sends the import button to an import routine chosen by the mode text. open_connection stores
' the connection in the shared field myconnection, which get_vessel_code later queries, so a
' successful connect must come before vessel lookups. The inventory import walks the grid rows and
' skips stock numbers already in cat_inventory. It swaps unknown tariff numbers for a default and
' adds the rest through a utilities helper on its own connection.
Imports MySql.Data.MySqlClient
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class BrokerageDBImport
   Inherits DevExpress.XtraEditors.XtraForm

   Private Sub open_connection()
      Try
         ' Closes any earlier connection before replacing it, so reconnecting does not leave the
         ' old one open.
         If myconnection IsNot Nothing Then myconnection.Close()
         mconnectionstring = "Data Source=" + Me.textserveraddress.Text + ";Database=" + Me.textdatabase.Text + ";User ID=" + Me.textusername.Text + ";Password=" + Me.textpassword.Text + ";"
         myconnection = New MySqlConnection(mconnectionstring)
         myconnection.Open()
         ' Only an open connection enables groupControlRead and shows the connection string;
         ' otherwise both are reset.
         If myconnection.State = ConnectionState.Open Then
            textstatus.BackColor = System.Drawing.Color.Green
            TextConnectionString.Text = mconnectionstring
            Me.groupControlRead.Enabled = True
         Else
            textstatus.BackColor = System.Drawing.Color.Red
            TextConnectionString.Text = ""
            Me.groupControlRead.Enabled = False
         End If
      Catch
         ' Any exception, such as a bad host or login, disables reading and reports the error,
         ' leaving the status colour as it was.
         groupControlRead.Enabled = False
         MessageBox.Show(Err.Description, "Unable to establish connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
      End Try
      Return
   End Sub

   Private Sub close_connection()
      ' Expects myconnection to have been assigned by open_connection.
      myconnection.Close()
   End Sub

   Private Sub btnconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnconnect.Click
      ' The validation provider must pass on the input fields before a connection is tried.
      If DxValidationProvider1.Validate() = False Then
         Return
      End If
      open_connection()
   End Sub

   Private Sub btndisconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndisconnect.Click
      myconnection.Close()
      ' After Close the state is normally no longer Open, so the status turns red.
      If myconnection.State = ConnectionState.Open Then
         textstatus.BackColor = System.Drawing.Color.Green
      Else
         textstatus.BackColor = System.Drawing.Color.Red
      End If
   End Sub

   Private Sub import_invent()
      Dim msg As String
      Dim insertcount As Integer = 0
      Dim mcolumn As String = ""
      Dim duplicatecount As Integer = 0
      Dim mconnection As MySqlConnection
      Dim irow As Integer
      Dim mrecord As DataRow
      Dim mtariff_no As String

      msg = "Import Inventory from local table now ?"
      If MessageBox.Show(msg, "Confirm Inventory Data Import", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
         GoTo EndProcedure
      End If
      insertcount = 0
      duplicatecount = 0

      mconnection = New MySqlConnection(utilities.get_connection_string)
      mtariff_no = ""
      Try
         mconnection.Open()
         ' Rows are read through the grid view by row handle from 0 to RowCount - 1.
         For irow = 0 To Me.GridView1.RowCount - 1
            mrecord = Me.GridView1.GetDataRow(irow)
            mcolumn = "SELECT  * FROM cat_inventory where stock_no = '" + MySqlHelper.EscapeString(mrecord.Item("stock_no").ToString) + "'"
            ' A row is added only when no cat_inventory record has the same stock_no; existing
            ' stock numbers are skipped without notice.
            If utilities.select_records(mcolumn, mconnection).Tables(0).Rows.Count = 0 Then
               With mrecord
                  mtariff_no = .Item("tariff_no").ToString
                  mcolumn = "SELECT  tariff_no FROM cat_tariff_book where tariff_no = '" + MySqlHelper.EscapeString(If(mtariff_no, "")) + "'"
                  If utilities.select_records(mcolumn, mconnection).Tables(0).Rows.Count = 0 Then
                     ' For example, a tariff_no of "1234.5678" with no match in cat_tariff_book is
                     ' stored as "0000.0000".
                     mtariff_no = "0000.0000"
                  End If
                  ' The fixed literals and empty strings fill stored-procedure parameters that the
                  ' grid row does not supply, and the current user from main is passed last.
                  utilities.sp_cat_inventory("ADDITION", .Item("stock_no"), .Item("dept"), .Item("item_name"), "", .Item("packaged"), .Item("stock_qty"), .Item("wgt_fac"), .Item("wgt_gr"), mtariff_no,
                                             .Item("eccode"), .Item("cpc"), .Item("wholesale"), .Item("warehouse_code"), .Item("baha"), .Item("control_retail"), .Item("control_wholesale"),
                                              "IM4", .Item("supplier"), "US", .Item("order_no"), "000", .Item("catalog_code"), "", .Item("retail"), main.musername)
               End With
               insertcount = insertcount + 1
            End If
         Next
         mconnection.Close()
         ' The count covers only rows newly added, not skipped duplicates.
         MessageBox.Show(insertcount & " records have been imported into the users table.", "Security: Users Importation", MessageBoxButtons.OK, MessageBoxIcon.Information)
      Catch
         mconnection.Close()
         MessageBox.Show(Err.Description, "Errors Encountered", MessageBoxButtons.OK, MessageBoxIcon.Information)
      End Try
EndProcedure:
   End Sub
   Private Sub btnImportTable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImportTable.Click
      Call import_data(TextMode.Text)
   End Sub
   Private Sub import_data(ByVal datamode As String)
      ' Importers and suppliers share one routine that gets the mode value, ENTRIES-C does
      ' nothing, and any unknown mode just returns.
      Select Case datamode
         Case "INVENTORY"
            Call import_invent()
         Case "OFFICERS"
            Call import_officers()
         Case "IMPORTERS"
            Call import_importers_suppliers(Me.TextMode.EditValue)
         Case "SUPPLIERS"
            Call import_importers_suppliers(Me.TextMode.EditValue)
         Case "WAREHOUSE"
            Call import_warehouse(Me.TextMode.EditValue)
         Case "ENTRIES-H"
            Call import_headers(Me.TextMode.EditValue)
         Case "ENTRIES-L"
            Call import_entry_lines()
         Case "ENTRIES-B"
            Call import_bodies()

         Case "ENTRIES-C"

         Case "ENTRY-DATES"
            Call date_mode("UPLOAD")
         Case Else

            Return
      End Select
   End Sub

   Private Function get_vessel_code(ByVal mvessel_name As String) As String
      Dim mrecords As DataSet
      Dim mcolumn As String
      get_vessel_code = ""
      mcolumn = "SELECT code FROM control_codes where codetype = 'VESSEL' and  short_description = '" + MySqlHelper.EscapeString(If(mvessel_name, "")) + "'"
      mrecords = utilities.select_records(mcolumn, myconnection)
      ' Returns an empty string when no VESSEL control code has this short description; if several
      ' match, the first row's code is used.
      If mrecords.Tables(0).Rows.Count = 0 Then
         get_vessel_code = ""
      Else
         get_vessel_code = mrecords.Tables(0).Rows(0).Item("code")
      End If
   End Function

End Class
