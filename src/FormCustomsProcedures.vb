' Maintains the customs procedure catalogue with a grid and an edit panel, both fed by the
' stored-procedure wrapper sp_cat_customs_procedures, which is called with an operation word. On
' load a "SELECTION" call returns two tables: the first fills the grid and the second feeds the
' calculation-mode lookup. New clears the panel for an addition, and double-clicking a row copies
' it into the panel for modification with its code locked. Save validates, sends the panel values
' with the pending operation, and rebinds the grid to the first table returned.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Base
Imports DevExpress.XtraEditors.Controls

Public Class FormCustomsProcedures
    ''' <summary>
    ''' Operation sent on save: "ADDITION" after New, "MODIFY" after a grid double-click. It is
    ''' empty until one of them runs.
    ''' </summary>
    Private moperation As String = ""
    Private merror_message As String = ""

    Private Sub btnnew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnnew.Click
        btnsave.Enabled = True

        moperation = "ADDITION"
        ' Blank code and description, zero for all five exemption fields, and "N" for the lookup.
        init_screen("", "", 0, 0, 0, 0, 0, "N")
        ' The code is editable only for additions; the double-click handler locks it for
        ' modifications.
        textprocedurecode.Properties.ReadOnly = False

        memodescription.Focus()
    End Sub
    Private Sub init_screen(ByVal mprocedure_code As String, ByVal mdescription As String, ByVal mimport As Decimal, ByVal menviron As Decimal, ByVal mexcise As Decimal, ByVal mgst As Decimal, ByVal mrrd As Decimal, ByVal mapply_alternate As String)
        textprocedurecode.EditValue = mprocedure_code
        memodescription.EditValue = mdescription
        textimport.EditValue = mimport
        textenviron.EditValue = menviron
        textexcise.EditValue = mexcise
        textgst.EditValue = mgst
        textrrd.EditValue = mrrd
        lookupmodes.EditValue = mapply_alternate
    End Sub

    Private Sub btnclose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub btnsave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnsave.Click
        If DxValidationProvider1.Validate = False Then
            MessageBox.Show("Please correct the highlighted errors and retry.", "Errors / Missing data encountered.", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Try
            ' The grid shows the first returned table after saving, and save stays disabled until
            ' New or a double-click enables it again.
            GridControl1.DataSource = sp_cat_customs_procedures(moperation, textprocedurecode.EditValue, memodescription.EditValue, textimport.EditValue, textenviron.EditValue, textexcise.EditValue, textgst.EditValue, textrrd.EditValue, musername, lookupmodes.EditValue).Tables(0)
            btnsave.Enabled = False
        Catch
            ' On failure, the error text, user and customer are emailed to support, and save stays
            ' enabled so the user can retry.
            merror_message = Err.Description & "Error occurred while Saving Customs Procedures.  Process attempted by :" & musername & "/" & gdb_customer & "."
            alreno_email(gsupport_email, "Ce Errors - " & gdb_name, merror_message, "")
            MessageBox.Show("Errors were encountered while Saving Customs Procedures.  Please check with the Systems Administrator.  Process Halted.", "Error encountered while Saving Customs Procedures.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        Dim dataRow As DataRow
        ' An empty grid has no focused row to read.
        If GridView1.RowCount = 0 Then Exit Sub

        With GridView1
            dataRow = .GetDataRow(.FocusedRowHandle)
        End With
        ' The five exemption columns map in order to init_screen's import, environ, excise, gst
        ' and rrd parameters.
        init_screen(dataRow("code"), dataRow("description"), dataRow("id_exemption"), dataRow("et_exemption"), dataRow("ex_exemption"), dataRow("gst_exemption"), dataRow("rrd_exemption"), dataRow("apply_alternate"))
        moperation = "MODIFY"

        btnsave.Enabled = True

        textprocedurecode.Properties.ReadOnly = True

        memodescription.Focus()

    End Sub

    Private Sub FormCustomsProcedures_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mhold As DataSet

        mhold = sp_cat_customs_procedures("SELECTION", "", "", 0, 0, 0, 0, 0, musername, "N")
        GridControl1.DataSource = mhold.Tables(0)

        With lookupmodes
            .Properties.DataSource = mhold.Tables(1)
            .Properties.DisplayMember = "description"
            ' The lookup holds calculation_mode values, so a row's apply_alternate must match one
            ' of them to display.
            .Properties.ValueMember = "calculation_mode"
            .Properties.NullText = ""
        End With


    End Sub

    ''' <summary>
    ''' Single clicks do nothing; loading a row takes a double-click.
    ''' </summary>
    Private Sub GridControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.Click

    End Sub
End Class
