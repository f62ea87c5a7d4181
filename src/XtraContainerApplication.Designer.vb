Imports System.Drawing
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraContainerApplication
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub InitializeComponent()
        Dim lbl = Function(n As String, x As Integer, y As Integer, w As Integer, t As String) New XRLabel With {.Name = n, .Location = New Point(x, y), .Size = New Size(w, 18), .Text = t}
        Me.Detail = New DetailBand With {.Name = "Detail", .Height = 420}
        Me.xrcompanyname = lbl("xrcompanyname", 0, 0, 400, "") : Me.xrcontactinformation = lbl("xrcontactinformation", 0, 20, 400, "")
        Me.XrImporter = lbl("XrImporter", 160, 110, 400, "") : Me.xrvessel = lbl("xrvessel", 160, 130, 250, "")
        Me.XrLabeldateofarrival = lbl("XrLabeldateofarrival", 160, 150, 150, "") : Me.xrlabelrotno = lbl("xrlabelrotno", 160, 170, 150, "")
        Me.XrLabelbol = lbl("XrLabelbol", 160, 190, 200, "") : Me.XrLabelContainer = lbl("XrLabelContainer", 160, 210, 300, "")
        Me.XrLabeldescription = lbl("XrLabeldescription", 160, 230, 450, "") : Me.XrLabelconsignment = lbl("XrLabelconsignment", 160, 250, 450, "")
        Me.XrLabelweight = lbl("XrLabelweight", 160, 270, 150, "") : Me.xrlabelcifvalue = lbl("xrlabelcifvalue", 160, 290, 150, "")
        Me.XrLabelentrynumber = lbl("XrLabelentrynumber", 160, 310, 150, "") : Me.XrLabeldated = lbl("XrLabeldated", 400, 310, 150, "")
        Me.XrLabelguarantee = lbl("XrLabelguarantee", 0, 330, 160, "Duties Guaranteed") : Me.XrtextGuarantee = lbl("XrtextGuarantee", 160, 330, 150, "")
        Me.XrLabelguarantee.Visible = False : Me.XrtextGuarantee.Visible = False
        Me.Detail.Controls.AddRange({Me.xrcompanyname, Me.xrcontactinformation, lbl("XrLabel1", 0, 60, 650, "APPLICATION FOR THE DELIVERY OF A CONTAINER"),
            lbl("XrLabel2", 0, 85, 650, "The Comptroller of Customs: we apply for the delivery of the container below."),
            lbl("XrLabel3", 0, 110, 160, "Importer"), Me.XrImporter, lbl("XrLabel4", 0, 130, 160, "Vessel"), Me.xrvessel,
            lbl("XrLabel5", 0, 150, 160, "Date of Arrival"), Me.XrLabeldateofarrival, lbl("XrLabel6", 0, 170, 160, "Rotation #"), Me.xrlabelrotno,
            lbl("XrLabel7", 0, 190, 160, "B/L #"), Me.XrLabelbol, lbl("XrLabel8", 0, 210, 160, "Container #"), Me.XrLabelContainer,
            lbl("XrLabel9", 0, 230, 160, "Description"), Me.XrLabeldescription, lbl("XrLabel10", 0, 250, 160, "Consignment"), Me.XrLabelconsignment,
            lbl("XrLabel11", 0, 270, 160, "Weight"), Me.XrLabelweight, lbl("XrLabel12", 0, 290, 160, "CIF Value"), Me.xrlabelcifvalue,
            lbl("XrLabel13", 0, 310, 160, "Entry #"), Me.XrLabelentrynumber, lbl("XrLabel14", 330, 310, 70, "Dated"), Me.XrLabeldated,
            Me.XrLabelguarantee, Me.XrtextGuarantee, lbl("XrLabel15", 0, 380, 300, "______________________________"), lbl("XrLabel16", 0, 400, 300, "Signature")})
        Me.Bands.Add(Me.Detail)
    End Sub
    Friend WithEvents Detail As DetailBand
    Friend WithEvents xrcompanyname As XRLabel
    Friend WithEvents xrcontactinformation As XRLabel
    Friend WithEvents XrImporter As XRLabel
    Friend WithEvents xrvessel As XRLabel
    Friend WithEvents XrLabeldateofarrival As XRLabel
    Friend WithEvents xrlabelrotno As XRLabel
    Friend WithEvents XrLabelbol As XRLabel
    Friend WithEvents XrLabelContainer As XRLabel
    Friend WithEvents XrLabeldescription As XRLabel
    Friend WithEvents XrLabelconsignment As XRLabel
    Friend WithEvents XrLabelweight As XRLabel
    Friend WithEvents xrlabelcifvalue As XRLabel
    Friend WithEvents XrLabelentrynumber As XRLabel
    Friend WithEvents XrLabeldated As XRLabel
    Friend WithEvents XrLabelguarantee As XRLabel
    Friend WithEvents XrtextGuarantee As XRLabel
End Class
