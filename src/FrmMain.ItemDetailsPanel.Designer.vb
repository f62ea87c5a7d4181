Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Lays out the line item editor (GroupBox11) and the item panel of the Invoice Items tab
    ''' (Panel4: Panel5 caption strip, Panel2 description/quantity fields, Panel3).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim place = Sub(c As System.Windows.Forms.Control, x As Integer, y As Integer, w As Integer, tab As Integer)
                        c.Location = New System.Drawing.Point(x, y)
                        If w > 0 Then c.Size = New System.Drawing.Size(w, 23)
                        c.TabIndex = tab
                        If TypeOf c Is DevExpress.XtraEditors.BaseEdit Then CType(c, DevExpress.XtraEditors.BaseEdit).EnterMoveNextControl = True
                    End Sub
        Dim caption = Sub(l As DevExpress.XtraEditors.LabelControl, x As Integer, y As Integer, t As String)
                          l.Location = New System.Drawing.Point(x, y)
                          l.Text = t
                      End Sub
        Me.lblentryInvPage.Location = New System.Drawing.Point(405, 24)
        Me.lblentryInvPage.Name = "lblentryInvPage"
        caption(Me.LabelControl150, 13, 26, "Entry #") : place(Me.textentrynumber, 107, 22, 80, 200)
        caption(Me.LabelControl149, 200, 26, "Line #") : place(Me.textlinenumber, 278, 22, 60, 201)
        place(Me.textrowid, 345, 22, 55, 202) : Me.textrowid.Properties.ReadOnly = True
        caption(Me.LabelControl35, 13, 59, "Entry Code") : place(Me.textmultiple, 107, 55, 80, 203)
        caption(Me.LabelControl90, 200, 59, "Group") : place(Me.textentrygroup, 278, 55, 60, 204)
        caption(Me.LabelControl44, 13, 92, "Invoice #") : place(Me.textItemInvoice, 107, 88, 150, 205)
        caption(Me.LabelControl46, 270, 92, "Page") : place(Me.textpagenumber, 320, 88, 60, 206)
        caption(Me.LabelControl45, 13, 125, "Inv. Date") : place(Me.DateItemInvoiceDate, 107, 121, 150, 207)
        caption(Me.LabelControl47, 270, 125, "P.O. #") : place(Me.textpurchaseorder, 320, 121, 121, 208)
        caption(Me.LabelControl1, 13, 158, "Supplier") : place(Me.cbo_cat_item_supplier, 107, 154, 334, 209)
        caption(Me.LabelControl22, 13, 191, "Stock #") : place(Me.textstocknumber, 107, 187, 150, 0)
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel3, Me.Panel2, Me.Panel5})
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(885, 445)
        Me.Panel5.Controls.Add(Me.LabelControl219)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(885, 30)
        caption(Me.LabelControl219, 10, 7, "Item Details")
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelControl42, Me.textitemname, Me.LabelControl187, Me.textinventorydescription, _
            Me.LabelControl221, Me.texttariffdescription, Me.LabelControl30, Me.textinvoicequantity, Me.btnconversiontool, Me.LabelControl23, Me.cbopackages, _
            Me.LabelControl51, Me.textimportlicense, Me.LabelControl33, Me.textsupplWeight, Me.LabelControl34, Me.textsupplementaryqty, Me.LabelControl89, _
            Me.textsuppl_weight_unit, Me.LabelControl88, Me.textsupplDescription, Me.LabelControl36, Me.cboagreementB})
        Me.Panel2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Panel2.Location = New System.Drawing.Point(3, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(447, 408)
        Me.Panel2.TabIndex = 2
        caption(Me.LabelControl42, 14, 5, "Item Description") : place(Me.textitemname, 14, 24, 420, 1)
        caption(Me.LabelControl187, 14, 52, "Inventory Description") : place(Me.textinventorydescription, 14, 71, 420, 2)
        caption(Me.LabelControl221, 14, 99, "Tariff Description") : place(Me.texttariffdescription, 14, 118, 420, 3)
        caption(Me.LabelControl30, 14, 148, "Invoice Qty") : place(Me.textinvoicequantity, 14, 167, 120, 4)
        place(Me.btnconversiontool, 137, 167, 30, 5) : Me.btnconversiontool.Text = "..."
        caption(Me.LabelControl23, 183, 148, "Package") : place(Me.cbopackages, 183, 167, 251, 6)
        caption(Me.LabelControl51, 14, 196, "Import Licence") : place(Me.textimportlicense, 14, 214, 420, 11)
        caption(Me.LabelControl33, 14, 242, "Suppl. Qty") : place(Me.textsupplWeight, 14, 261, 0, 7)
    End Sub

End Class
