''' <summary>
''' Lets the user pick one row from one of three lookup grids and writes it into fields on the owner
''' form. The caller sets mcurrent_mode first. Load shows only the matching grid and sets the
''' caption, and for TRANSACTION it also loads that grid's data. Enter or double-click on any grid
''' calls pick_row, which reads the focused row of the mode's view, copies its columns to the owner
''' and closes. Escape closes without writing anything.
''' </summary>
Public Class FormRegimeSearch
    ''' <summary>
    ''' Set before showing the form: "REGIME" picks from GridControl1 (filled by the caller with
    ''' its regime / CPC table), "EXEMPTION" from GridControl2 (filled by the caller with its
    ''' procedure codes), "TRANSACTION" from GridControl3 (loaded here). Owner is a FrmMain, or FrmDefaultValues for TRANSACTION.
    ''' </summary>
    Public mcurrent_mode As String = ""

    Private Sub FormRegimeSearch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each grid is visible only when its mode matches, so an empty or unknown mode leaves all
        ' three hidden and the caption unchanged.
        GridControl1.Visible = mcurrent_mode = "REGIME"
        GridControl2.Visible = mcurrent_mode = "EXEMPTION"
        GridControl3.Visible = mcurrent_mode = "TRANSACTION"
        Select Case mcurrent_mode
            Case "REGIME"
                Me.Text = "Regimes / CPC Codes"
            Case "EXEMPTION"
                Me.Text = "Exemption (Procedure) Codes"
            Case "TRANSACTION"
                Me.Text = "Financial Transactions"
                Dim mselectedparameter() As String = {"moperation"}
                Dim mselectedvalue() As String = {"SELECTION"}
                ' The stored procedure gets one moperation parameter set to SELECTION, and only
                ' its first result table is bound.
                GridControl3.DataSource = DataAccessLayer.generic_dataset(CommandType.StoredProcedure, "sp_cat_financial_transactions", mselectedparameter, mselectedvalue).Tables(0)
        End Select
    End Sub

    Private Sub FormRegimeSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' All three views share this handler, and pick_row chooses the view from mcurrent_mode rather
    ''' than from the sender.
    ''' </summary>
    Private Sub GridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridView1.KeyDown, GridView2.KeyDown, GridView3.KeyDown
        If e.KeyCode = Keys.Enter Then pick_row()
    End Sub

    Private Sub GridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.DoubleClick, GridView2.DoubleClick, GridView3.DoubleClick
        pick_row()
    End Sub

    ''' <summary>
    ''' Copies the focused row of the mode's grid into the owner's fields and closes.
    ''' </summary>
    Private Sub pick_row()
        Dim mview As DevExpress.XtraGrid.Views.Grid.GridView = Nothing
        Select Case mcurrent_mode
            Case "REGIME" : mview = GridView1
            Case "EXEMPTION" : mview = GridView2
            Case "TRANSACTION" : mview = GridView3
        End Select
        ' If no mode matches or the grid is empty, the method returns and the form stays open.
        If mview Is Nothing OrElse mview.RowCount = 0 Then Exit Sub
        Dim currentrow As DataRow = mview.GetDataRow(mview.FocusedRowHandle)

        Select Case mcurrent_mode
            Case "REGIME"
                ' The owner is cast directly, so REGIME and EXEMPTION require the form to be shown
                ' with a FrmMain owner.
                CType(Owner, FrmMain).textregime.Text = currentrow("regime").ToString()
                CType(Owner, FrmMain).textcpc.Text = currentrow("code").ToString()
            Case "EXEMPTION"
                CType(Owner, FrmMain).textprocedure.Text = currentrow("code").ToString()
            Case "TRANSACTION"
                ' TRANSACTION serves two owners that have the same three target fields, and any
                ' owner other than FrmDefaultValues is treated as FrmMain.
                If TypeOf Owner Is FrmDefaultValues Then
                    CType(Owner, FrmDefaultValues).textfinancials.Text = currentrow("financial_description").ToString()
                    CType(Owner, FrmDefaultValues).textsubclassification.Text = currentrow("subtransaction").ToString()
                    CType(Owner, FrmDefaultValues).texttransactionid.EditValue = currentrow("financial_id")
                Else
                    CType(Owner, FrmMain).textfinancials.Text = currentrow("financial_description").ToString()
                    CType(Owner, FrmMain).textsubclassification.Text = currentrow("subtransaction").ToString()
                    CType(Owner, FrmMain).texttransactionid.EditValue = currentrow("financial_id")
                End If
        End Select
        Me.Close()
    End Sub

End Class
