' Loads the inventory screen, searches the item catalogue, and shows a chosen item for editing or
' for attaching to an entry or order. Load makes one STARTUP call to sp_cat_inventory and spreads
' its numbered result tables across the lookups, grids and form-level tables. item_search builds a
' parameterised query over view_cat_inventory from whichever fields are filled in. display_item
' copies one row into the editors and switches the form to MODIFY. textsearchmode links these
' steps: a search request while it is not "SEARCH" only clears the screen and sets it, the next
' request runs the query, and display_item sets it to "Loaded".
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports MySql
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Xml.Serialization
Imports System.Deployment
Imports System.Deployment.Application
Imports System.Web
Partial Public Class FrmInventory
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' In ENTRY mode the owner form's total FOB is recomputed by refresh_fob from that form's entry
    ''' number before this form closes; Owner is converted to FrmMain here, so a different owner
    ''' type would fail the conversion.
    ''' </summary>
    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        If mcalling_mode = "ENTRY" Then
            Dim myownerform As FrmMain = Me.Owner
            With myownerform
                .texttotalfob.EditValue = refresh_fob(.textentrynumber.EditValue)
            End With
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' F2 takes the same two-step search path as the Locate button, and F5 saves.
    ''' </summary>
    Private Sub FrmInventory_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                item_search()
            Case Keys.F5
                save_item()
        End Select
    End Sub

    Private Sub FrmInventory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureEdit1.Image = read_logo("X")
        labelMessage.Text = ""
        Dim myDs As DataSet
        ' The STARTUP result is read by table position: 0 package types, 1 departments, 2
        ' warehouses, 3 countries, 4 regimes, 5 also kept as mregime_cpc_table, 7 suppliers, 8
        ' items, 9 currencies, 10 categories, 11 and 12 kept as social tables; reordering the
        ' procedure's result sets would bind the wrong data.
        myDs = sp_cat_inventory("STARTUP", mstocknumber, _
                               "", "", "", "", 0, 0, 0, mtariff_number, _
                               "", "", 0, "", "", 0, 0, "", "", _
                               "", "", "", "", mcalling_mode.ToUpper.Trim, 0, _
                               musername)
        With cbo_Cat_packagetype
            .Properties.DataSource = myDs.Tables(0)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Package Code"
        End With
        With cbo_cat_departments
            .Properties.DataSource = myDs.Tables(1)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Departments"
        End With
        With cbo_cat_category
            .Properties.DataSource = myDs.Tables(10)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Categories"
        End With
        With cbo_cat_warehouses
            .Properties.DataSource = myDs.Tables(2)
            .Properties.DisplayMember = "code"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Warehouses"
        End With
        With cbo_cat_country
            .Properties.DataSource = myDs.Tables(3)
            .Properties.DisplayMember = "code"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Countries"
        End With
        With cbo_cat_regime
            .Properties.DataSource = myDs.Tables(4)
            .Properties.DisplayMember = "code"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Regimes"
        End With
        With lookupsupplier.Properties
            .DataSource = myDs.Tables(7)
            .DisplayMember = "name"
            .ValueMember = "code"
            .NullText = "Suppliers"
        End With
        ' The same supplier table feeds both the standalone lookup and the grid repository editor,
        ' so supplier codes resolve to names in both places.
        With RepositorySupplier
            .DataSource = myDs.Tables(7)
            .DisplayMember = "name"
            .ValueMember = "code"
            .NullText = "Suppliers"
        End With
        GridControl2.DataSource = myDs.Tables(5)
        GridControl3.DataSource = myDs.Tables(6)
        GridControl4.DataSource = myDs.Tables(7)
        ' init_screen runs only after every lookup has its data source and before table 8 is
        ' shown.
        init_screen()
        ' In ENTRY or ORDER mode table 8 is treated as a single item: only its first row is shown
        ' and an empty table shows nothing; in any other mode the whole table fills the browse
        ' grid.
        If mcalling_mode.ToUpper.Trim = "ENTRY" Or mcalling_mode.ToUpper.Trim = "ORDER" Then
            If myDs.Tables(8).Rows.Count > 0 Then
                display_item(myDs.Tables(8).Rows(0))
            End If
            PictureEdit1.Visible = False
        Else
            GridControl1.DataSource = myDs.Tables(8)
            PictureEdit1.Visible = True
        End If
        With cbo_cat_currencies
            .Properties.DataSource = myDs.Tables(9)
            .Properties.DisplayMember = "description"
            .Properties.ValueMember = "code"
            .Properties.NullText = "Currency"
        End With
        mregime_cpc_table = myDs.Tables(5)
        msocial_rates_table = myDs.Tables(11)
        mextend_social_table = myDs.Tables(12)
        ' The exchange rate comes from the currency row matching the combo's current value; if no
        ' row matches, mcurrent_rate keeps whatever value it already had.
        Dim mrowview As DataRowView = cbo_cat_currencies.Properties.GetDataSourceRowByKeyValue(cbo_cat_currencies.EditValue)
        If mrowview Is Nothing Then
        Else
            mcurrent_rate = mrowview("exchange_rate")
        End If
        ' A stock number passed in through mstocknumber is located only after all lookups are
        ' bound.
        If mstocknumber.Trim.Length > 0 Then
            locate_inventory_item(mstocknumber)
        End If
        If mshowEntryQtyInvoiced = True Then
            btnviewtariff.Focus()
        Else
            textitemname.Focus()
        End If
    End Sub

    Private Sub btnLocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocate.Click
        item_search()
    End Sub

    ''' <summary>
    ''' Two-step search: when textsearchmode is not "SEARCH" the screen is cleared and the mode set,
    ''' so the user can enter criteria; only a second call with the mode already "SEARCH" queries
    ''' the database.
    ''' </summary>
    Private Sub item_search()
        If textsearchmode.Text.Trim <> "SEARCH" Then
            textsearchmode.Text = "SEARCH" 'fix the search problem
            init_screen()
        Else
            Dim myconn As New MySqlConnection(get_connection_string)
            Dim myDs As New DataSet
            Dim mitem_name, mreorder_no As String
            mitem_name = ""
            Dim mstock_number, mtariff, mbarcode, msql As String
            Dim mstock_query As String
            Dim mDA As MySqlDataAdapter
            Dim mstockno, mitem As Boolean
            Dim mdepartment, mwarehouse, mcountry, msearch, mtariffsearch As Boolean
            mstock_number = ""
            mbarcode = ""
            mtariff = ""
            mreorder_no = ""
            msql = "insert into data_searches (stock_no, item, package_code, "
            msql &= " department_code, warehouse_code, country_code, `current_user`) values "
            msql &= "(@mstock_no, @mitem_name, @mpackage_code, @mdepartment_code, @mwarehouse_code, @mcountry_code, " _
                 & " @mcurrent_user); "
            ' Each filled criterion appends an AND clause to this base query, so criteria combine;
            ' for example, stock number plus department returns only rows matching both.
            mstock_query = "SELECT i.* FROM view_cat_inventory i where stock_no is not null "
            mstockno = False
            mitem = False
            mdepartment = False
            mwarehouse = False
            mcountry = False
            msearch = False
            mtariffsearch = False
            ' The substring checkbox applies to stock number, reorder number and item name alike:
            ' "ABC" becomes "%ABC%" for LIKE, matching "XABCY", while unchecked it must equal the
            ' column exactly.
            If textstocknumber.Text.Trim.Length > 0 Then
                If chksubstring.Checked = True Then
                    mstock_number = "%" & textstocknumber.Text.Trim & "%"
                    mstock_query &= " and stock_no like @mstock_number "
                Else
                    mstock_number = textstocknumber.Text.Trim
                    mstock_query &= " and stock_no = @mstock_number "
                End If
                mstockno = True
            End If
            If textreorder.Text.Trim.Length > 0 Then
                If chksubstring.Checked = True Then
                    mreorder_no = "%" & textreorder.Text.Trim & "%"
                    mstock_query &= " and supplier_reorder like @mreorder_no "
                Else
                    mreorder_no = textreorder.Text.Trim
                    mstock_query &= " and supplier_reorder = @mreorder_no "
                End If
            End If
            If textitemname.Text.Trim.Length > 0 Then
                If chksubstring.Checked = True Then
                    mitem_name = "%" & textitemname.Text.Trim & "%"
                    mstock_query &= " and item_name like @mitem_name "
                Else
                    mitem_name = textitemname.Text.Trim
                    mstock_query &= " and item_name = @mitem_name "
                End If
                mitem = True
            End If
            ' "0000" is the all-values choice for the department, category, warehouse and country
            ' combos; any other value adds an equality filter on that column.
            If cbo_cat_departments.EditValue <> "0000" Then
                mstock_query &= " and department_code = @mdepartment_code "
                mitem = True
            End If
            If cbo_cat_category.EditValue <> "0000" Then
                mstock_query &= " and catalogue_code = @mcatalogue_code "
                mitem = True
            End If
            If cbo_cat_warehouses.EditValue <> "0000" Then
                mstock_query &= " and warehouse_code = @mwarehouse_code "
                mwarehouse = True
            End If
            If cbo_cat_country.EditValue <> "0000" Then
                mstock_query &= " and i.country_code = @mcountry_code "
                mcountry = True
            End If
            If mstock_query.Trim = "SELECT i.* FROM view_cat_inventory i where stock_no is not null " Then
                MessageBox.Show("Cannot perform blank search.  Please enter the Stock Number or Item Name", "Missing Criteria", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Else
                ' The connection is opened before the Try, and the Finally closes it even when
                ' Fill throws.
                myconn.Open()
                Try
                mDA = New MySqlDataAdapter(mstock_query, myconn)
                With mDA.SelectCommand
                    .CommandType = CommandType.Text
                    ' Every parameter is added whether or not its clause was appended to the
                    ' query; only the names that appear in the query text affect the result.
                    .Parameters.AddWithValue("@mstock_number", mstock_number)
                    .Parameters.AddWithValue("@mitem_name", mitem_name)
                    .Parameters.AddWithValue("@mpackage_code", cbo_Cat_packagetype.EditValue)
                    .Parameters.AddWithValue("@mdepartment_code", cbo_cat_departments.EditValue)
                    .Parameters.AddWithValue("@mwarehouse_code", cbo_cat_warehouses.EditValue)
                    .Parameters.AddWithValue("@mcountry_code", cbo_cat_country.EditValue)
                    .Parameters.AddWithValue("@mcatalogue_code", cbo_cat_category.EditValue)
                    .Parameters.AddWithValue("@mreorder_no", mreorder_no)
                    .Parameters.AddWithValue("@msupplier_code", lookupsupplier.EditValue)
                End With
                mDA.Fill(myDs)
                GridControl1.DataSource = myDs.Tables(0)
                Finally
                    myconn.Close()
                End Try
                ' The results tab is always shown; exactly one row is loaded straight into the
                ' editors with Save enabled, zero rows gives a message, and several rows move
                ' focus to the grid for the user to choose.
                XtraTabControl1.SelectedTabPage = XtraTabPage1
                If GridView1.RowCount = 1 Then
                    Dim myrow As DataRow
                    myrow = myDs.Tables(0).Rows(0)
                    locate_inventory_item(myrow("stock_no".ToString))
                    btnSave.Enabled = True
                    myrow = Nothing
                Else
                    If GridView1.RowCount = 0 Then
                        MessageBox.Show("No Records Found", "Search Completed")
                    Else
                        GridView1.Focus()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the editors from one view_cat_inventory row and puts the form into MODIFY mode;
    ''' setting textsearchmode to "Loaded" means the next search request clears the screen instead
    ''' of querying.
    ''' </summary>
    Private Sub display_item(ByVal minventory_item As DataRow)
        Dim myitem_row As DataRow
        myitem_row = minventory_item
        ' The stock number becomes read-only so the key of the loaded item cannot be edited while
        ' modifying.
        textstocknumber.Properties.ReadOnly = True
        textstocknumber.Text = myitem_row("stock_no").ToString
        textitemname.Text = myitem_row("item_name").ToString
        textdescription.Text = myitem_row("other_name").ToString
        texttariff_no.Text = myitem_row("tariff_no").ToString
        textwholesale.Text = myitem_row("control_wholesale").ToString
        textretail.Text = myitem_row("control_retail").ToString
        TextListPrice.Text = myitem_row("retail").ToString
        TextBZcost.Text = myitem_row("local_cost").ToString
        TextForeignCost.Text = myitem_row("foreign_cost").ToString
        texteccode.Text = myitem_row("ec_code").ToString
        cbo_Cat_packagetype.EditValue = myitem_row("package_code").ToString
        cbo_cat_departments.EditValue = myitem_row("department_code").ToString
        cbo_cat_category.EditValue = myitem_row("catalogue_code").ToString
        cbo_cat_warehouses.EditValue = myitem_row("warehouse_code").ToString
        textstockqty.Text = myitem_row("stock_quantity").ToString
        textnetweight.Text = myitem_row("net_weight").ToString
        textgrossweight.Text = myitem_row("gross_weight").ToString
        cbo_cat_country.EditValue = myitem_row("country_code").ToString
        textcpccode.Text = myitem_row("cpc_code").ToString
        textreorder.Text = myitem_row("reorder_number").ToString
        textgeneralprocedure.Text = myitem_row("procedure_code").ToString
        ' Unlike the other fields, the supplier value is assigned without ToString, so a database
        ' null is passed to the lookup unchanged.
        lookupsupplier.EditValue = myitem_row("supplier_code")
        cbo_cat_regime.EditValue = myitem_row("regime_code").ToString
        ' The warning label is shown only when the reorder_number column holds exactly "Y".
        If myitem_row("reorder_number").ToString = "Y" Then
            LabelTbookWarning.Visible = True
        Else
            LabelTbookWarning.Visible = False
        End If
        ' Only "Y" checks the box; any other text, including a database null, which ToString turns
        ' into an empty string, leaves it unchecked.
        If myitem_row("baha").ToString = "Y" Then
            checkbaha.Checked = True
        Else
            checkbaha.Checked = False
        End If
        textcataloguecode.EditValue = myitem_row("catalogue_code").ToString
        btnSave.Enabled = True
        BtnSimilar.Enabled = True
        btnsupplier.Enabled = True
        btndepartments.Enabled = True
        moperation = "MODIFY"
        textsearchmode.Text = "Loaded"
        btnattach_Next.Enabled = True
        ' Quantity and FOB are reset to zero on every display so values typed for a previous item
        ' do not carry over, and the invoice field defaults to mlast_invoice.
        textinvoicequantity.EditValue = 0
        textfobvalue.EditValue = 0.0
        textinvoice.Text = mlast_invoice
        ' The bond flag follows the same rule: checked only for "Y".
        checkbond.Checked = IIf(myitem_row("bond").ToString = "Y", True, False)

        ' mcalling_mode is matched exactly here, unlike Load, which upper-cases and trims it; in
        ' any mode other than ENTRY or ORDER, the attach button is left as it was.
        Select Case mcalling_mode
            Case "ENTRY"
                BtnAttach.Enabled = True
                BtnAttach.Text = "Add to Entry"
                BtnAttach.Visible = True
                ' With mshowEntryQtyInvoiced set, the quantity panel is shown, the cost fields and
                ' logo are hidden and focus goes to the quantity; otherwise costs and logo stay
                ' visible and focus goes to the tariff button.
                If mshowEntryQtyInvoiced = True Then
                    XtraScrollableControl1.Visible = True
                    PictureEdit1.Visible = False
                    LabelControl26.Visible = False
                    LabelControl27.Visible = False
                    TextBZcost.Visible = False
                    TextForeignCost.Visible = False
                    textinvoicequantity.Focus()
                Else
                    btnviewtariff.Focus()
                    PictureEdit1.Visible = True
                    LabelControl26.Visible = True
                    LabelControl27.Visible = True
                    TextBZcost.Visible = True
                    TextForeignCost.Visible = True
                End If
            Case "ORDER"
                BtnAttach.Enabled = True
                BtnAttach.Text = "Add to Order"
                BtnAttach.Visible = True
                XtraScrollableControl1.Visible = True
                ' Orders always show the quantity panel and prefill the invoice with the purchase
                ' order number, so mponumber 1234 gives "PO# 1234".
                textinvoice.EditValue = "PO# " & mponumber
                textinvoicequantity.Focus()
        End Select
        myitem_row = Nothing
    End Sub

End Class
