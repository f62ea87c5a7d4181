Imports System.Drawing
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraEntryHeader
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub InitializeComponent()
        Dim lbl = Function(n As String, x As Integer, y As Integer, w As Integer, t As String) New XRLabel With {.Name = n, .Location = New Point(x, y), .Size = New Size(w, 18), .Text = t}
        Dim col = Function(x As Integer, w As Integer, m As String, f As String)
                      Dim l = lbl("xr" & m, x, 0, w, "")
                      l.DataBindings.Add(New XRBinding("Text", Nothing, m, f))
                      Return l
                  End Function
        Me.PageHeader = New PageHeaderBand With {.Name = "PageHeader", .Height = 50}
        Me.Detail = New DetailBand With {.Name = "Detail", .Height = 18}
        Me.xrtitle = lbl("xrtitle", 0, 0, 650, "")
        Me.PageHeader.Controls.AddRange({Me.xrtitle, lbl("XrLabel1", 0, 25, 130, "Date"), lbl("XrLabel2", 130, 25, 90, "Operation"), lbl("XrLabel3", 220, 25, 80, "By"),
            lbl("XrLabel4", 300, 25, 80, "Importer"), lbl("XrLabel5", 380, 25, 80, "Supplier"), lbl("XrLabel6", 460, 25, 110, "Invoice #"),
            lbl("XrLabel7", 570, 25, 110, "Reference"), lbl("XrLabel8", 680, 25, 80, "Status")})
        Me.Detail.Controls.AddRange({col(0, 130, "date_performed", "{0:dd/MM/yyyy HH:mm}"), col(130, 90, "operation", ""), col(220, 80, "performed_by", ""),
            col(300, 80, "importer_code", ""), col(380, 80, "supplier_code", ""), col(460, 110, "invoice_number", ""),
            col(570, 110, "reference_number", ""), col(680, 80, "entry_status", "")})
        Me.Bands.AddRange({Me.PageHeader, Me.Detail})
        Me.Landscape = True
    End Sub
    Friend WithEvents PageHeader As PageHeaderBand
    Friend WithEvents Detail As DetailBand
    Friend WithEvents xrtitle As XRLabel
End Class
