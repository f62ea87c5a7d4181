' Stand-in for DevExpress DevExpress.XtraReports.UI (no part of DevExpress): written from the calls of the Entries program.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI
    Public Enum LineDirection
        Horizontal
        Vertical
        Slant
        BackSlant
    End Enum
    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum
    Public Enum SummaryFunc
        Sum
        Avg
        Count
        Max
        Min
    End Enum

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBackColor As Boolean = True
    End Class

    Public Class XRControlCollection
        Inherits List(Of XRControl)
    End Class
    Public Class BandCollection
        Inherits List(Of Band)
    End Class
    Public Class XRBindingCollection
        Inherits List(Of XRBinding)
    End Class

    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String
        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName : Me.DataSource = dataSource : Me.DataMember = dataMember : Me.FormatString = formatString
        End Sub
    End Class

    ''' <summary>Totals the label's bound values over the rows printed so far (the whole report, or the current page).</summary>
    Public Class XRSummary
        Public Property Running As SummaryRunning = SummaryRunning.None
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property FormatString As String = ""
        Friend mreport_values As New List(Of Object), mpage_values As New List(Of Object)
        Friend Function result() As Object
            ' With Running set to None, this stub still totals every row of the report, and Group
            ' does the same. In DevExpress, None computes no summary and Group restarts the total
            ' for each group.
            Dim mvalues = If(Running = SummaryRunning.Page, mpage_values, mreport_values).Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v)).ToList()
            If Func = SummaryFunc.Count Then Return mvalues.Count
            If mvalues.Count = 0 Then Return 0D
            Dim mnums = mvalues.Select(Function(v) CDec(v))
            Select Case Func
                Case SummaryFunc.Avg : Return mnums.Average()
                Case SummaryFunc.Max : Return mnums.Max()
                Case SummaryFunc.Min : Return mnums.Min()
            End Select
            Return mnums.Sum()
        End Function
    End Class

    Public Class XRControlStyle
        Inherits Component
    End Class

    Public Class XRControl
        Inherits Component
        Public Event BeforePrint As PrintEventHandler
        Public Property Name As String = ""
        Public Overridable Property Text As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property Font As Font
        Public Property BackColor As Color
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public Property Borders As BorderSide
        Public Property Visible As Boolean = True
        Public Property Multiline As Boolean
        Public Property WordWrap As Boolean = True
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New XRControlCollection
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Friend Sub raise_before_print(ByVal e As PrintEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub
        ''' <summary>Text this control puts on the page; Nothing for controls that print no text.</summary>
        Friend Overridable Function print_text(ByVal report As XtraReport) As String
            Return Nothing
        End Function
        Friend Overridable Sub apply_bindings(ByVal report As XtraReport)
            For Each b In DataBindings.Where(Function(x) x.PropertyName = "Text")
                Text = ReportFormat.format_value(report.binding_value(b), b.FormatString)
            Next
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Summary As XRSummary
        Friend Overrides Sub apply_bindings(ByVal report As XtraReport)
            MyBase.apply_bindings(report)
            If Summary Is Nothing OrElse DataBindings.Count = 0 Then Return
            Text = ReportFormat.format_value(Summary.result(), If(Summary.FormatString <> "", Summary.FormatString, DataBindings(0).FormatString))
        End Sub
        Friend Overrides Function print_text(ByVal report As XtraReport) As String
            Return If(Text, "")
        End Function
    End Class

    Public Class XRPageInfo
        Inherits XRLabel
        Public Property PageInfo As PageInfo = PageInfo.NumberOfTotal
        Public Property Format As String = ""
        Friend Overrides Function print_text(ByVal report As XtraReport) As String
            Select Case PageInfo
                ' This stub ignores Format for Number, NumberOfTotal and Total and always writes
                ' NumberOfTotal as "n / total". DevExpress applies the Format string to the page
                ' number and the total.
                Case PageInfo.Number : Return CStr(report.mpage_number)
                Case PageInfo.NumberOfTotal : Return report.mpage_number & " / " & ReportFormat.TotalMark
                Case PageInfo.Total : Return ReportFormat.TotalMark
                Case PageInfo.DateTime : Return ReportFormat.format_value(Now, Format)
                Case PageInfo.UserName : Return Environment.UserName
            End Select
            Return Format
        End Function
    End Class

    Public Class XRLine
        Inherits XRControl
        Public Property LineDirection As LineDirection
        Public Property LineWidth As Integer = 1
    End Class
    Public Class XRPanel
        Inherits XRControl
    End Class
    Public Class XRShape
        Inherits XRControl
        Public Property Shape As Object
    End Class
    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
    End Class

    ''' <summary>Prints its ReportSource, run on that report's own data, where the subreport stands.</summary>
    Public Class XRSubreport
        Inherits XRControl
        Public Property ReportSource As XtraReport
        Friend Overrides Function print_text(ByVal report As XtraReport) As String
            If ReportSource Is Nothing Then Return Nothing
            If Not ReportSource.mcreated Then ReportSource.CreateDocument()
            Return String.Join(vbLf, ReportSource.Pages.SelectMany(Function(p) p.Lines))
        End Function
    End Class

    Public Class Band
        Inherits XRControl
        Public Property Height As Integer
        Public Property KeepTogether As Boolean
    End Class
    Public Class DetailBand
        Inherits Band
    End Class
    Public Class PageHeaderBand
        Inherits Band
    End Class
    Public Class PageFooterBand
        Inherits Band
    End Class
    Public Class ReportHeaderBand
        Inherits Band
    End Class
    Public Class ReportFooterBand
        Inherits Band
    End Class

    ''' <summary>
    ''' Lays its bands out into Pages of text lines: report header, page header, the detail band once per row of
    ''' DataSource (once when there is none), report footer, page footer; BeforePrint is raised on each band and
    ''' control as it prints, after its data bindings and summary are applied.
    ''' </summary>
    Public Class XtraReport
        Inherits Band
        Implements ISupportInitialize
        Public Property Version As String = ""
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property Landscape As Boolean
        Public Property PageHeight As Integer = 1100
        Public Property PageWidth As Integer = 850
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property DataAdapter As Object
        Public ReadOnly Property Bands As New BandCollection
        Public ReadOnly Property Watermark As New Global.DevExpress.XtraPrinting.Drawing.Watermark
        Public ReadOnly Property Pages As New PageList
        Private mdata_source As Object, mdata_member As String = "", mrows As IList, mrow_index As Integer = -1
        Friend mcreated As Boolean, mpage_number As Integer

        Public Property DataSource As Object
            Get
                Return mdata_source
            End Get
            Set(ByVal value As Object)
                mdata_source = value : mcreated = False
            End Set
        End Property
        Public Property DataMember As String
            Get
                Return mdata_member
            End Get
            Set(ByVal value As String)
                mdata_member = If(value, "") : mcreated = False
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>The value of the named column in the row being printed (Nothing when there is no row).</summary>
        Public Function GetCurrentColumnValue(ByVal columnName As String) As Object
            If mrows Is Nothing OrElse mrow_index < 0 OrElse mrow_index >= mrows.Count Then Return Nothing
            Return ReportFormat.row_value(mrows(mrow_index), columnName)
        End Function

        Friend Function binding_value(ByVal b As XRBinding) As Object
            If b.DataSource Is Nothing OrElse b.DataSource Is mdata_source Then Return GetCurrentColumnValue(b.DataMember)
            Dim mlist = ReportFormat.source_rows(b.DataSource, "")
            Return If(mlist.Count > 0, ReportFormat.row_value(mlist(0), b.DataMember), Nothing)
        End Function

        Public Sub CreateDocument()
            Pages.Clear() : mcreated = True : mpage_number = 0
            mrows = If(mdata_source Is Nothing, Nothing, ReportFormat.source_rows(mdata_source, mdata_member))
            Dim msummaries = Bands.SelectMany(Function(b) all_controls(b.Controls)).OfType(Of XRLabel)().Where(Function(l) l.Summary IsNot Nothing).ToList()
            For Each l In msummaries
                l.Summary.mreport_values.Clear() : l.Summary.mpage_values.Clear()
            Next
            Dim mheader = Bands.OfType(Of PageHeaderBand)().FirstOrDefault(), mfooter = Bands.OfType(Of PageFooterBand)().FirstOrDefault()
            ' This stub works out the room on a page from PageHeight alone and never reads
            ' Landscape or PaperKind. In DevExpress, Landscape swaps the page's width and height,
            ' and PaperKind sets the page size.
            Dim mroom = PageHeight - Margins.Top - Margins.Bottom - If(mheader Is Nothing, 0, mheader.Height) - If(mfooter Is Nothing, 0, mfooter.Height)
            Dim mpage As Page = Nothing, mused As Integer = 0
            mrow_index = If(mrows Is Nothing OrElse mrows.Count = 0, -1, 0)
            raise_before_print(New PrintEventArgs())
            Dim place_band = Sub(b As Band)
                                 If b Is Nothing Then Return
                                 If mpage IsNot Nothing AndAlso mused > 0 AndAlso mused + b.Height > mroom Then
                                     mpage.Lines.AddRange(print_band(mfooter)) : mpage = Nothing
                                 End If
                                 If mpage Is Nothing Then
                                     mpage = New Page : Pages.Add(mpage) : mpage_number = Pages.Count : mused = 0
                                     For Each l In msummaries
                                         l.Summary.mpage_values.Clear()
                                     Next
                                     If Not TypeOf b Is ReportHeaderBand Then mpage.Lines.AddRange(print_band(mheader))
                                 End If
                                 If TypeOf b Is DetailBand AndAlso mrows IsNot Nothing Then
                                     For Each l In msummaries
                                         Dim v = binding_value(l.DataBindings(0))
                                         l.Summary.mreport_values.Add(v) : l.Summary.mpage_values.Add(v)
                                     Next
                                 End If
                                 mpage.Lines.AddRange(print_band(b)) : mused += b.Height
                                 If TypeOf b Is ReportHeaderBand Then mpage.Lines.AddRange(print_band(mheader))
                             End Sub
            place_band(Bands.OfType(Of ReportHeaderBand)().FirstOrDefault())
            Dim mdetail = Bands.OfType(Of DetailBand)().FirstOrDefault()
            If mrows Is Nothing Then
                place_band(mdetail)
            Else
                For i = 0 To mrows.Count - 1
                    mrow_index = i : place_band(mdetail)
                Next
            End If
            place_band(Bands.OfType(Of ReportFooterBand)().FirstOrDefault())
            If mpage Is Nothing Then mpage = New Page : Pages.Add(mpage) : mpage_number = Pages.Count : mpage.Lines.AddRange(print_band(mheader))
            mpage.Lines.AddRange(print_band(mfooter))
            For Each p In Pages
                For i = 0 To p.Lines.Count - 1
                    p.Lines(i) = p.Lines(i).Replace(ReportFormat.TotalMark, CStr(Pages.Count))
                Next
            Next
        End Sub

        Private Shared Iterator Function all_controls(ByVal ctls As XRControlCollection) As IEnumerable(Of XRControl)
            For Each c In ctls
                Yield c
                For Each k In all_controls(c.Controls)
                    Yield k
                Next
            Next
        End Function

        ''' <summary>Applies bindings and raises BeforePrint on every control first, so a handler may set other controls; then collects the shown texts.</summary>
        Private Function print_band(ByVal b As Band) As List(Of String)
            Dim mitems As New List(Of Tuple(Of Integer, Integer, String, XRControl)), mcancelled As New HashSet(Of XRControl)
            If b IsNot Nothing Then
                Dim e As New PrintEventArgs()
                b.raise_before_print(e)
                If e.Cancel OrElse Not b.Visible Then Return New List(Of String)
                For Each c In all_controls(b.Controls)
                    c.apply_bindings(Me)
                    e = New PrintEventArgs()
                    c.raise_before_print(e)
                    If e.Cancel Then mcancelled.Add(c)
                Next
                collect(b.Controls, 0, 0, mitems, mcancelled)
            End If
            Return ReportFormat.lay_out(mitems)
        End Function

        Private Sub collect(ByVal ctls As XRControlCollection, ByVal ox As Integer, ByVal oy As Integer, ByVal items As List(Of Tuple(Of Integer, Integer, String, XRControl)), ByVal cancelled As HashSet(Of XRControl))
            For Each c In ctls.Where(Function(x) x.Visible AndAlso Not cancelled.Contains(x))
                Dim mtext = c.print_text(Me)
                If mtext IsNot Nothing Then items.Add(Tuple.Create(oy + c.Location.Y, ox + c.Location.X, mtext, c))
                collect(c.Controls, ox + c.Location.X, oy + c.Location.Y, items, cancelled)
            Next
        End Sub

        Public Sub ShowPreview()
            If Not mcreated AndAlso Pages.Count = 0 Then CreateDocument()
            ReportFormat.preview_form(If(Name <> "", Name, Me.GetType().Name), Pages).Show()
        End Sub
        Public Sub ShowPreviewDialog()
            If Not mcreated AndAlso Pages.Count = 0 Then CreateDocument()
            Using f = ReportFormat.preview_form(If(Name <> "", Name, Me.GetType().Name), Pages)
                f.ShowDialog()
            End Using
        End Sub
    End Class
End Namespace
