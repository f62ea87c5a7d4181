' Stand-in for DevExpress DevExpress.XtraEditors.Controls and DevExpress.XtraEditors.Mask (no part of DevExpress): written from the calls of the Entries program.
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Glyph
        Ellipsis
        Combo
        Delete
    End Enum
    Public Enum CheckStyles
        Standard
    End Enum
    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum
    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        Squeeze
    End Enum

    Public Class EditorButton
        Public Property Kind As ButtonPredefines = ButtonPredefines.Combo
        Public Sub New()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)
        Public Sub AddRange(items As EditorButton())
            For Each b In items : Add(b) : Next
        End Sub
    End Class

    Public Class LookUpColumnInfo
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property Visible As Boolean = True
        Public Property FormatType As DevExpress.Utils.FormatType
        Public Property FormatString As String = ""
        Public Property Alignment As DevExpress.Utils.HorzAlignment
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer)
            Me.FieldName = fieldName : Me.Caption = caption : Me.Width = width
        End Sub
        Public Sub New(fieldName As String, caption As String, width As Integer, formatType As DevExpress.Utils.FormatType, formatString As String,
                       visible As Boolean, alignment As DevExpress.Utils.HorzAlignment, sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.New(fieldName, caption, width)
            Me.FormatType = formatType : Me.FormatString = formatString : Me.Visible = visible : Me.Alignment = alignment : Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits Collection(Of LookUpColumnInfo)
        Public Sub AddRange(items As LookUpColumnInfo())
            For Each c In items : Add(c) : Next
        End Sub
    End Class

    ' Items of a ComboBoxEdit; any change tells the owning RepositoryItemComboBox.
    Public Class ComboBoxItemCollection
        Inherits Collection(Of Object)
        Friend Changed As Action
        Public Sub AddRange(values As Object())
            For Each i In values : Items.Add(i) : Next
            Changed?.Invoke()
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item) : Changed?.Invoke()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item) : Changed?.Invoke()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : Changed?.Invoke()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : Changed?.Invoke()
        End Sub
    End Class

    ''' <summary>
    ''' Only Add, Count and the read-only indexer exist here, and each passes straight to the hosted
    ''' ListBox. DevExpress's ListBoxItemCollection also lets callers insert, remove and clear
    ''' items.
    ''' </summary>
    Public Class ListBoxItemCollection
        Private ReadOnly mList As System.Windows.Forms.ListBox
        Friend Sub New(list As System.Windows.Forms.ListBox)
            mList = list
        End Sub
        Public Function Add(item As Object) As Integer
            Return mList.Items.Add(item)
        End Function
        Public ReadOnly Property Count As Integer
            Get
                Return mList.Items.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As Object
            Get
                Return mList.Items(index)
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        DateTime
        Numeric
        RegEx
        Simple
    End Enum

    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As MaskType = MaskType.None
        Public Property SaveLiteral As Boolean = True
    End Class
End Namespace
