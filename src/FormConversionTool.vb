''' <summary>
''' Lists unit conversion formulas from utilities.sp_cat_case_conversions, then either applies one
''' to a quantity given by the calling form or lets an admin caller maintain the list. The caller
''' sets mcaller and mquantity before the form loads. For ENTRY or INVENTORY, a double-click
''' converts mquantity, writes it into the owner's supplementary quantity box and closes the form.
''' For ADMIN, a double-click loads the row into the edit boxes instead, and btnnew and btnsave use
''' meditmode, mmessage and mselectedrecord to choose between adding and modifying before the grid
''' reloads.
''' </summary>
Public Class FormConversionTool

    ''' <summary>
    ''' The value is matched against exact uppercase strings, so any other value converts nothing
    ''' and only closes the form on double-click.
    ''' </summary>
    Public mcaller As String = "" 'Entry,inventory,Admin caller from controls utility
    ''' <summary>
    ''' Holds the caller's input and is overwritten by the converted result.
    ''' </summary>
    Public mquantity As Double = 0
    Dim meditmode As String = "EDIT"
    ''' <summary>
    ''' The record_number of the row being edited, which is sent with MODIFY.
    ''' </summary>
    Dim mselectedrecord As Integer = 0
    Dim mmessage As String = "Change formula ?"

    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub FormConversionTool_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dsmain As DataSet
        dsmain = utilities.sp_cat_case_conversions("SELECTION", "", 0, 0, 0)
        'Display table

        GridControl1.DataSource = dsmain.Tables(0)
        ' The edit panel appears only for the admin caller.
        If mcaller = "ADMIN" Then
            PanelControl1.Visible = True
        End If
        GridView1.Focus()
    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        If GridView1.RowCount = 0 Then
            Return
        Else
            Dim row As DataRow
            row = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            ' The quantity is divided by divide_by, multiplied by multiplier and rounded to three
            ' decimals. For example, 10 / 4 * 3 gives 7.5.
            mquantity = Math.Round((((mquantity / row("divide_by")) * (row("multiplier")))), 3)
            If mcaller = "ENTRY" Then
                ' CType throws InvalidCastException unless the owner really is a FrmMain.
                CType(Me.Owner, FrmMain).textsupplementaryqty.EditValue = mquantity
                CType(Me.Owner, FrmMain).textsupplDescription.EditValue = "GAL"
            End If
            If mcaller = "INVENTORY" Then
                CType(Me.Owner, FrmInventory).textsupplementaryqty.EditValue = mquantity
            End If
            If mcaller = "ADMIN" Then
                meditmode = "EDIT"
                mmessage = "Change formula ?"
                mselectedrecord = row("record_number")
                Me.TextEdit1.EditValue = row("description")
                Me.TextEdit2.EditValue = row("multiplier")
                Me.TextEdit3.EditValue = row("divide_by")
                ' Turning off New keeps the form in EDIT mode until a save turns the button back
                ' on.
                Me.btnnew.Enabled = False

            End If
            If mcaller <> "ADMIN" Then
                Me.Close()
            End If


        End If


    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        ' mmessage finishes the question, so the prompt shows whether this is an add or a change.
        If MessageBox.Show("Do you want to " & mmessage, "Continue ?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Return
        End If

        ' Only the multiplier and divide_by values are required; the description may be empty.
        If String.IsNullOrEmpty(Convert.ToString(Me.TextEdit2.EditValue)) OrElse String.IsNullOrEmpty(Convert.ToString(Me.TextEdit3.EditValue)) Then
            MessageBox.Show("Please enter the multiplier and divide by values.", "Missing value")
            Return
        End If

        If meditmode = "NEW" Then
            ' Record number 0 is passed because a new row has no record yet.
            utilities.sp_cat_case_conversions("ADDITION", Me.TextEdit1.EditValue, Me.TextEdit2.EditValue, 0, CDec(Me.TextEdit3.EditValue))
            MessageBox.Show("New item added", "Done")
        Else
            utilities.sp_cat_case_conversions("MODIFY", Me.TextEdit1.EditValue, Me.TextEdit2.EditValue, mselectedrecord, CDec(Me.TextEdit3.EditValue))
            MessageBox.Show("Item updated", "Done")
        End If

        Dim dsmain As DataSet
        dsmain = utilities.sp_cat_case_conversions("SELECTION", "", 0, 0, 0)
        'Display table
        GridControl1.DataSource = Nothing
        GridControl1.DataSource = dsmain.Tables(0)
        Me.btnnew.Enabled = True

    End Sub

    Private Sub btnnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnew.Click
        ' Switches btnsave to ADDITION and clears the boxes for a fresh entry.
        meditmode = "NEW"
        mmessage = " add new item ?"
        Me.TextEdit1.EditValue = ""
        Me.TextEdit2.EditValue = ""
        Me.TextEdit3.EditValue = ""
        Me.TextEdit1.Focus()
    End Sub

    Private Sub GroupControl1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupControl1.Paint

    End Sub

    Private Sub LabelControl5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelControl5.Click

    End Sub

    Private Sub labelQuantity_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles labelQuantity.Click

    End Sub
End Class
