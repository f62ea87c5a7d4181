Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraReports.UI
Imports System
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.StyleFormatConditions
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraEditors.Repository

Partial Public Class FormWarehouseManager
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim mrecord_number As Integer = 0
    Dim mline_number As Integer = 0
    ''' <summary>
    ''' A ledger row click sets this to MODIFY and New sets it to ADDITION. btnsave acts only on
    ''' ADDITION, and a successful save clears it.
    ''' </summary>
    Dim moperation As String = ""
    ''' <summary>
    ''' Zero means the selected or new line has no bonding number yet. Confirmation requires zero,
    ''' and attaching to an entry requires a non-zero value.
    ''' </summary>
    Dim mbonding_number As Integer = 0
    ''' <summary>
    ''' The caller sets this before showing the form. ENTRY enables attaching a quantity to the
    ''' owning FrmMain, and MENU shows New, Save and Conf. Receipt.
    ''' </summary>
    Public mcalling_mode As String = ""
    Dim msupplier_code As String = ""
    Dim mvessel_code As String = ""
    Dim mcontainer As String = ""
    Dim mdocument As String = ""
    Dim mmanifest_number As String = ""
    ''' <summary>
    ''' Load fills this from the currency_code of table 24, and New uses it as the default currency.
    ''' It stays empty when that table has no rows.
    ''' </summary>
    Dim mlocal_currency As String = ""
    Dim mget_vin As String = "N"

    Public magreement_type As String = ""
    Public mregime As String = ""
    Public mcpc As String = ""

    ''' <summary>
    ''' InitializeComponent must run first, because it builds the controls and layout the form uses.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not from the finalizer, and
        ' only if the designer created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case so the form releases its own handle and controls.
        MyBase.Dispose(disposing)
    End Sub

    Private Sub FormWarehouseManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One call returns every lookup table the form needs, each at a fixed index in the
        ' DataSet.
        Dim ds As DataSet = generic_dataset(CommandType.StoredProcedure, "sp_entry_controls", New String() {"moperation", "mcurrent_user", "mentry_no"}, New String() {"ENTRIES", musername, "0"})
        ' This flat list is read four items at a time: the lookup control, its table index, the
        ' display column and the value column. lookupwarehouses and lookupBondedWhouse both use
        ' table 20.
        Dim mlookups() As Object = {lookupcountry, 0, "description", "code", lookupsupplier, 2, "name", "code", lookupcurrency, 3, "description", "code", _
            lookupregimes, 4, "description", "code", lookuppackages, 12, "description", "code", lookupcpc, 14, "description", "code", _
            lookupprocedures, 15, "description", "code", lookupwarehouses, 20, "description", "code", lookupBondedWhouse, 20, "description", "code", _
            lookupdepartments, 26, "description", "code"}
        ' With Step 4, m runs 0, 4, 8 and so on. At m = 4 the supplier lookup gets table 2, shows
        ' name and stores code.
        For m As Integer = 0 To mlookups.Length - 1 Step 4
            With CType(mlookups(m), LookUpEdit).Properties
                .DataSource = ds.Tables(CInt(mlookups(m + 1)))
                .DisplayMember = mlookups(m + 2)
                .ValueMember = mlookups(m + 3)
            End With
        Next
        If ds.Tables(24).Rows.Count > 0 Then mlocal_currency = ds.Tables(24).Rows(0).Item("currency_code").ToString
        btnattach.Enabled = (mcalling_mode = "ENTRY")
        ' Save and Conf. Receipt copy New's visibility, so all three appear only in MENU mode,
        ' while Attach is enabled only in ENTRY mode.
        btnnew.Visible = (mcalling_mode = "MENU") : btnsave.Visible = btnnew.Visible : btnconfirmation.Visible = btnnew.Visible
        display_ledger("CONFIRMED")
    End Sub

    ''' <summary>
    ''' Lists the bond ledger (sp_select_warehouse_records): CONFIRMED lines hold a bonding (confirmation) number,
    ''' UNCONFIRMED lines wait for one.
    ''' </summary>
    Private Sub display_ledger(ByVal mmode As String)
        ' The stock-number search box narrows every mode, and only the first table of the result
        ' is bound.
        griditems.DataSource = select_warehouse_records(mmode, textSearchStkNo.Text).Tables(0)
        LabelDisplayMode.Text = IIf(mmode = "CONFIRMED", "Confirmed Items", "Unconfirmed Items")
    End Sub

    Private Sub btnconfirmed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnconfirmed.Click
        display_ledger("CONFIRMED")
    End Sub

    Private Sub btnunconfirmed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnunconfirmed.Click
        display_ledger("UNCONFIRMED")
    End Sub

    Private Sub btnDisplayLedger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplayLedger.Click, btnRefreshWse.Click
        ' One handler serves two buttons: the refresh button lists BALANCES and the display button
        ' lists ALL.
        display_ledger(IIf(sender Is btnRefreshWse, "BALANCES", "ALL"))
    End Sub

    ''' <summary>
    ''' Click and double-click both load the focused ledger row into the edit fields and put the
    ''' form in MODIFY mode.
    ''' </summary>
    Private Sub griditems_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles griditems.Click, griditems.DoubleClick
        If GridView1.RowCount = 0 Then Exit Sub
        With GridView1.GetDataRow(GridView1.FocusedRowHandle)
            mrecord_number = .Item("record_number")
            mbonding_number = .Item("bonding_number")
            textbondingnumber.EditValue = mbonding_number
            textentryno.EditValue = .Item("entry_no")
            textstocknumber.Text = .Item("stock_no").ToString
            textitemname.Text = .Item("description").ToString
            texttariffnumber.Text = .Item("tariff_no").ToString
            textinvoicequantity.EditValue = .Item("quantity")
            textquantityout.EditValue = .Item("quantity_out")
            textbalance.EditValue = .Item("balance")
            textgrossweight.EditValue = .Item("gross_weight")
            textnetweight.EditValue = .Item("net_weight")
            lookuppackages.EditValue = .Item("package_code").ToString
            lookupcountry.EditValue = .Item("country_code").ToString
            lookupcurrency.EditValue = .Item("currency_code").ToString
            textitemfob.EditValue = .Item("invoice_amount")
            textinvoicenumber.Text = .Item("invoice_number").ToString
            textassessmentnumber.Text = .Item("assessment_number").ToString
            lookupBondedWhouse.EditValue = .Item("warehouse_code").ToString
            lookupsupplier.EditValue = .Item("supplier_code").ToString
            textvehiclevin.Text = .Item("vin_number").ToString
        End With
        moperation = "MODIFY"
        ' A line that already holds a bonding number cannot be confirmed again.
        btnconfirmation.Enabled = (mbonding_number = 0)
        ' Clearing the quantity to take out reruns the over-commit check whenever the previous
        ' value was not zero.
        textquantity.EditValue = 0
    End Sub

    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        moperation = "ADDITION"
        ' Zeroing the record and bonding numbers stops Conf. Receipt and Attach from acting on the
        ' line that was selected before.
        mrecord_number = 0
        mbonding_number = 0
        textbondingnumber.EditValue = 0
        textquantityout.EditValue = 0
        textbalance.EditValue = 0
        ' Setting the default currency also refreshes the exchange rate through
        ' lookupcurrency_EditValueChanged.
        lookupcurrency.EditValue = mlocal_currency
        ' The invoice quantity is editable only while adding, and saving locks it again.
        textinvoicequantity.Properties.ReadOnly = False
        btnsave.Enabled = True
        InventoryPanel.Show()
    End Sub

    Private Sub btndisplayitems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndisplayitems.Click
        ' Each filter is used only when its box or lookup holds a value. A null lookup value
        ' becomes an empty string and is skipped.
        Dim mstock As Boolean = textsearchstock.Text.Trim <> "", mitem As Boolean = textsearchitemname.Text.Trim <> ""
        ' The four flags are passed with their values in the same order as the four optional
        ' clauses.
        Dim mdepartment As Boolean = lookupdepartments.EditValue & "" <> "", mwarehouse As Boolean = lookupwarehouses.EditValue & "" <> ""
        ' The where 1 = 1 lets every optional clause start with and. With only stock number AB
        ' entered, the query ends in where 1 = 1 and stock_no like @mstock_number order by
        ' stock_no, and the value is AB%, a prefix match. The item name gets % on both sides.
        GridControl1.DataSource = DataAccessLayer.stock_search("select * from view_cat_inventory where 1 = 1" & _
            IIf(mstock, " and stock_no like @mstock_number", "") & IIf(mitem, " and item_name like @mitem_name", "") & _
            IIf(mdepartment, " and department_code = @mdepartment_code", "") & IIf(mwarehouse, " and warehouse_code = @mwarehouse_code", "") & " order by stock_no", _
            mstock, textsearchstock.Text.Trim & "%", mitem, "%" & textsearchitemname.Text.Trim & "%", mdepartment, lookupdepartments.EditValue & "", mwarehouse, lookupwarehouses.EditValue & "")
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        ' Double-clicking a catalogue row fills the new line's item fields from inventory. The
        ' inventory view names its description column item_name, whereas the ledger uses
        ' description.
        If GridView3.RowCount = 0 Then Exit Sub
        With GridView3.GetDataRow(GridView3.FocusedRowHandle)
            textstocknumber.Text = .Item("stock_no").ToString
            textitemname.Text = .Item("item_name").ToString
            texttariffnumber.Text = .Item("tariff_no").ToString
            lookuppackages.EditValue = .Item("package_code").ToString
            textgrossweight.EditValue = .Item("gross_weight")
            textnetweight.EditValue = .Item("net_weight")
            lookupsupplier.EditValue = .Item("supplier_code").ToString
            lookupcountry.EditValue = .Item("country_code").ToString
            lookupBondedWhouse.EditValue = .Item("warehouse_code").ToString
        End With
        ' The panel closes at once and focus moves to the invoice quantity, the next value to
        ' enter.
        InventoryPanel.HideImmediately()
        textinvoicequantity.Focus()
    End Sub

    ''' <summary>
    ''' Receives the item on screen into the bond ledger (unconfirmed until Conf. Receipt issues its bonding number).
    ''' </summary>
    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        ' Only a line started with New is saved, so after a ledger row is clicked the button does
        ' nothing.
        If moperation <> "ADDITION" Then Exit Sub
        ' Numeric fields go through Val on the value plus an empty string, so an empty or null
        ' field is sent as 0. Invalid invoice or assessment dates fall back to today. The
        ' arguments are positional and must stay in the order update_warehouse_contents expects.
        update_warehouse_contents("ADDITION", musername, Val(textentryno.EditValue & ""), textstocknumber.Text, texttariffnumber.Text, Val(textinvoicequantity.EditValue & ""), _
            textitemname.Text, 0, Val(textgrossweight.EditValue & ""), Val(textnetweight.EditValue & ""), lookuppackages.EditValue & "", Val(textitemfob.EditValue & ""), _
            Val(textadditionalcharges.EditValue & ""), Val(textdiscount.EditValue & ""), lookupcurrency.EditValue & "", lookupregimes.EditValue & "", lookupcpc.EditValue & "", _
            lookupprocedures.EditValue & "", Val(textsupplWeight.EditValue & ""), textsupplDescription.Text, textentrycode.Text, Val(textentrygroup.EditValue & ""), _
            lookupcountry.EditValue & "", textinvoicenumber.Text, Val(textinvoicepage.EditValue & ""), textlicencenumber.Text, 0, 0, Val(textidrate.EditValue & ""), _
            Val(textgstrate.EditValue & ""), Val(textetrate.EditValue & ""), Val(textrrdrate.EditValue & ""), "", 0, "", textsuppl_weight_unit.Text, 0, _
            Val(textimport.EditValue & ""), Val(textgst.EditValue & ""), Val(textenvironmental.EditValue & ""), Val(textrrd.EditValue & ""), Val(textitemcost.EditValue & ""), _
            Val(textfreightcharges.EditValue & ""), Val(textidexemptrate.EditValue & ""), Val(textgstexemptrate.EditValue & ""), Val(textetexemptrate.EditValue & ""), _
            Val(textrrdexemptrate.EditValue & ""), textcalculationmode.Text, "N", texteccode.Text, "", Val(textsupplementaryqty.EditValue & ""), textvehiclevin.Text, _
            textvehicleyear.Text, textvehiclemake.Text, textvehiclecolor.Text, textvehiclemileage.Text, Val(textvehiclegvw.EditValue & ""), textvehicleEngCapacity.Text, _
            textvehicleClass.Text, Val(textvehiclepaxCapacity.EditValue & ""), textvehicleLicense.Text, textvehiclebill.Text, Val(textvehicleprice.EditValue & ""), 0, "", _
            textvehicleengine.Text, IIf(IsDate(dateinvoicedate.EditValue), dateinvoicedate.EditValue, Date.Today), 0, 0, Val(textalternate.EditValue & ""), 0, 0, 0, 0, _
            textassessmentnumber.Text, IIf(IsDate(textassessmentdate.Text), textassessmentdate.Text, Date.Today), lookupBondedWhouse.EditValue & "", 0, 0, _
            lookupsupplier.EditValue & "", Val(textrepacking.EditValue & ""))
        ' Clearing the operation and disabling Save stop a second click from adding the same line
        ' twice.
        moperation = ""
        btnsave.Enabled = False
        textinvoicequantity.Properties.ReadOnly = True
        ' The list switches to unconfirmed lines, since a newly received line has no bonding
        ' number yet.
        display_ledger("UNCONFIRMED")
    End Sub

    Private Sub btnconfirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnconfirmation.Click
        ' A ledger row must be selected, which sets mrecord_number, and that row must not already
        ' be bonded.
        If mrecord_number = 0 Or mbonding_number <> 0 Then Exit Sub
        ' The number is issued first and then written to the selected record along with the entry
        ' number. The field keeps the number so Attach can use it straight away.
        mbonding_number = issue_bonding_number()
        update_bonded_warehouse("CONFIRM", Val(textentryno.EditValue & ""), mrecord_number, mbonding_number, 0)
        textbondingnumber.EditValue = mbonding_number
        btnconfirmation.Enabled = False
        display_ledger("CONFIRMED")
    End Sub

    ''' <summary>
    ''' ENTRY mode: hands the quantity to remove to the owner's new line (from bond); FrmMain saves it.
    ''' </summary>
    Private Sub btnattach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnattach.Click
        Dim mquantity As Decimal = Val(textquantity.EditValue & ""), moriginal As Decimal = Val(textinvoicequantity.EditValue & "")
        ' Attach needs ENTRY mode, a bonded line, a quantity above zero and no over-commit
        ' warning; otherwise nothing is handed over.
        If mcalling_mode <> "ENTRY" Or mbonding_number = 0 Or mquantity <= 0 Or LabelOverCommited.Visible Then Exit Sub
        ' The owner is cast to FrmMain, so ENTRY mode requires the form to be shown with a FrmMain
        ' owner.
        With CType(Me.Owner, FrmMain)
            .mbonding_number = mbonding_number
            .textbondingnumber.Text = mbonding_number
            .textstocknumber.Text = textstocknumber.Text
            .texttariffnumber.Text = texttariffnumber.Text
            .textitemname.Text = textitemname.Text
            .textinvoicequantity.EditValue = mquantity
            ' Value and weights are scaled by the share taken out. An FOB of 500 on 100 units with
            ' 20 taken gives 500 * 20 / 100 = 100.00. A zero original quantity divides by 1
            ' instead. Value rounds to 2 decimals and weights to 3.
            .textitemfob.EditValue = Math.Round(Val(textitemfob.EditValue & "") * mquantity / IIf(moriginal = 0, 1, moriginal), 2)
            .textgrossweight.EditValue = Math.Round(Val(textgrossweight.EditValue & "") * mquantity / IIf(moriginal = 0, 1, moriginal), 3)
            .textnetweight.EditValue = Math.Round(Val(textnetweight.EditValue & "") * mquantity / IIf(moriginal = 0, 1, moriginal), 3)
        End With
        Me.Close()
    End Sub

    Private Sub textquantity_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textquantity.EditValueChanged
        ' The warning shows when the quantity exceeds the balance less what is already committed.
        ' For example, balance 100, committed 30 and quantity 80 give 80 > 70, which blocks
        ' Attach. Empty fields count as 0.
        LabelOverCommited.Visible = Val(textquantity.EditValue & "") > Val(textbalance.EditValue & "") - Val(TextCommitted.EditValue & "")
    End Sub

    Private Sub textquantity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles textquantity.KeyDown
        ' Enter in the quantity box runs the same checks as clicking Attach.
        If e.KeyCode = Keys.Enter Then btnattach.PerformClick()
    End Sub

    Private Sub lookupcurrency_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lookupcurrency.EditValueChanged
        ' This runs on every currency change, including those made by ledger row clicks and by
        ' New.
        textExchangeRate.EditValue = get_exchange_rate(lookupcurrency.EditValue & "")
    End Sub

    Private Sub textentryno_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textentryno.DoubleClick
        Dim msource As New FormSourceDocuments
        ' The dialog is modal and owned by this form, and its selection is read only after it
        ' closes.
        msource.ShowDialog(Me)
        If msource.mselected IsNot Nothing Then textentryno.EditValue = msource.mselected("entry_no") : textinvoicenumber.Text = msource.mselected("invoice_number").ToString
    End Sub

    Private Sub btnhide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhide.Click
        ItemsPanel.HideImmediately()
    End Sub

    Private Sub btnhideinventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnhideinventory.Click
        InventoryPanel.HideImmediately()
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub
End Class
