' Lets the user load one source table at a time into GridControl1 and then push imported data into
' the entry tables. Each load button sets TextMode to a tag for the data set and binds the results
' of select_records over myconnection to the grid. When rows come back, it also enables
' btnImportTable and btnclear and shows the row count. import_headers reads whatever rows
' GridView1 currently shows, so a load must come before it. import_links opens its own connection
' and copies bonding numbers from the warehouse ledger onto entry items, while SimpleButton2 hands
' off to import_charges after a confirmation.
Imports MySql.Data.MySqlClient

Partial Public Class BrokerageDBImport
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each grid row has its nullable fields replaced with defaults and is passed to
    ''' sp_data_entryheader as an "ADDITION", one call per row. mdata_type is used only to word the
    ''' confirmation prompt.
    ''' </summary>
    Private Sub import_headers(ByVal mdata_type As String)
        Dim mdata As DataSet
        Dim morig_fz As String = ""
        Dim mlast_port As String = ""

        ' The connection comes from get_connection_string and is closed on both the success path
        ' and the Catch path.
        Dim cnDB As New MySql.Data.MySqlClient.MySqlConnection(get_connection_string)

        Try
            Dim myrow As DataRow
            Dim xx As Integer
            Dim mdoc_number As String
            Dim morigin As String
            Dim mdeclaration_type As String
            Dim mloading_code As String
            Dim minvoice_number As String
            Dim mdischarge_code As String
            Dim mdelivery_terms As String
            Dim mbank_account As String
            Dim mlocation_code As String
            Dim moffice_code As String
            Dim mprevious_doc As String
            Dim mentry_type As String
            Dim mlic_b As String
            Dim mref As String
            Dim mdate_in As Date
            Dim minvoice_date As Date
            Dim mdate_out As Date
            Dim mreference_code As String
            Dim mtransmission As String
            Dim mstatus As String
            Dim mrate As Decimal
            Dim mincoterms As String
            Dim mgrouping As String
            Dim mmaster_doc As String
            Dim mawb As String
            Dim mcont_no As String
            Dim mdue_date As Date
            Dim mamended_from As String
            Dim mrepresentative As String
            Dim mdeliv_code As String
            Dim mtransaction_master As Integer
            Dim mprevious_bl As String
            Dim mvessel As String
            Dim mbank_code As String
            Dim mrotation As String
            Dim mtop As String
            Dim mop_reference As String
            Dim mcode_type As String
            Dim m4661s As String
            Dim m61s As String
            Dim m86s As String
            Dim m8925s As String

            ' Answering No returns before the connection is opened or any row is read.
            If MessageBox.Show("Import " & mdata_type & " from local table now ?", "Transaction Confirmation.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' mreference_code and mbank_code keep these values for every row, while the other
            ' defaults are overwritten per row by the branches inside the loop.
            xx = 0
            mvessel = ""
            mreference_code = "MFN"
            mdoc_number = ""
            mbank_code = "BZ"
            mentry_type = "ORIGINAL"


            mdeclaration_type = "IM4"
            mtransaction_master = 1
            mlast_port = ""
            mbank_account = ""

            cnDB.Open()
            ' Rows are taken in the grid's current view order, and GetDataRow returns the bound
            ' DataRow. Columns such as doc, entry_no, vessel, entry_status, last_grouping,
            ' date_in, invoice_date and due_date are read directly, so the loaded table must
            ' contain them.
            For x As Integer = 0 To GridView1.RowCount - 1
                myrow = GridView1.GetDataRow(x)
                With myrow

                    mdoc_number = .Item("doc")
                    ' Only an entry_type of exactly "B" becomes "FROM BOND"; a null or any other
                    ' value gives "ORIGINAL".
                    If Not IsDBNull(.Item("entry_type")) AndAlso .Item("entry_type") = "B" Then mentry_type = "FROM BOND" Else mentry_type = "ORIGINAL"
                    If IsDBNull(.Item("declaration_type")) OrElse .Item("declaration_type") = "" Then mdeclaration_type = "IM4" _
                        Else mdeclaration_type = .Item("declaration_type")
                    ' Val takes the leading number of the text, so "3" gives 3 and "3A" also gives
                    ' 3. A null or blank value skips Val and uses 1.
                    If IsDBNull(.Item("transaction_master")) OrElse .Item("transaction_master") = "" Then mtransaction_master = 1 _
                        Else mtransaction_master = Val(.Item("transaction_master"))

                    ' The origin is prefixed to the port, defaulting to "US" when originate is
                    ' null. For example, originate "JM" with last_port "KIN" gives "JMKIN", and a
                    ' null originate with "MIA" gives "USMIA". A blank or null last_port uses
                    ' "USMIA" outright.
                    If IsDBNull(.Item("last_port")) OrElse .Item("last_port") = "" Then mlast_port = "USMIA" _
                        Else mlast_port = IIf(IsDBNull(.Item("originate")), "US", .Item("originate")) & .Item("last_port")

                    ' The account is the trimmed bank_code, a hyphen and bank_branch, so " 123 "
                    ' with "01" gives "123-01". A null or blank bank_code uses the fixed default
                    ' string instead.
                    If IsDBNull(.Item("bank_code")) OrElse .Item("bank_code") = "" Then mbank_account = "76003750111-ALB" Else _
                        mbank_account = Trim(.Item("bank_code")) + "-" + .Item("bank_branch")

                    ' Mid keeps at most the first 10 characters, so "ABCDEFGHIJKL" becomes
                    ' "ABCDEFGHIJ" and shorter names pass unchanged.
                    mvessel = Mid(.Item("vessel"), 1, 10)

                    ' Nullable text columns become "" and nullable numbers become 0 through IIf.
                    ' date_in is sent twice and ref twice. Status "UNLOCKED", the current user,
                    ' today's date, the gbol_* values and the trailing fixed literals are the same
                    ' for every row.
                    mdata = sp_data_entryheader("ADDITION", .Item("entry_no"), mentry_type, IIf(IsDBNull(.Item("originate")), "", .Item("originate")), IIf(IsDBNull(.Item("lic")), "", .Item("lic")), IIf(IsDBNull(.Item("sup_code")), "", .Item("sup_code")), IIf(IsDBNull(.Item("cur_code")), "", .Item("cur_code")),
                    mdeclaration_type, mlast_port, IIf(IsDBNull(.Item("delivery_terms")), "", .Item("delivery_terms")), mbank_account, IIf(IsDBNull(.Item("top")), "", .Item("top")),
                    IIf(IsDBNull(.Item("location_code")), "", .Item("location_code")), IIf(IsDBNull(.Item("office_code")), "", .Item("office_code")), IIf(IsDBNull(.Item("lic_b")), "", .Item("lic_b")), IIf(IsDBNull(.Item("loading_code")), "", .Item("loading_code")), IIf(IsDBNull(.Item("discharge_code")), "", .Item("discharge_code")),
                    IIf(IsDBNull(.Item("rotation")), "", .Item("rotation")), IIf(IsDBNull(.Item("invoice_number")), "", .Item("invoice_number")), IIf(IsDBNull(.Item("ref")), "", .Item("ref")), convert_date_to_string(.Item("date_in")),
                    convert_date_to_string(.Item("invoice_date")), convert_date_to_string(.Item("date_in")), "Y", musername, convert_date_to_string(Date.Today), "UNLOCKED", mvessel, .Item("entry_status"), IIf(IsDBNull(.Item("exch_rate")), 0, .Item("exch_rate")),
                    mreference_code, .Item("last_grouping"), mdoc_number, IIf(IsDBNull(.Item("awb")), "", .Item("awb")), IIf(IsDBNull(.Item("cont_no")), "", .Item("cont_no")), convert_date_to_string(.Item("due_date")),
                    IIf(IsDBNull(.Item("ref")), "", .Item("ref")), IIf(IsDBNull(.Item("representative")), "", .Item("representative")), mbank_code, mtransaction_master, musername, IIf(IsDBNull(.Item("loss_rate")), 0, .Item("loss_rate")), "", "", 2, "",
                    Date.Today, "", Date.Today, gbol_nature_code, gbol_type_code, gbol_freight_code, "", 0, 0, 0, 0)

                    ' xx counts processed rows. When it reaches exactly 4050, a modal box halts
                    ' the loop until it is dismissed, and processing then continues.
                    xx = xx + 1
                    If xx = 4050 Then
                        MessageBox.Show(" ", "wait right here")
                    End If
                End With
            Next
            cnDB.Close()
            MessageBox.Show(" records have been imported into the header table.", "Imported Datafile", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch
            cnDB.Close()
            MessageBox.Show(Err.Description, "Errors Encountered", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The load handlers all follow one pattern: set the TextMode tag, bind the query result, then
    ''' enable the buttons and show the count. With zero rows the buttons keep their earlier state,
    ''' and labelrecords keeps its earlier text.
    ''' </summary>
    Private Sub btnusers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnusers.Click
        TextMode.Text = "OFFICERS"
        Dim vtable As String = "select * from officers"
        GridControl1.DataSource = select_records(vtable, myconnection).Tables(0)
        If GridView1.RowCount > 0 Then
            btnImportTable.Enabled = True
            btnclear.Enabled = True
            labelrecords.Text = "Records Found:" & GridView1.RowCount.ToString
        End If
    End Sub

    ''' <summary>
    ''' Clearing blanks TextMode and unbinds the grid, but leaves btnImportTable's state and
    ''' labelrecords' text as they were.
    ''' </summary>
    Private Sub btnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclear.Click
        TextMode.Text = ""
        btnclear.Enabled = False
        GridControl1.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' The record label starts empty until a load handler finds rows.
    ''' </summary>
    Private Sub BrokerageDBImport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        labelrecords.Text = ""
    End Sub

    Private Sub btmimporters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmimporters.Click
        TextMode.Text = "IMPORTERS"
        ' Importers and suppliers share importer_codes and are told apart only by code_type, 'I'
        ' here and 'S' in btnsuppliers_Click.
        Dim vtable As String = "select * from importer_codes where code_type = 'I'"
        GridControl1.DataSource = select_records(vtable, myconnection).Tables(0)
        If GridView1.RowCount > 0 Then
            btnImportTable.Enabled = True
            btnclear.Enabled = True
            labelrecords.Text = "Records Found:" & GridView1.RowCount.ToString
        End If
    End Sub

    Private Sub btnsuppliers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsuppliers.Click
        TextMode.Text = "SUPPLIERS"
        Dim vtable As String = "select * from importer_codes where code_type = 'S'"
        GridControl1.DataSource = select_records(vtable, myconnection).Tables(0)
        If GridView1.RowCount > 0 Then
            btnImportTable.Enabled = True
            btnclear.Enabled = True
            labelrecords.Text = "Records Found:" & GridView1.RowCount.ToString
        End If
    End Sub

    Private Sub btninventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btninventory.Click
        TextMode.Text = "INVENTORY"
        ' Inventory rows arrive sorted by tariff_no, and the grid shows them in that order unless
        ' the user re-sorts.
        Dim vtable As String = "select * from invent order by tariff_no "
        GridControl1.DataSource = select_records(vtable, myconnection).Tables(0)
        If GridView1.RowCount > 0 Then
            btnImportTable.Enabled = True
            btnclear.Enabled = True
            labelrecords.Text = "Records Found:" & GridView1.RowCount.ToString
        End If
    End Sub

    Private Sub btnbondeditems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbondeditems.Click
        TextMode.Text = "WAREHOUSE"
        Dim vtable As String = "select * from master_warehouse"
        GridControl1.DataSource = select_records(vtable, myconnection).Tables(0)
        If GridView1.RowCount > 0 Then
            btnImportTable.Enabled = True
            btnclear.Enabled = True
            labelrecords.Text = "Records Found:" & GridView1.RowCount.ToString
        End If
    End Sub

    ''' <summary>
    ''' Maps a one-letter code to its position in the alphabet: "A" gives 1, "M" gives 13 and "Z"
    ''' gives 26. Any string that matches none of the cases, including an empty one, returns the
    ''' initial 0.
    ''' </summary>
    Private Function convert_multiple(ByVal mmultiple As String) As Integer
        Dim mcode_page As Integer = 0
        Select Case mmultiple
            Case "A"
                mcode_page = 1
            Case "B"
                mcode_page = 2
            Case "C"
                mcode_page = 3
            Case "D"
                mcode_page = 4
            Case "E"
                mcode_page = 5
            Case "F"
                mcode_page = 6
            Case "G"
                mcode_page = 7
            Case "H"
                mcode_page = 8
            Case "I"
                mcode_page = 9
            Case "J"
                mcode_page = 10
            Case "K"
                mcode_page = 11
            Case "L"
                mcode_page = 12
            Case "M"
                mcode_page = 13
            Case "N"
                mcode_page = 14
            Case "O"
                mcode_page = 15
            Case "P"
                mcode_page = 16
            Case "Q"
                mcode_page = 17
            Case "R"
                mcode_page = 18
            Case "S"
                mcode_page = 19
            Case "T"
                mcode_page = 20
            Case "U"
                mcode_page = 21
            Case "V"
                mcode_page = 22
            Case "W"
                mcode_page = 23
            Case "X"
                mcode_page = 24
            Case "Y"
                mcode_page = 25
            Case "Z"
                mcode_page = 26
        End Select
        Return mcode_page
    End Function
    Private Sub btnactives_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnactives.Click
        TextMode.Text = "ENTRIES-H"
        ' Cancelled datafile rows are excluded, and a row is kept only when its entry_no also
        ' appears in the entries table.
        Dim vtable As String = "select * from datafile where entry_status <> 'CANCELLED' and entry_no in (select entry_no from entries ) "
        GridControl1.DataSource = select_records(vtable, myconnection).Tables(0)
        If GridView1.RowCount > 0 Then
            btnImportTable.Enabled = True
            btnclear.Enabled = True
            labelrecords.Text = "Records Found:" & GridView1.RowCount.ToString
        End If
    End Sub

    Private Sub btnLines_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLines.Click
        TextMode.Text = "ENTRIES-L"
        ' The whole ce table is loaded with no filter or ordering.
        Dim vtable As String = "select * from ce   "
        GridControl1.DataSource = select_records(vtable, myconnection).Tables(0)
        If GridView1.RowCount > 0 Then
            btnImportTable.Enabled = True
            btnclear.Enabled = True
            labelrecords.Text = "Records Found:" & GridView1.RowCount.ToString
        End If
    End Sub

    Private Sub btnBodies_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBodies.Click
        TextMode.Text = "ENTRIES-B"
        Dim vtable As String = "select * from entries  "
        GridControl1.DataSource = select_records(vtable, myconnection).Tables(0)
        If GridView1.RowCount > 0 Then
            btnImportTable.Enabled = True
            btnclear.Enabled = True
            labelrecords.Text = "Records Found:" & GridView1.RowCount.ToString
        End If
    End Sub
    ''' <summary>
    ''' Every data_warehouse_ledger row drives one UPDATE on data_entry_items. The ledger's entry_no
    ''' is matched to source_entry together with stock_no and package_code. If several ledger rows
    ''' match the same item, the one processed last leaves its bonding_number there.
    ''' </summary>
    Private Sub import_links()

        ' The wait dialog stays open for the whole run, and its caption changes to each bonding
        ' number as that row is handled.
        Dim wait As New DevExpress.Utils.WaitDialogForm(gprograme_name)
        wait.SetCaption("Locating Entries")

        Dim mbonding_number As Integer
        Dim mentry_no As Integer = 0
        Dim mstock_no As String = ""
        Dim mpackage_code As String = ""
        Dim mysql As String
        Dim dv As DataSet

        mysql = "select entry_no, stock_no, package_code, bonding_number, tariff_no "
        mysql += " from data_warehouse_ledger"
        Dim cnDB As New MySql.Data.MySqlClient.MySqlConnection(get_connection_string)
        cnDB.Open()
        ' Here select_records gets the freshly opened cnDB instead of myconnection, and the same
        ' connection then runs every update.
        dv = select_records(mysql, cnDB)
        mysql = ""
        For Each mrow As DataRow In dv.Tables(0).Rows
            With mrow
                mbonding_number = .Item("bonding_number")
                mentry_no = .Item("entry_no")
                mstock_no = .Item("stock_no")
                mpackage_code = .Item("package_code")
                ' Values are bound as parameters, so ledger text is never spliced into the SQL
                ' string.
                mysql = "update data_entry_items set bonding_number = @bonding_number where source_entry = @source_entry and stock_no = @stock_no and package_code = @package_code"
                Using cmd As New MySqlCommand(mysql, cnDB)
                    cmd.Parameters.AddWithValue("@bonding_number", mbonding_number)
                    cmd.Parameters.AddWithValue("@source_entry", mentry_no)
                    cmd.Parameters.AddWithValue("@stock_no", mstock_no)
                    cmd.Parameters.AddWithValue("@package_code", mpackage_code)
                    cmd.ExecuteNonQuery()
                End Using
            End With
            ' The integer bonding number is implicitly converted to text for the caption.
            wait.SetCaption(mbonding_number)
        Next
        cnDB.Close()
        wait.Close()
        MessageBox.Show("Done", "Replace Bonding numbers")
    End Sub

    ''' <summary>
    ''' Nothing is updated unless the user confirms, since import_links starts writing immediately.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        If MessageBox.Show("Re-assign Source Entry with new Bonding number ?", "Confirm ", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        import_links()

    End Sub

    ''' <summary>
    ''' A No answer leaves the entry headers untouched, and Yes calls import_charges directly.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        If MessageBox.Show("Update Entry Header with Freight, Insur and Other Charges ?", "Confirm ", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        import_charges()
    End Sub
End Class
