' Runs the lookup and search side of the inventory form. The list searches call
' utilities.sp_cat_inventory with a mode string (SIMILAR, SUPPLIER, DEPARTMENT or ITEM-LIKE) and
' bind the first returned table to GridControl1. Picking a row with a double-click or Enter goes
' through process_data, which either copies only the tariff number or loads the whole item through
' locate_inventory_item, depending on mshowEntryQtyInvoiced and mcalling_mode. init_screen resets
' the entry fields to defaults chosen by mcalling_mode and textsearchmode. The other handlers open
' modal helper forms seeded from the current fields or move focus between inputs.
Partial Public Class FrmInventory
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' SIMILAR mode sends the tariff currently typed in texttariff_no, while the SUPPLIER,
    ''' DEPARTMENT and ITEM-LIKE searches send the stored mtariff_number; after binding, this button
    ''' disables itself.
    ''' </summary>
    Private Sub BtnSimilar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSimilar.Click
        'find the items most similar to the source search provided a particular department
        Dim M_DATASET As DataSet

        ' Arguments are positional and must keep sp_cat_inventory's order; empty strings and zeros
        ' fill unused slots, and the calling mode is upper-cased and trimmed so "entry " and
        ' "ENTRY" send the same value.
        M_DATASET = utilities.sp_cat_inventory("SIMILAR", mstocknumber, cbo_cat_departments.EditValue, "", "", "", 0, 0, 0, texttariff_no.Text, "", "", 0, "", "", 0, 0, "", lookupsupplier.EditValue, "", "", "", "", mcalling_mode.ToUpper.Trim, 0, main.musername)

        ' Only the first table is shown, so the call must return at least one table or this line
        ' throws.
        GridControl1.DataSource = M_DATASET.Tables(0)
        BtnSimilar.Enabled = False
    End Sub

    Private Sub btnsupplier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsupplier.Click
        'find the items supplied by a particular supplier to which we already sell (similar goods)
        Dim M_DATASET As DataSet

        ' Same slots as SIMILAR but with mtariff_number, and the selected supplier still narrows
        ' the result.
        M_DATASET = utilities.sp_cat_inventory("SUPPLIER", mstocknumber, cbo_cat_departments.EditValue, "", "", "", 0, 0, 0, mtariff_number, "", "", 0, "", "", 0, 0, "", lookupsupplier.EditValue, "", "", "", "", mcalling_mode.ToUpper.Trim, 0, main.musername)

        GridControl1.DataSource = M_DATASET.Tables(0)
    End Sub

    Private Sub btndepartments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndepartments.Click
        'find the items in the same department ordered by tariff/style
        Dim M_DATASET As DataSet

        ' The supplier slot is left empty here, so only department and tariff reach the query.
        M_DATASET = utilities.sp_cat_inventory("DEPARTMENT", mstocknumber, cbo_cat_departments.EditValue, "", "", "", 0, 0, 0, mtariff_number, "", "", 0, "", "", 0, 0, "", "", "", "", "", "", mcalling_mode.ToUpper.Trim, 0, main.musername)

        GridControl1.DataSource = M_DATASET.Tables(0)
    End Sub

    ''' <summary>
    ''' Supplier default: ENTRY mode takes msupplier_code, search mode takes "0000", anything else
    ''' takes main.gsupplier; mcalling_mode is compared as is, without upper-casing.
    ''' </summary>
    Private Sub init_screen()
        Dim default_code = "0000"
        btnSave.Appearance.ForeColor = Color.Black
        texttariff_no.Properties.AppearanceReadOnly.BackColor = Color.WhiteSmoke
        textitemname.Text = ""
        textdescription.Text = ""
        If mcalling_mode = "ENTRY" Then
            lookupsupplier.EditValue = msupplier_code
        Else
            If textsearchmode.Text = "SEARCH" Then
                lookupsupplier.EditValue = default_code
            Else
                lookupsupplier.EditValue = main.gsupplier
            End If
        End If
        textdescription.Text = ""
        texttariff_no.Text = mtariff_number
        textwholesale.Text = "0.00"
        textretail.Text = "0.00"
        ' Numeric zeros are converted to the text "0" on assignment.
        textgrossweight.Text = 0
        textnetweight.Text = 0
        textcpccode.Text = main.gdefault_cpc
        ' The global defaults apply only when the mode text is exactly "Add Mode"; any other text,
        ' including "SEARCH", sets all four lookups to "0000".
        If textsearchmode.Text = "Add Mode" Then
            cbo_cat_departments.EditValue = main.gdepartment
            cbo_cat_category.EditValue = main.gcatalog
            cbo_cat_warehouses.EditValue = main.gdefault_warehouse
            cbo_cat_country.EditValue = main.gdefault_country
        Else
            cbo_cat_departments.EditValue = default_code
            cbo_cat_category.EditValue = default_code
            cbo_cat_warehouses.EditValue = default_code
            cbo_cat_country.EditValue = default_code
        End If

        textreorder.Text = ""
        textgeneralprocedure.Text = main.gdefault_procedure
        cbo_cat_regime.EditValue = main.gdefault_regime
        cbo_Cat_packagetype.EditValue = main.gpackage_code
        TextListPrice.Text = "0.00"
        TextBZcost.Text = "0.00"
        TextForeignCost.Text = "0.00"
        textstockqty.Text = "1"
        textstocknumber.Enabled = True

    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        process_data()
    End Sub
    ''' <summary>
    ''' Shared by the grid double-click and the Enter key on GridView1, so both ways of picking a
    ''' row behave the same.
    ''' </summary>
    Private Sub process_data()
        Dim mstock_number As String

        ' Guards against reading a focused row when the grid is empty.
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        Dim drv1 As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)

        mstock_number = drv1("stock_no").ToString
        ' And binds tighter than Or, so this reads (flag off and ENTRY) or (flag off and ORDER);
        ' for example, the flag off with mode "order " copies only the tariff, while mode "SEARCH"
        ' loads the full item.
        If mshowEntryQtyInvoiced = False And mcalling_mode.ToUpper.Trim = "ENTRY" Or mshowEntryQtyInvoiced = False And mcalling_mode.ToUpper.Trim = "ORDER" Then
            texttariff_no.Text = drv1("tariff_no")
        Else
            locate_inventory_item(mstock_number)
        End If


    End Sub
    ''' <summary>
    ''' Loads one item by stock number in STOCK mode, with magreement_type in the slot the list
    ''' searches use for the department.
    ''' </summary>
    Private Sub locate_inventory_item(ByVal mtarget_number As String)

        Dim M_DATASET1 As DataSet

        M_DATASET1 = utilities.sp_cat_inventory("STOCK", mtarget_number, magreement_type, "", "", "", 0, 0, 0, "", "", "", 0, "", "", 0, 0, "", "", "", "", "", "", "", 0, main.musername)
        ' The item is displayed and the security name switched to modify only when a row is found;
        ' otherwise the fields keep their earlier contents.
        If M_DATASET1.Tables(0).Rows.Count > 0 Then
            display_item(M_DATASET1.Tables(0).Rows(0)) 'returns the first row of tables(0)
            msecurity_name = "MODIFY_INVENTORY"

        End If

        ' Reset before the checks so a requirement from the previously loaded item does not carry
        ' over.
        msupplementary_required = False
        textsupplementaryqty.EditValue = 0


        ' Reads the second table even when the first had no rows, so the procedure must always
        ' return a Tables(1) with at least one row.
        Dim drv As DataRow = M_DATASET1.Tables(1).Rows(0)

        ' A discontinued flag of "Y" shows the warning label; any other value hides it.
        If drv("discontinued") = "Y" Then
            LabelTbookWarning.Visible = True
        Else
            LabelTbookWarning.Visible = False
        End If
        drv = Nothing

        If mcalling_mode = "ENTRY" Then
            Dim drv1 As DataRow = M_DATASET1.Tables(1).Rows(0)
            ' In ENTRY mode, any one of the three columns equal to "D" shows the supplementary
            ' quantity controls and marks them as required.
            If drv1("calculation_mode") = "D" Or drv1("rrd_base_mode") = "D" Or drv1("ex_symbol") = "D" Then
                labelsupplQty.Visible = True
                textsupplementaryqty.Visible = True
                btnconversiontool.Visible = True
                msupplementary_required = True
            Else
                labelsupplQty.Visible = False
                textsupplementaryqty.Visible = False
                btnconversiontool.Visible = False
            End If
            drv1 = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Enter searches only in SEARCH mode and only when the name is not blank.
    ''' </summary>
    Private Sub textitemname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textitemname.KeyDown
        If e.KeyCode = Keys.Enter Then
            If textsearchmode.Text = "SEARCH" Then
                If textitemname.Text.Trim.Length > 0 Then
                    item_search()
                End If
            End If
        End If
    End Sub

  
    ''' <summary>
    ''' Enter on a non-empty result grid starts item_search, while GridView1's own Enter key press
    ''' goes to process_data.
    ''' </summary>
    Private Sub GridControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridControl1.KeyDown
        If GridView1.RowCount > 0 Then
            If e.KeyCode = Keys.Enter Then
                item_search()
            End If
        End If
    End Sub
   
    Private Sub GridControl3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl3.DoubleClick
        If GridView3.RowCount = 0 Then
            Exit Sub
        End If
        ' Copies the code column of the focused row in the third grid into the code field.
        Dim drv As DataRow = GridView3.GetDataRow(GridView3.FocusedRowHandle)

        texteccode.Text = drv("code")

    End Sub

    Private Sub btnviewtariff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnviewtariff.Click
        Dim HTSX As New frmTariff
        HTSX.mmode = "INVENTORY"
        ' Mid takes the first two characters as the chapter, e.g. "8471.30" gives "84".
        HTSX.textsearchchapter.Text = Mid(texttariff_no.EditValue, 1, 2)
        HTSX.WindowState = FormWindowState.Normal
        HTSX.StartPosition = FormStartPosition.CenterParent
        Me.AddOwnedForm(HTSX)
        ' Modal and owned by this form; focus returns to Save once it closes.
        HTSX.ShowDialog()
        btnSave.Focus()

    End Sub

    Private Sub textinvoice_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles textinvoice.DoubleClick
        If mcalling_mode.ToUpper.Trim = "ENTRY" Then
            Dim PARENT As FrmMain
            ' In ENTRY mode this form must be owned by a FrmMain, whose invoice number is copied
            ' in.
            PARENT = CType(Me.Owner, FrmMain)
            textinvoice.Text = PARENT.textInvoice_number.Text
            PARENT = Nothing
        End If

    End Sub
   
    Private Sub btnitemsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnitemsearch.Click
        If textitemsearch.Text.Trim.Length = 0 Then
            Exit Sub
        End If
        Dim mdataset As DataSet

        'item-like search using like with wild cards
        mdataset = utilities.sp_cat_inventory("ITEM-LIKE", mstocknumber, cbo_cat_departments.EditValue, "%" & textitemsearch.Text & "%", "", "", 0, 0, 0, mtariff_number, "", "", 0, "", "", 0, 0, "", "", "", "", "", "", mcalling_mode.ToUpper.Trim, 0, main.musername)

        GridControl1.DataSource = mdataset.Tables(0)
        ' Switches to the results tab, warns when nothing matched and disables Save.
        XtraTabControl1.SelectedTabPage = XtraTabPage1
        If GridView1.RowCount = 0 Then
            MessageBox.Show("No Records Found", "Try another spelling")
        End If

        btnSave.Enabled = False
        

    End Sub

    Private Sub texttariff_no_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles texttariff_no.DoubleClick
        ' Fills the default tariff only when the field is empty, so an existing entry is never
        ' overwritten.
        If texttariff_no.Text.Length = 0 Then
            texttariff_no.Text = main.gdefault_tariff
        End If

    End Sub

    Private Sub RepositoryHyperAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryHyperAddress.Click
        Dim drv As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        texttariff_no.Text = drv("tariff_no")
        ' search for customs import taxes activated 22 april 2010
        Dim O_sql As String = ""
        O_sql = "select tariff_no as Tariff, agreement_code as Region, id_rate as Import, et_rate as Environmental, rrd_rate as RRD, gst_rate as GST, "
        O_sql += " ex_rate as Excise, excise_base as Base "
        ' Backslashes and single quotes in the tariff are doubled before it is embedded in the
        ' literal, e.g. O'1 becomes O''1; appending "" turns a null value into an empty string.
        O_sql += " from  view_tax_rates where tariff_no = '" & Replace(Replace(drv("tariff_no") & "", "\", "\\"), "'", "''") & "" & "'"

        Dim MDATASET As DataSet
        ' Empty parameter arrays, since the tariff is already inline in the query text.
        Dim PARAMETERS(-1) As String
        Dim VALUES(-1) As String
        MDATASET = DataAccessLayer.generic_dataset(CommandType.Text, O_sql, PARAMETERS, VALUES)
        Dim DIALOG01 As New formtaxrate
        DIALOG01.texthsnumber.Text = drv("tariff_no") & ""
        DIALOG01.GridControl1.DataSource = MDATASET.Tables(0)
        DIALOG01.ShowDialog()
    End Sub

    Private Sub textstocknumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textstocknumber.KeyDown
        If e.KeyCode = Keys.Enter Then
            If textsearchmode.Text = "SEARCH" Then
                If textstocknumber.Text.Trim.Length > 0 Then
                    item_search()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same ITEM-LIKE search as the button, but without the tab switch, the no-records message or
    ''' disabling Save.
    ''' </summary>
    Private Sub textitemsearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textitemsearch.KeyDown
        If e.KeyCode = Keys.Enter AndAlso textitemsearch.Text.Trim.Length > 0 Then
            Dim mdataset As DataSet

            'item-like search using like with wild cards
            mdataset = utilities.sp_cat_inventory("ITEM-LIKE", mstocknumber, cbo_cat_departments.EditValue, "%" & textitemsearch.Text & "%", "", "", 0, 0, 0, mtariff_number, "", "", 0, "", "", 0, 0, "", "", "", "", "", "", mcalling_mode.ToUpper.Trim, 0, main.musername)

            GridControl1.DataSource = mdataset.Tables(0)

        End If

    End Sub

    Private Sub btnconversiontool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnconversiontool.Click
        Dim frmConversionTool As New FormConversionTool
        ' Highlights the quantity while the modal conversion dialog is open and clears the
        ' highlight on return.
        textinvoicequantity.Properties.Appearance.BackColor = Color.Aquamarine
        frmConversionTool.mquantity = textinvoicequantity.EditValue
        frmConversionTool.mcaller = "INVENTORY"
        ' Shows the quantity followed by " X ", e.g. 12 becomes "   12  X ".
        frmConversionTool.labelQuantity.Text = "   " + textinvoicequantity.EditValue.ToString + "  X "
        Me.AddOwnedForm(frmConversionTool)
        frmConversionTool.ShowDialog()
        textinvoicequantity.Properties.Appearance.BackColor = Color.White
    End Sub

    Private Sub switch_label_color()
        ' Alternates color1 between 0 and 1; any value other than 0 gives dark red and resets it
        ' to 0.
        If color1 = 0 Then
            labelMessage.Appearance.ForeColor = Color.SeaGreen
            color1 = 1
        Else
            labelMessage.Appearance.ForeColor = Color.DarkRed
            color1 = 0
        End If
    End Sub

    Private Sub cbo_cat_currencies_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_cat_currencies.EditValueChanged
        ' 14 feb 2018 - the lookup data row contains both the code and the rate -
        ' get the currency rate applying to trade doc current currency

        Dim drv As DataRowView = CType(cbo_cat_currencies.Properties.GetDataSourceRowByKeyValue(cbo_cat_currencies.EditValue), DataRowView)
        ' Nothing comes back when the edit value matches no lookup row, for example after
        ' clearing, and mcurrent_rate then keeps its previous rate.
        If drv Is Nothing Then
            Exit Sub
        Else
            mcurrent_rate = drv("exchange_rate")
        End If
    End Sub

    Private Sub textinvoice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textinvoice.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter skips to the conversion tool when the supplementary quantity is shown,
            ' otherwise to the currency.
            If textsupplementaryqty.Visible Then
                btnconversiontool.Focus()
            Else
                cbo_cat_currencies.Focus()
            End If
        End If
    End Sub

    Private Sub textsupplementaryqty_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textsupplementaryqty.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves on to the attach/next button.
            btnattach_Next.Focus()
        End If
    End Sub

    Private Sub cbo_cat_currencies_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo_cat_currencies.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Same routing as the invoice field: conversion tool if the supplementary quantity is
            ' visible, otherwise attach/next.
            If textsupplementaryqty.Visible Then
                btnconversiontool.Focus()
            Else
                btnattach_Next.Focus()
            End If
        End If
    End Sub

    Private Sub GridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GridView1.KeyPress
        ' Chr(13) is the Enter key.
        If e.KeyChar = Chr(13) Then
            process_data()
        End If
    End Sub
   

    Private Sub btnWarehouse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWarehouse.Click
        moperation = "ITEM_HISTORY"
        ' misc activities
        Dim frmWarehouses As New FormWarehouseManager
        ' Opens the warehouse manager in ITEM mode for the current stock number, with entry number
        ' 0 and the agreement type fixed to "MFN".
        frmWarehouses.mentrynumber = 0
        frmWarehouses.mcalling_mode = "ITEM"
        frmWarehouses.textSearchStkNo.EditValue = textstocknumber.EditValue
        frmWarehouses.WindowState = FormWindowState.Normal
        frmWarehouses.StartPosition = FormStartPosition.CenterParent
        frmWarehouses.magreement_type = "MFN"
        Me.AddOwnedForm(frmWarehouses)
        frmWarehouses.ShowDialog()

    End Sub

    Private Sub btnHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistory.Click
        moperation = "ITEM_HISTORY"
        ' misc activities
        Dim frmhistory As New frmItemHistory
        ' The history dialog receives the stock number and name but is not added as an owned form.
        frmhistory.textstocknumber.EditValue = textstocknumber.EditValue
        frmhistory.textitemname.EditValue = textitemname.EditValue
        frmhistory.WindowState = FormWindowState.Normal
        frmhistory.StartPosition = FormStartPosition.CenterParent
        frmhistory.ShowDialog()

    End Sub

    Private Sub btnClearSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSearch.Click
        textstocknumber.EditValue = ""
        ' Search mode is set before init_screen so its search defaults ("0000") apply; the
        ' supplier is then blanked afterwards, overriding init_screen's value.
        textsearchmode.Text = "SEARCH"
        init_screen()
        lookupsupplier.EditValue = ""
        textstocknumber.Properties.ReadOnly = False
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        '  3 end printing file

        Me.PrintableComponentLink1.CreateDocument()
        Me.PrintableComponentLink1.ShowPreview()

    End Sub

    Private Sub textcpccode_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles textcpccode.DoubleClick
        ' Double-click jumps to the tab that lists these codes.
        XtraTabControl1.SelectedTabPage = XtraTabPage2
        XtraTabControl1.SelectedTabPage.Focus()
    End Sub

    Private Sub textgeneralprocedure_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles textgeneralprocedure.DoubleClick
        XtraTabControl1.SelectedTabPage = XtraTabPage3
        XtraTabControl1.SelectedTabPage.Focus()
    End Sub
    Private Sub btnwebsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnwebsearch.Click
        Try
            ' Starts the browser by process name with a tariff lookup site; if it cannot be
            ' started, the error text is shown in an information box.
            Process.Start("chrome", "https://hts.usitc.gov")
        Catch
            MessageBox.Show(Err.Description, "Error attempting Access to Web Site", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

End Class
