' Stand-in for DevExpress DevExpress.Utils (no part of DevExpress): written from the calls of the Entries program.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.Utils
    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum
    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum
    Public Enum WordWrap
        [Default] = 0
        Wrap = 1
        NoWrap = 2
    End Enum
    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum
    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum
    Public Enum Locations
        [Default] = 0
        Top = 1
        Bottom = 2
        Left = 3
        Right = 4
    End Enum

    ' Raises Changed when any setting changes, so the owning control can re-apply it.
    Public Class AppearanceObject
        Private mBackColor, mBackColor2, mForeColor, mBorderColor As Color
        Private mFont As Font
        Private mImage As Image
        Private mGradientMode As Drawing2D.LinearGradientMode = Drawing2D.LinearGradientMode.Horizontal
        Public ReadOnly Property Options As AppearanceOptions
        Public ReadOnly Property TextOptions As TextOptions
        Public Event Changed As EventHandler
        Public Sub New()
            Options = New AppearanceOptions(Me)
            TextOptions = New TextOptions(Me)
        End Sub
        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Property BackColor As Color
            Get
                Return mBackColor
            End Get
            Set(value As Color)
                mBackColor = value : Options.UseBackColor = Not value.IsEmpty
            End Set
        End Property
        Public Property BackColor2 As Color
            Get
                Return mBackColor2
            End Get
            Set(value As Color)
                mBackColor2 = value : OnChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return mForeColor
            End Get
            Set(value As Color)
                mForeColor = value : Options.UseForeColor = Not value.IsEmpty
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return mBorderColor
            End Get
            Set(value As Color)
                mBorderColor = value : Options.UseBorderColor = Not value.IsEmpty
            End Set
        End Property
        Public Property Font As Font
            Get
                ' Gives Nothing until a font is set, unlike DevExpress, which gives its default
                ' font.
                Return mFont
            End Get
            Set(value As Font)
                mFont = value : Options.UseFont = value IsNot Nothing
            End Set
        End Property
        Public Property Image As Image
            Get
                Return mImage
            End Get
            Set(value As Image)
                mImage = value : Options.UseImage = value IsNot Nothing
            End Set
        End Property
        Public Property GradientMode As Drawing2D.LinearGradientMode
            Get
                Return mGradientMode
            End Get
            Set(value As Drawing2D.LinearGradientMode)
                mGradientMode = value : OnChanged()
            End Set
        End Property
        ' Puts the settings that are switched on onto a WinForms control.
        Public Sub ApplyTo(c As Control)
            If Options.UseFont AndAlso mFont IsNot Nothing Then c.Font = mFont
            If Options.UseForeColor AndAlso Not mForeColor.IsEmpty Then c.ForeColor = mForeColor
            If Options.UseBackColor AndAlso Not mBackColor.IsEmpty Then c.BackColor = mBackColor
            If Options.UseImage AndAlso mImage IsNot Nothing Then c.BackgroundImage = mImage
        End Sub
        Public Function GetTextFlags(Optional wrapDefault As Boolean = False) As TextFormatFlags
            Dim mflags As TextFormatFlags
            ' Reads TextOptions whether or not Options.UseTextOptions is on, unlike DevExpress,
            ' where text options take effect only when that flag is set.
            Select Case TextOptions.HAlignment
                Case HorzAlignment.Center : mflags = TextFormatFlags.HorizontalCenter
                Case HorzAlignment.Far : mflags = TextFormatFlags.Right
            End Select
            Select Case TextOptions.VAlignment
                Case VertAlignment.Top : mflags = mflags Or TextFormatFlags.Top
                Case VertAlignment.Bottom : mflags = mflags Or TextFormatFlags.Bottom
                Case Else : mflags = mflags Or TextFormatFlags.VerticalCenter
            End Select
            If TextOptions.WordWrap = WordWrap.Wrap OrElse (wrapDefault AndAlso TextOptions.WordWrap = WordWrap.Default) Then mflags = mflags Or TextFormatFlags.WordBreak
            Return mflags
        End Function
    End Class

    Public Class AppearanceOptions
        Private ReadOnly mOwner As AppearanceObject
        Private mUseFont, mUseForeColor, mUseBackColor, mUseBorderColor, mUseTextOptions, mUseImage As Boolean
        Public Sub New()
        End Sub
        Friend Sub New(owner As AppearanceObject)
            mOwner = owner
        End Sub
        Private Sub SetFlag(ByRef field As Boolean, value As Boolean)
            field = value
            If mOwner IsNot Nothing Then mOwner.OnChanged()
        End Sub
        Public Property UseFont As Boolean
            Get
                Return mUseFont
            End Get
            Set(value As Boolean)
                SetFlag(mUseFont, value)
            End Set
        End Property
        Public Property UseForeColor As Boolean
            Get
                Return mUseForeColor
            End Get
            Set(value As Boolean)
                SetFlag(mUseForeColor, value)
            End Set
        End Property
        Public Property UseBackColor As Boolean
            Get
                Return mUseBackColor
            End Get
            Set(value As Boolean)
                SetFlag(mUseBackColor, value)
            End Set
        End Property
        Public Property UseBorderColor As Boolean
            Get
                Return mUseBorderColor
            End Get
            Set(value As Boolean)
                SetFlag(mUseBorderColor, value)
            End Set
        End Property
        Public Property UseTextOptions As Boolean
            Get
                Return mUseTextOptions
            End Get
            Set(value As Boolean)
                SetFlag(mUseTextOptions, value)
            End Set
        End Property
        Public Property UseImage As Boolean
            Get
                Return mUseImage
            End Get
            Set(value As Boolean)
                SetFlag(mUseImage, value)
            End Set
        End Property
    End Class

    Public Class TextOptions
        Private ReadOnly mOwner As AppearanceObject
        Private mH As HorzAlignment, mV As VertAlignment, mWrap As WordWrap
        Public Sub New()
        End Sub
        Friend Sub New(owner As AppearanceObject)
            mOwner = owner
        End Sub
        Private Sub Changed()
            If mOwner IsNot Nothing Then mOwner.OnChanged()
        End Sub
        Public Property HAlignment As HorzAlignment
            Get
                Return mH
            End Get
            Set(value As HorzAlignment)
                mH = value : Changed()
            End Set
        End Property
        Public Property VAlignment As VertAlignment
            Get
                Return mV
            End Get
            Set(value As VertAlignment)
                mV = value : Changed()
            End Set
        End Property
        Public Property WordWrap As WordWrap
            Get
                Return mWrap
            End Get
            Set(value As WordWrap)
                mWrap = value : Changed()
            End Set
        End Property
        Public Function ToHorizontalAlignment() As HorizontalAlignment
            Return If(mH = HorzAlignment.Far, HorizontalAlignment.Right, If(mH = HorzAlignment.Center, HorizontalAlignment.Center, HorizontalAlignment.Left))
        End Function
    End Class

    ' Display format of a value: FormatString "n2", "{0:n2}", "d", ... applied by GetDisplayText.
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""
        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim mfs As String = If(FormatString, "")
            If FormatType = FormatType.None OrElse mfs = "" Then Return Convert.ToString(value)
            Dim mval As Object = value
            If TypeOf value Is String Then
                Dim md As Decimal, mdt As Date
                If FormatType = FormatType.Numeric AndAlso Decimal.TryParse(CStr(value), md) Then mval = md
                If FormatType = FormatType.DateTime AndAlso Date.TryParse(CStr(value), mdt) Then mval = mdt
            End If
            Try
                Return If(mfs.Contains("{0"), String.Format(mfs, mval), String.Format("{0:" & mfs & "}", mval))
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function
    End Class
End Namespace
