Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Public Class FormEntryCostings
    Private mrecord_number As Long = 0
    Private moperation As String = ""
    Public mtotal_cost As Decimal = 0.0
    Public mtotal_cif As Decimal = 0.0
    Private mthird_schedule_rate As Decimal = 0.0
    Private mthird_schedule As String = "N"
    Private Sub btnexit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub
    Private Sub btnnewcostings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnewcostings.Click
        'create new line costs 
        moperation = "ADDITION"
        ' The edit panel is disabled in the designer and only opened by New Cost or by a
        ' drill-down.
        PanelControl2.Enabled = True
        btnsavecostings.Enabled = False
        btndelete.Enabled = False
        mrecord_number = 0
        Dim x As Integer
        Dim mrow As DataRow
        ' Clears the previous selection so that a new cost starts with no lines chosen. The scope
        ' defaults to the whole entry.
        For x = 0 To GridView2.RowCount - 1
            mrow = GridView2.GetDataRow(x)
            mrow.Item("selected") = "N"
            mrow.AcceptChanges()
        Next
        'get-select entry item here now...
        textscope.EditValue = "ENTRY"
        textdocument.EditValue = textentrynumber.EditValue
        DropDownButton1.Enabled = True
        btnsavecostings.Enabled = True
        textcost.Focus()
    End Sub


    Private Sub btnsavecostings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsavecostings.Click

        ' mthird_schedule is set only by lookupexpensetype_EditValueChanged. It stays "Y" until a
        ' fee without the third-schedule flag is chosen.
        If mthird_schedule = "Y" Then
            'if third schedule was selected, check on dedefined controlled items before allowing the process to continue

            calculate_third_schedule(textcost.EditValue)
        Else
            calculate_additional_cost()
        End If
    End Sub
    Private Sub calculate_third_schedule(ByVal mcartage_rate As Decimal)
        'a processing straight line calculation which allocates cost on a direct percentage basis as specified by the customs dept 
        'useful in distributing local cartage accross line items on a controlled items basis.
        Dim mdataset As DataSet
        Dim myrow As DataRow
        Dim mprompt As DevExpress.Utils.WaitDialogForm
        Dim mamount As Decimal = 0.0
        Dim mline_count As Integer = 0 'variable to capture the number of lines for third schedule cost
        Dim mcost_id As Integer = 0
        Dim mentry_line_number As Decimal = 0.0
        Dim mtotals As Decimal = 0.0
        For mcount As Integer = 0 To GridView2.RowCount - 1
            'get only records that are marked as third schedule items
            myrow = GridView2.GetDataRow(mcount)
            If myrow.Item("third_schedule") = "Y" Then
                mline_count += 1
            End If
        Next

        ' With no controlled lines there is nothing to spread the rate over, so the existing cost
        ' is left untouched.
        If mline_count = 0 Then ' nothing was selected as a third schedule item
            MessageBox.Show("None of the items on the list are flagged as Controlled items.  Process will be halted.", "Invalid Transaction", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' remove existing values from the local cost and recalculate new third shcedule cost 
        mdataset = entry_costing_editor("GET_LINE_ITEMS", textentrynumber.EditValue, "", "", 0, 0, "", lookupexpensetype.EditValue, 0, 0, 0)
        mprompt = New DevExpress.Utils.WaitDialogForm(gprograme_name)
        mprompt.SetCaption("Ratioing cost. Please wait.")
        ' Any earlier cost of this expense type is reversed first: each line's local cost is
        ' reduced by its old amount, then the old cost record is removed. Only the first row's
        ' record_number is removed.
        If mdataset.Tables(0).Rows.Count > 0 Then ' we have items with local costings set to adjust
            mcost_id = mdataset.Tables(0).Rows(0).Item("record_number")
            'reduce entry with existing local cost prior to updating the value
            For Each myrow In mdataset.Tables(0).Rows
                'deduct the reported what amount was previously recorded
                entry_costing_editor("REDUCE_LOCAL", textentrynumber.EditValue, "", "", myrow.Item("amount"), 0, "", "", 0, myrow.Item("entry_line_number"), 0)
            Next
            ' now remove the existing cost from list
            entry_costing_editor("REMOVE", textentrynumber.EditValue, "", "", 0, 0, "", "", mcost_id, 0, 0)
        End If
        'now we have a clean list, hopefully.
        mdataset = entry_costing_editor("GET_ENTRY_ITEMS", textentrynumber.EditValue, "", "", 0, 0, "", "", 0, 0, 0)

        ' Every ADD_LINE_ITEM below is posted under this one batch id, which groups the lines
        ' under a single cost.
        mcost_id = issue_batch_number()  'get a id so that all subsequent additions are grouped under this entry in the database
        For Each myrow In mdataset.Tables(0).Rows
            mentry_line_number = myrow.Item("record_number")
            ' The rate is a percentage of each line's landed cost, rounded to 2 decimals. For
            ' example, 1,234.56 at 5 gives 61.728, which posts 61.73.
            mamount = System.Math.Round(myrow.Item("landed_cost") * (mcartage_rate / 100), 2)
            'post each line to the database
            entry_costing_editor("ADD_LINE_ITEM", textentrynumber.EditValue, "", textdocument.EditValue, mamount, 1, "", "", mcost_id, mentry_line_number, 0)
            ' add up recorded amount for comparison later...
            mtotals += mamount 'this should be a perferct match with the desired cost amount
        Next

        ' The header is posted with the sum of the rounded line amounts rather than textcost, so
        ' the header always equals its lines.
        entry_costing_editor(moperation, textentrynumber.EditValue, textscope.EditValue, textdocument.EditValue, mtotals, 0, lookupcalculationmode.EditValue, lookupexpensetype.EditValue, mcost_id, 0, 0)
        calculate_cost(textentrynumber.EditValue)
        'after a large update we need to send him back to the entry so that we can show summary
        mdataset = entry_costing_editor("SELECTION", textentrynumber.EditValue, "", "", 0, 0, "", "", mcost_id, 0, textxchloss.EditValue)

        attach_line_items(mdataset, "SELECTION")
        textglobal.EditValue = mdataset.Tables(1).Rows(0).Item("global_cost")
        textlocal.EditValue = mdataset.Tables(1).Rows(0).Item("item_cost")
        'additional cartage costs were added successfully
        mprompt.Close()
        MessageBox.Show("Cost for this item added.", "Completed")
    End Sub

    Private Sub calculate_additional_cost()
        Dim mcif_value, mgross_weight, mtempcif_value, mcost_ratio, mline_amount As Decimal
        Dim myrow As DataRow
        Dim mprompt As DevExpress.Utils.WaitDialogForm
        Dim i As Integer
        ' The check is made on Text, so a masked value that displays as empty is refused here.
        If textcost.Text = "" Then
            MessageBox.Show("Please provide the Transaction amount.", "Invalid / Missing Transaction amount.", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        mprompt = New DevExpress.Utils.WaitDialogForm(gprograme_name)
        mprompt.SetCaption("Ratioing cost. Please wait.")
        If textscope.EditValue = "LINE" Then
            For i = 0 To GridView2.RowCount - 1
                myrow = GridView2.GetDataRow(i)
                If myrow.Item("selected") = "Y" Then
                    mcif_value += myrow.Item("cif_value")
                    mgross_weight += myrow.Item("gross_weight")
                End If
            Next
        Else
            ' this is the entry scope  
            mcif_value = texttotalcif.EditValue
            mgross_weight = texttotalweight.EditValue
        End If
        'if we have a cif value assigned then go ahead 
        mtempcif_value = 0
        mline_amount = 0
        ' In LINE scope the first loop sums the selected rows, so the ratio posted with the
        ' header matches the per-line ratio worked out again from the summed selection.
        mcost_ratio = calculate_costing_ratio(textscope.EditValue, lookupcalculationmode.EditValue, mcif_value, mgross_weight, textcost.EditValue)
        'capture the grouping id for posting the items
        mrecord_number = issue_batch_number()
        Dim mdataset As DataSet
        mdataset = entry_costing_editor(moperation, textentrynumber.EditValue, textscope.EditValue, textdocument.EditValue, textcost.EditValue, mcost_ratio, lookupcalculationmode.EditValue, lookupexpensetype.EditValue, mrecord_number, 0, textxchloss.EditValue)
        If textscope.EditValue = "ENTRY" Then
            'add to all items on the list the same cost
            mprompt.SetCaption("Saving data. Please wait.")
            For i = 0 To GridView2.RowCount - 1
                myrow = GridView2.GetDataRow(i)
                mcif_value = myrow.Item("cif_value")
                mgross_weight = myrow.Item("gross_weight")
                ' mtempcif_value holds the row's record_number here, and it is posted as the entry
                ' line number, not as a CIF value.
                mtempcif_value = myrow.Item("record_number")
                'test the calculation mode and return the cost based value accordingly
                If lookupcalculationmode.EditValue = "WEIGHT" Then
                    ' Only "WEIGHT" spreads by gross weight. Every other calculation mode spreads
                    ' by CIF value.
                    mline_amount = mgross_weight * mcost_ratio
                Else
                    mline_amount = mcif_value * mcost_ratio
                End If
                ' Each line is rounded to 2 decimals on its own, so the line total can drift from
                ' textcost by a few cents. The VALIDATION/BALANCE_COST step below posts that
                ' drift.
                mline_amount = System.Math.Round(mline_amount, 2)
                entry_costing_editor("ADD_LINE_ITEM", textentrynumber.EditValue, "", textdocument.EditValue, mline_amount, mcost_ratio, "", "", mrecord_number, mtempcif_value, textxchloss.EditValue)
            Next
        Else
            'add the selected line item to the list now if the scope is line

            mcif_value = 0
            mgross_weight = 0
            For i = 0 To GridView2.RowCount - 1
                myrow = GridView2.GetDataRow(i)
                If myrow.Item("selected") = "Y" Then
                    mcif_value += myrow.Item("cif_value")
                    mgross_weight += myrow.Item("gross_weight")
                End If
            Next
            ' The ratio is taken over the combined weight or CIF of every selected row, so the
            ' selected lines share the cost in proportion. For example, 90 over CIF 100 and 200
            ' gives 0.3, which posts 30.00 and 60.00.
            mcost_ratio = calculate_costing_ratio(textscope.EditValue, lookupcalculationmode.EditValue, mcif_value, mgross_weight, textcost.EditValue)
            For i = 0 To GridView2.RowCount - 1
                myrow = GridView2.GetDataRow(i)
                If myrow.Item("selected") = "Y" Then
                    mcif_value = myrow.Item("cif_value")
                    mgross_weight = myrow.Item("gross_weight")
                    mtempcif_value = myrow.Item("record_number")
                    If lookupcalculationmode.EditValue = "WEIGHT" Then
                        mline_amount = mgross_weight * mcost_ratio
                    Else
                        mline_amount = mcif_value * mcost_ratio
                    End If
                    mline_amount = Math.Round(mline_amount, 2)
                    entry_costing_editor("ADD_LINE_ITEM", textentrynumber.EditValue, "", textdocument.EditValue, mline_amount, mcost_ratio, "", "", mrecord_number, mtempcif_value, textxchloss.EditValue)
                End If
            Next
        End If
        'check to see if the figure added is the same as the original
        Dim mdifference As Decimal = 0.0
        Dim mcost_id As Integer = 0
        mdataset = entry_costing_editor("VALIDATION", textentrynumber.EditValue, "", "", 0, 0, "", "", mrecord_number, 0, textxchloss.EditValue)
        'test the figures returned 
        mdifference = textcost.EditValue - mdataset.Tables(0).Rows(0).Item("recorded_cost")
        ' VALIDATION returns the recorded total in table 0 and the cost id to balance against in
        ' table 1. Both must have at least one row.
        mcost_id = mdataset.Tables(1).Rows(0).Item("cost_id")
        If mdifference <> 0 Then
            entry_costing_editor("BALANCE_COST", textentrynumber.EditValue, "", "", mdifference, 0, "", "", mcost_id, 0, textxchloss.EditValue)
        End If
        'at this point we should have a breakdown by line but we are yet to compute the cost to the decimal point... 
        'so we go ahead and compute the cost 
        mprompt.SetCaption("Updating line items. . .")
        'disable the save button 
        btnsavecostings.Enabled = False
        btndelete.Enabled = False
        ' The recalculation must run after all lines and any balancing amount are posted,
        ' otherwise the totals shown next would leave them out.
        calculate_cost(textentrynumber.EditValue)
        mdataset = entry_costing_editor("SELECTION", textentrynumber.EditValue, "", "", 0, 0, "", "", mrecord_number, 0, textxchloss.EditValue)
        attach_line_items(mdataset, "SELECTION")
        textglobal.EditValue = mdataset.Tables(1).Rows(0).Item("global_cost")
        textlocal.EditValue = mdataset.Tables(1).Rows(0).Item("item_cost")
        'additional cartage costs were added successfully
        mprompt.Close()
        MessageBox.Show("Cost for this item added.", "Completed")
    End Sub

    ''' <summary>
    ''' Replays CALCULATE for every cost that INITIALIZE_COST returns, one call per row. This does
    ''' the same work as btncalculate_Click.
    ''' </summary>
    Private Sub calculate_cost(ByVal mentry_number As Integer)
        'calculates costs once adjustments are made by peforming a recalculation 
        'get the list of items recorded to date to breakdown the cost 
        Dim mdataset As DataSet
        Dim mrow As DataRow
        mdataset = entry_costing_editor("INITIALIZE_COST", mentry_number, "", "", 0, 0, "", "", 0, 0, textxchloss.EditValue)
        'temporary hold the scope, document / line number, calculation mode 
        'use the scope and document to pick the cif and weight value information and give us the ratio 
        'then post cost to each line item and create enough information to show clearly the distribution
        For Each mrow In mdataset.Tables(0).Rows
            entry_costing_editor("CALCULATE", mentry_number, mrow.Item("scope"), mrow.Item("document_number"), mrow.Item("cost"), mrow.Item("ratio"), mrow.Item("calculation_mode"), "", 0, mrow.Item("entry_line_number"), textxchloss.EditValue)
        Next

    End Sub
    ''' <summary>
    ''' Returns the cost per unit of the distribution basis: per kg of gross weight in WEIGHT mode,
    ''' and per unit of CIF value in any other mode. A zero basis is divided by 1, so the ratio then
    ''' equals the whole cost. For example, a cost of 500 over 2,000 kg gives 0.25, and a 300 kg
    ''' line then takes 75.00.
    ''' </summary>
    Private Function calculate_costing_ratio(ByVal mscope As String, ByVal mcalculation_mode As String, ByVal mcif_value As Decimal, ByVal mgross_weight As Decimal, ByVal mcost As Decimal) As Decimal
        'compute scope is based on customs regulations, line item, and weight is expressed in mass per unit length(kg/m)
        If mcalculation_mode = "WEIGHT" Then
            ' A zero weight is replaced by 1 so the division cannot fail.
            calculate_costing_ratio = mcost / IIf(mgross_weight = 0, 1, mgross_weight)
        Else
            calculate_costing_ratio = mcost / IIf(mcif_value = 0, 1, mcif_value)
        End If
    End Function

    Private Sub FormEntryCostings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Default costing editor startup procedures should go here 
        Dim mdataset As DataSet
        Dim mrow As DataRow

        ' The STARTUP dataset is read by table position: 0 fees, 1 calculation modes, 2 cost list,
        ' 3 weight/CIF totals, 5 loss rate, 6 invoice lines, 7 global/item cost, 8 cost breakdown,
        ' 9 third-schedule rate. Each table read by Rows(0) must have at least one row.
        mdataset = entry_costing_editor("STARTUP", textentrynumber.EditValue, textscope.EditValue, textdocument.EditValue, 0, 0, "", "", 0, 0, textxchloss.EditValue)

        'this line should give us all the available cost description for use
        With lookupexpensetype.Properties
            .DataSource = mdataset.Tables(0)
            .DisplayMember = "fee_description"
            .ValueMember = "fee_code"
        End With
        'this line should descibe how cost is to be calculated
        With lookupcalculationmode.Properties
            .DataSource = mdataset.Tables(1)
            .DisplayMember = "calculation_code"
            .ValueMember = "calculation_code"
        End With
        'this section assign the repository description
        With RepositoryItemLookUpEdit1
            .DataSource = mdataset.Tables(0)
            .DisplayMember = "fee_description"
            .ValueMember = "fee_code"
        End With
        ' The first fee and the first calculation mode become the defaults. Setting the fee raises
        ' lookupexpensetype_EditValueChanged, so mthird_schedule_rate is loaded before it.
        mthird_schedule_rate = mdataset.Tables(9).Rows(0).Item("third_schedule")
        lookupexpensetype.EditValue = mdataset.Tables(0).Rows(0).Item("fee_code")
        lookupcalculationmode.EditValue = mdataset.Tables(1).Rows(0).Item("calculation_code")
        'this line populates the free break down line of the document 
        attach_line_items(mdataset, "STARTUP")
        'calculaltes weight and cif values
        texttotalweight.EditValue = mdataset.Tables(3).Rows(0).Item("gross_weight")
        texttotalcif.EditValue = mdataset.Tables(3).Rows(0).Item("cif_value")

        'enable the calculate button 
        If GridView1.RowCount > 0 Then
            btncalculate.Enabled = True
        End If
        ' Setting the rate raises textxchloss_EditValueChanged, which recomputes TextTrueCost from
        ' texttotalcost.
        textxchloss.EditValue = mdataset.Tables(5).Rows(0).Item("loss_rate")

        'load controlling elements for third schedule
        GridControl2.DataSource = mdataset.Tables(6)
        'such a control list should repel any check so needs to be cleared once the document is posted
        'we are identify using the selected collumn to clear selection accordingly
        'clear all lines prior to next selection
        Dim i As Integer
        ' Rows are reset to "N" and accepted, so the selection flags never show as pending
        ' changes.
        For i = 0 To GridView2.RowCount - 1
            mrow = GridView2.GetDataRow(i)
            mrow.Item("selected") = "N"
            mrow.AcceptChanges()
        Next
        'set the invoice on the list automatically to the lower hand tool bar menu settings
        textinvoice.EditValue = mdataset.Tables(6).Rows(0).Item("invoice_number")
        textline.EditValue = mdataset.Tables(6).Rows(0).Item("line_number")

        'set global and local costings
        textglobal.EditValue = mdataset.Tables(7).Rows(0).Item("global_cost")
        textlocal.EditValue = mdataset.Tables(7).Rows(0).Item("item_cost")

        'load the third schedule rate needed for processing 
        mthird_schedule_rate = mdataset.Tables(9).Rows(0).Item("third_schedule")
    End Sub
    ''' <summary>
    ''' STARTUP data carries the cost list in table 2 and its breakdown in table 8. SELECTION data
    ''' uses tables 0 and 3 instead.
    ''' </summary>
    Private Sub attach_line_items(ByVal mydata As DataSet, ByVal mactivity As String)
        Dim mparent As System.Data.DataColumn
        Dim mchild As System.Data.DataColumn
        Select Case mactivity
            Case "STARTUP"
                GridControl1.DataSource = mydata.Tables(2)
                mparent = mydata.Tables(2).Columns("record_number")
                mchild = mydata.Tables(8).Columns("record_number")
            Case Else
                GridControl1.DataSource = mydata.Tables(0)
                mparent = mydata.Tables(0).Columns("record_number")
                mchild = mydata.Tables(3).Columns("record_number")
        End Select
        ' Constraint checking is switched off so that child rows without a matching parent cannot
        ' raise an error on this dataset.
        mydata.EnforceConstraints = False
        mydata.Relations.Add("breakdown", mparent, mchild)

    End Sub
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        'drilldown into a selected record for modification
        Dim mrow As DataRow
        Dim mdataset As DataSet
        If GridView1.RowCount = 0 Then
            Exit Sub
        End If
        mrow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        With mrow
            mdataset = entry_costing_editor("SEARCH", textentrynumber.EditValue, "", "", 0, 0, "", "", mrow.Item("record_number"), 0, textxchloss.EditValue)
            If mdataset.Tables(0).Rows.Count > 0 Then
                btnsavecostings.Enabled = True
                btndelete.Enabled = True
                ' From here Save posts with "MODIFY", and Remove Cost deletes mrecord_number.
                moperation = "MODIFY"
                mrecord_number = mdataset.Tables(0).Rows(0).Item("record_number")
                textscope.EditValue = mdataset.Tables(0).Rows(0).Item("scope")
                textdocument.EditValue = mdataset.Tables(0).Rows(0).Item("document_number")
                textcost.EditValue = mdataset.Tables(0).Rows(0).Item("cost")
                lookupexpensetype.EditValue = mdataset.Tables(0).Rows(0).Item("item_code")
                lookupcalculationmode.EditValue = mdataset.Tables(0).Rows(0).Item("calculation_mode")
                PanelControl2.Enabled = True
            End If
        End With

    End Sub
    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        'allows for removing selected line items from the list - provided the document has not bee posted
        Dim mdataset As DataSet
        Dim mprompt As DevExpress.Utils.WaitDialogForm
        moperation = "REMOVE"
        If MessageBox.Show("Please confirm that you want to remove this item", "Additional Expenditure", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' mrecord_number is the cost chosen by the last drill-down. After New Cost it is 0.
            mdataset = entry_costing_editor("REMOVE", textentrynumber.EditValue, "", "", 0, 0, "", "", mrecord_number, 0, textxchloss.EditValue)
        Else
            Exit Sub
        End If
        mprompt = New DevExpress.Utils.WaitDialogForm(gprograme_name)
        mprompt.SetCaption("Removing cost. Please wait.")
        'recompute to reflect on the correct value after cost adjustment. Typically, cost are subtracted from the local figure...
        calculate_cost(textentrynumber.EditValue)
        'reload the list 
        mdataset = entry_costing_editor("SELECTION", textentrynumber.EditValue, "", "", 0, 0, "", "", mrecord_number, 0, textxchloss.EditValue)
        attach_line_items(mdataset, "SELECTION")
        textglobal.EditValue = mdataset.Tables(1).Rows(0).Item("global_cost")
        textlocal.EditValue = mdataset.Tables(1).Rows(0).Item("item_cost")
        btndelete.Enabled = False
        btnsavecostings.Enabled = False
        mprompt.Close()
        MessageBox.Show("The selected operation completedly successfully", "Cost removed")
    End Sub
    Private Sub btncalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncalculate.Click
        'recalculates the cost breakdown for the entry
        Dim mdataset As DataSet
        Dim mrow As DataRow
        mdataset = entry_costing_editor("INITIALIZE_COST", textentrynumber.EditValue, "", "", 0, 0, "", "", 0, 0, textxchloss.EditValue)
        For Each mrow In mdataset.Tables(0).Rows
            entry_costing_editor("CALCULATE", textentrynumber.EditValue, mrow.Item("scope"), mrow.Item("document_number"), mrow.Item("cost"), mrow.Item("ratio"), mrow.Item("calculation_mode"), "", 0, mrow.Item("entry_line_number"), textxchloss.EditValue)
        Next
    End Sub

    Private Sub lookupexpensetype_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lookupexpensetype.EditValueChanged
        'Forces loss of exchange to be calculated only if required
        Dim myrow As DataRowView
        myrow = lookupexpensetype.Properties.GetDataSourceRowByKeyValue(lookupexpensetype.EditValue)
        If myrow Is Nothing Then
            Exit Sub
        End If
        If myrow.Item("calculate_loss") = "Y" Then
            btncalculateLoss.Enabled = True
        Else
            btncalculateLoss.Enabled = False
        End If
        'when the third schedule item is selected set the cost and zero out the manual changes
        If myrow.Item("third_schedule") = "Y" Then
            ' The third-schedule rate is a percentage, not an amount. textcost is locked, and the
            ' scope is forced to LINE so that Save goes through calculate_third_schedule.
            textcost.EditValue = mthird_schedule_rate
            textcost.Properties.ReadOnly = True
            LabelControl4.Text = "Percentage allowed"
            mthird_schedule = "Y" 'set the indicator for later use by the posting items
            textscope.EditValue = "LINE"
            MessageBox.Show("Selecting this item will apply the Third Schedule Rate of " & mthird_schedule_rate & "% to the Control Items found on the Entry.", "Third Schedule Costing", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' Any other fee unlocks the amount and sends Save back to the ratio distribution.
            textcost.Properties.ReadOnly = False
            LabelControl4.Text = "Item Cost"
            mthird_schedule = "N"
        End If

    End Sub

    Private Sub btncalculateLoss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncalculateLoss.Click
        ' refect exchangle rate of lost
        textcost.EditValue = (texttotalcost.EditValue * textxchloss.EditValue) - mtotal_cif
        ' textcost ends as TextTrueCost less mtotal_cif. For example, a true cost of 20,200.00
        ' against a CIF of 20,000.00 gives 200.00.
        textcost.EditValue = TextTrueCost.EditValue - mtotal_cif
    End Sub

    Private Sub GridControl2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl2.DoubleClick
        If GridView2.RowCount = 0 Then
            Exit Sub
        End If
        Dim myrow As DataRow
        myrow = GridView2.GetDataRow(GridView2.FocusedRowHandle)
    End Sub

    Private Sub barlineitem_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barlineitem.ItemClick
        'this applies cost to the next line item from the costings rendered on the ENTRY scope
        Dim i As Integer
        Dim mrow As DataRow
        For i = 0 To GridView2.RowCount - 1
            mrow = GridView2.GetDataRow(i)
            ' The match is made on the text in textline, and the matching row's line number
            ' becomes the document number for a LINE-scope cost.
            If mrow.Item("line_number") <> textline.Text Then
                mrow.Item("selected") = "N"
            Else
                mrow.Item("selected") = "Y"
                'set the next line number if any 
                textdocument.EditValue = mrow.Item("line_number")
            End If
            mrow.AcceptChanges()
        Next
        textscope.EditValue = "LINE"
        btnsavecostings.Enabled = True
    End Sub

    Private Sub barlineInvoice_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barlineInvoice.ItemClick
        'this allows for selection of items by selecting all items of a particular invoice - so that the autosum function can work with 
        Dim i As Integer
        Dim mrow As DataRow

        For i = 0 To GridView2.RowCount - 1
            mrow = GridView2.GetDataRow(i)
            ' Only the selection flags change here. The scope and document are left as they were.
            If mrow.Item("invoice_number") <> textinvoice.Text Then
                mrow.Item("selected") = "N"
            Else
                mrow.Item("selected") = "Y"
            End If
            mrow.AcceptChanges()
        Next
    End Sub

    Private Sub barlineentry_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barlineentry.ItemClick
        'selects all the items on the line list
        Dim i As Integer
        Dim mrow As DataRow

        For i = 0 To GridView2.RowCount - 1
            mrow = GridView2.GetDataRow(i)
            mrow.Item("selected") = "Y"
            mrow.AcceptChanges()
        Next
        ' Selecting every line is treated as an ENTRY-scope cost, with the entry number used as
        ' the document.
        textscope.EditValue = "ENTRY"
        textdocument.EditValue = textentrynumber.EditValue
        btnsavecostings.Enabled = True
    End Sub
    Private Sub RepositorySelected_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositorySelected.CheckedChanged
        'controls the selections of a cell check box and hence activities is tied directly to the checkbox.
        'checking more than one item and selecting the save button will force processing for easy costing
        If GridView2.RowCount = 0 Then Exit Sub
        Dim mrow As DataRow
        mrow = GridView2.GetDataRow(GridView2.FocusedRowHandle)
        ' Any manual tick switches the scope to LINE and clears the invoice/line shown, so the bar
        ' menu's line and invoice matches then find nothing until they are set again.
        textscope.EditValue = "LINE"
        textinvoice.EditValue = ""
        textline.EditValue = ""

    End Sub

    Private Sub textxchloss_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textxchloss.EditValueChanged
        ' True cost is the total cost times the loss rate, rounded to 2 decimals. For example,
        ' 10,000 at 2.02 gives 20,200.00.
        TextTrueCost.EditValue = System.Math.Round(texttotalcost.EditValue * textxchloss.EditValue, 2)

    End Sub
End Class
