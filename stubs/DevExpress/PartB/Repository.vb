' Stand-in for DevExpress DevExpress.XtraEditors.Repository (no part of DevExpress): written from the calls of the Entries program.
Imports System.Collections.ObjectModel
Imports System.Data
Imports System.Drawing
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Repository
    ''' <summary>
    ''' Editor settings objects. Each item raises Changed through Notify whenever a notifying setter
    ''' or one of its four appearances changes. Between BeginInit and the matching EndInit, those
    ''' notifications are held back, and EndInit raises one once the nesting count is back at zero.
    ''' Editors and cells turn values into text with FormatValue and typed text back into values
    ''' with ParseText, where Invalid marks text that is not a value yet. The text, date, combo and
    ''' lookup items override these. The lookup item works by searching rows of a DataView taken
    ''' from DataSource and re-sorted by the first sorted column.
    ''' </summary>
    Public Enum ExportMode
        [Default]
        Value
        DisplayText
    End Enum

    ' Settings of an editor; an editor (or a grid/bar cell via CreateEditor) follows them through Changed.
    Public Class RepositoryItem
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Friend Shared ReadOnly Invalid As New Object
        Private mInit As Integer, mReadOnly As Boolean
        Friend Event Changed As EventHandler
        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Appearance As AppearanceObject = New AppearanceObject()
        Public ReadOnly Property AppearanceReadOnly As AppearanceObject = New AppearanceObject()
        Public ReadOnly Property AppearanceDisabled As AppearanceObject = New AppearanceObject()
        Public ReadOnly Property AppearanceFocused As AppearanceObject = New AppearanceObject()
        Public Sub New()
            For Each a In {Appearance, AppearanceReadOnly, AppearanceDisabled, AppearanceFocused}
                AddHandler a.Changed, Sub(s, e) Notify()
            Next
        End Sub
        Public Property [ReadOnly] As Boolean
            Get
                Return mReadOnly
            End Get
            Set(value As Boolean)
                mReadOnly = value : Notify()
            End Set
        End Property
        Protected Sub Notify()
            If mInit = 0 Then RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            mInit += 1
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            mInit = Math.Max(0, mInit - 1) : Notify()
        End Sub
        ' A new editor of the matching kind that uses this item as its Properties (for grid cells and bar edit items).
        Public Overridable Function CreateEditor() As BaseEdit
            Return New TextEdit()
        End Function
        Protected Function Bind(editor As BaseEdit) As BaseEdit
            editor.UseProperties(Me) : Return editor
        End Function
        ' Text shown for a value (editing = the text while the editor has focus).
        Friend Overridable Function FormatValue(value As Object, editing As Boolean) As String
            If IsNull(value) Then Return ""
            Return Convert.ToString(value)
        End Function
        ' Value for a typed text, or Invalid when the text is not (yet) a value.
        Friend Overridable Function ParseText(text As String) As Object
            Return text
        End Function
        Friend Overridable Function Normalize(value As Object) As Object
            Return value
        End Function
        Friend Shared Function IsNull(v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function
        Friend Shared Function SameValue(a As Object, b As Object) As Boolean
            If IsNull(a) OrElse IsNull(b) Then Return IsNull(a) AndAlso IsNull(b)
            If a.Equals(b) Then Return True
            If TypeOf b Is Boolean AndAlso Microsoft.VisualBasic.IsNumeric(a) Then Return CBool(a) = CBool(b)
            If TypeOf a Is Boolean AndAlso Microsoft.VisualBasic.IsNumeric(b) Then Return CBool(a) = CBool(b)
            Return Convert.ToString(a, CultureInfo.InvariantCulture) = Convert.ToString(b, CultureInfo.InvariantCulture)
        End Function
    End Class

    Public Class RepositoryItemCollection
        Inherits Collection(Of RepositoryItem)
        Public Sub AddRange(items As RepositoryItem())
            For Each i In items : Add(i) : Next
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private mMaxLength As Integer, mPassword As Char, mCasing As System.Windows.Forms.CharacterCasing, mNullText As String = ""
        Public ReadOnly Property Mask As MaskProperties = New MaskProperties()
        Public ReadOnly Property DisplayFormat As FormatInfo = New FormatInfo()
        Public ReadOnly Property EditFormat As FormatInfo = New FormatInfo()
        Public Property ExportMode As ExportMode
        Public Property MaxLength As Integer
            Get
                Return mMaxLength
            End Get
            Set(value As Integer)
                mMaxLength = value : Notify()
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return mPassword
            End Get
            Set(value As Char)
                mPassword = value : Notify()
            End Set
        End Property
        Public Property CharacterCasing As System.Windows.Forms.CharacterCasing
            Get
                Return mCasing
            End Get
            Set(value As System.Windows.Forms.CharacterCasing)
                mCasing = value : Notify()
            End Set
        End Property
        Public Property NullText As String
            Get
                Return mNullText
            End Get
            Set(value As String)
                mNullText = value : Notify()
            End Set
        End Property
        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New TextEdit())
        End Function
        Friend ReadOnly Property NumericMask As Boolean
            Get
                Return Mask.MaskType = MaskType.Numeric
            End Get
        End Property
        Friend Overrides Function FormatValue(value As Object, editing As Boolean) As String
            If IsNull(value) Then Return ""
            Dim num = Microsoft.VisualBasic.IsNumeric(value) AndAlso Not TypeOf value Is Boolean
            If Not editing AndAlso DisplayFormat.FormatType <> FormatType.None AndAlso DisplayFormat.FormatString <> "" Then
                If DisplayFormat.FormatType = FormatType.Numeric AndAlso num AndAlso TypeOf value Is String Then value = CDec(value)
                Return DisplayFormat.GetDisplayText(value)
            End If
            If NumericMask AndAlso num Then
                Try
                    Return If(Mask.EditMask.StartsWith("P"), CDec(value) / 100D, CDec(value)).ToString(If(Mask.EditMask = "", "g", Mask.EditMask))
                Catch ex As Exception
                End Try
            End If
            Return MyBase.FormatValue(value, editing)
        End Function
        Friend Overrides Function ParseText(text As String) As Object
            If Not NumericMask Then Return text
            Dim nf = NumberFormatInfo.CurrentInfo, t = If(text, "").Replace(nf.PercentSymbol, "").Trim()
            If t = "" Then Return Nothing
            Dim d As Decimal
            If Not Decimal.TryParse(t, NumberStyles.Any, nf, d) Then Return Invalid
            Return If(Mask.EditMask.StartsWith("p"), d / 100D, d)
        End Function
    End Class

    ''' <summary>
    ''' Neither this item nor RepositoryItemTimeEdit nor RepositoryItemHyperLinkEdit overrides
    ''' CreateEditor, so each inherits the TextEdit one and gives a bound TextEdit. In DevExpress
    ''' they create a ButtonEdit, TimeEdit and HyperLinkEdit respectively.
    ''' </summary>
    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private mStyle As TextEditStyles
        Public ReadOnly Property Buttons As EditorButtonCollection = New EditorButtonCollection()
        Public Property TextEditStyle As TextEditStyles
            Get
                Return mStyle
            End Get
            Set(value As TextEditStyles)
                mStyle = value : Notify()
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New MemoEdit())
        End Function
    End Class

    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItemButtonEdit
        Public Property PopupStartSize As Size
        Public ReadOnly Property AppearanceDropDown As AppearanceObject = New AppearanceObject()
        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New MemoExEdit())
        End Function
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
        Public Property ShowClear As Boolean = True
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
        Public Event Click As EventHandler
        Friend Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property VistaTimeProperties As RepositoryItemTimeEdit = New RepositoryItemTimeEdit()
        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New DateEdit())
        End Function
        Friend Overrides Function FormatValue(value As Object, editing As Boolean) As String
            If Not TypeOf value Is Date OrElse (Not editing AndAlso DisplayFormat.FormatType <> FormatType.None AndAlso DisplayFormat.FormatString <> "") Then Return MyBase.FormatValue(value, editing)
            Return CDate(value).ToString(If(Mask.EditMask = "", "d", Mask.EditMask))
        End Function
        Friend Overrides Function ParseText(text As String) As Object
            Dim d As Date
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            If Date.TryParse(text, d) Then Return d
            Return Invalid
        End Function
        Friend Overrides Function Normalize(value As Object) As Object
            If Not TypeOf value Is String Then Return value
            Dim v = ParseText(CStr(value))
            Return If(v Is Invalid, value, v)
        End Function
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property Items As ComboBoxItemCollection = New ComboBoxItemCollection() With {.Changed = AddressOf Notify}
        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New ComboBoxEdit())
        End Function
        Friend Overrides Function ParseText(text As String) As Object
            For Each i In Items
                If Convert.ToString(i) = text Then Return i
            Next
            Return text
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit
        Private mSource As Object, mDisplay As String = "", mValue As String = ""
        Public Event EditValueChanged As EventHandler
        Friend Sub RaiseEditValueChanged(editor As Object)
            RaiseEvent EditValueChanged(editor, EventArgs.Empty)
        End Sub
        Public ReadOnly Property Columns As LookUpColumnInfoCollection = New LookUpColumnInfoCollection()
        Public Property DataSource As Object
            Get
                Return mSource
            End Get
            Set(value As Object)
                mSource = value : Notify()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return mDisplay
            End Get
            Set(value As String)
                mDisplay = If(value, "") : Notify()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return mValue
            End Get
            Set(value As String)
                mValue = If(value, "") : Notify()
            End Set
        End Property
        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New LookUpEdit())
        End Function
        Public Function GetDataSourceRowByKeyValue(keyValue As Object) As Object
            Dim dv = View()
            If dv Is Nothing OrElse IsNull(keyValue) Then Return Nothing
            For Each r As DataRowView In dv
                If SameValue(RowValue(r), keyValue) Then Return r
            Next
            Return Nothing
        End Function
        ' The rows offered, in the order of the first sorted column.
        Friend Function View() As DataView
            Dim dv As DataView = Nothing
            If TypeOf mSource Is DataView Then
                dv = DirectCast(mSource, DataView)
            ElseIf TypeOf mSource Is DataTable Then
                dv = DirectCast(mSource, DataTable).DefaultView
            ElseIf TypeOf mSource Is DataSet AndAlso DirectCast(mSource, DataSet).Tables.Count > 0 Then
                dv = DirectCast(mSource, DataSet).Tables(0).DefaultView
            End If
            If dv Is Nothing Then Return Nothing
            For Each c In Columns
                If c.SortOrder <> DevExpress.Data.ColumnSortOrder.None AndAlso dv.Table.Columns.Contains(c.FieldName) Then
                    Return New DataView(dv.Table, dv.RowFilter, c.FieldName & If(c.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, " DESC", ""), dv.RowStateFilter)
                End If
            Next
            Return dv
        End Function
        Friend Function RowValue(r As DataRowView) As Object
            If mValue = "" OrElse Not r.Row.Table.Columns.Contains(mValue) Then Return r
            Return r(mValue)
        End Function
        Friend Function RowText(r As DataRowView) As String
            If mDisplay <> "" AndAlso r.Row.Table.Columns.Contains(mDisplay) Then Return Convert.ToString(r(mDisplay))
            Return Convert.ToString(RowValue(r))
        End Function
        Friend Overrides Function FormatValue(value As Object, editing As Boolean) As String
            Dim r = TryCast(GetDataSourceRowByKeyValue(value), DataRowView)
            Return If(r Is Nothing, "", RowText(r))
        End Function
        Friend Overrides Function ParseText(text As String) As Object
            Dim dv = View()
            If dv IsNot Nothing Then
                For Each r As DataRowView In dv
                    If RowText(r) = text Then Return RowValue(r)
                Next
            End If
            Return Nothing
        End Function
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private mCaption As String = "", mGlyph As HorzAlignment
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler
        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
        Public Property CheckStyle As CheckStyles
        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(value As String)
                mCaption = value : Notify()
            End Set
        End Property
        Public Property GlyphAlignment As HorzAlignment
            Get
                Return mGlyph
            End Get
            Set(value As HorzAlignment)
                mGlyph = value : Notify()
            End Set
        End Property
        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New CheckEdit())
        End Function
        Friend Sub RaiseChanged(sender As Object, state As Boolean)
            If state Then RaiseEvent CheckStateChanged(sender, EventArgs.Empty) Else RaiseEvent CheckedChanged(sender, EventArgs.Empty)
        End Sub
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private mSize As PictureSizeMode
        Public Property SizeMode As PictureSizeMode
            Get
                Return mSize
            End Get
            Set(value As PictureSizeMode)
                mSize = value : Notify()
            End Set
        End Property
        Public Overrides Function CreateEditor() As BaseEdit
            Return Bind(New PictureEdit())
        End Function
    End Class
End Namespace
