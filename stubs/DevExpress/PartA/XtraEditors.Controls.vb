' Stand-in for DevExpress DevExpress.XtraEditors (no part of DevExpress): written from the calls of the Entries program.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors
    ''' <summary>
    ''' Paints labels, buttons, panels and group boxes by hand with ControlPaint and TextRenderer,
    ''' taking colours, fonts and text alignment only from each control's AppearanceObject;
    ''' LookAndFeel is never read, so skins have no effect on any of these controls.
    ''' </summary>
    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
    End Enum
    Public Enum LineLocation
        [Default] = 0
        Top = 1
        Bottom = 2
        Left = 3
        Right = 4
        Center = 5
    End Enum

    ' A label: paints its text with its Appearance and sizes itself to the text.
    Public Class LabelControl
        Inherits BaseControl
        Private mAutoSizeMode As LabelAutoSizeMode
        Private mBorderStyle As BorderStyles
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property LineLocation As LineLocation
        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
            SetStyle(ControlStyles.Selectable, False)
            TabStop = False
            BackColor = Color.Transparent
            HookAppearance(Appearance)
            AddHandler Appearance.Changed, Sub(s, e) AdjustSize()
        End Sub
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return mAutoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                mAutoSizeMode = value : AdjustSize()
            End Set
        End Property
        Public Property BorderStyle As BorderStyles
            Get
                Return mBorderStyle
            End Get
            Set(value As BorderStyles)
                mBorderStyle = value : AdjustSize() : Invalidate()
            End Set
        End Property
        Private Function BorderWidth() As Integer
            Return If(mBorderStyle = BorderStyles.Default OrElse mBorderStyle = BorderStyles.NoBorder, 0, 2)
        End Function
        Private Sub AdjustSize()
            Dim mb As Integer = BorderWidth()
            Select Case mAutoSizeMode
                Case LabelAutoSizeMode.Default, LabelAutoSizeMode.Horizontal
                    If mAutoSizeMode = LabelAutoSizeMode.Default AndAlso Appearance.TextOptions.WordWrap = WordWrap.Wrap Then Return
                    Dim msz As Size = TextRenderer.MeasureText(If(Text = "", " ", Text), Font, New Size(Integer.MaxValue, Integer.MaxValue), TextFormatFlags.NoPadding)
                    Size = New Size(msz.Width + 2 * mb, Math.Max(msz.Height, Font.Height) + 2 + 2 * mb)
                Case LabelAutoSizeMode.Vertical
                    Dim msz As Size = TextRenderer.MeasureText(If(Text = "", " ", Text), Font, New Size(Math.Max(1, Width - 2 * mb), Integer.MaxValue), TextFormatFlags.WordBreak Or TextFormatFlags.NoPadding)
                    Height = msz.Height + 2 + 2 * mb
            End Select
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e) : AdjustSize() : Invalidate()
        End Sub
        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e) : AdjustSize()
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim mb As Integer = BorderWidth()
            Dim mr As Rectangle = Rectangle.Inflate(ClientRectangle, -mb, -mb)
            Dim mflags As TextFormatFlags = Appearance.GetTextFlags(mAutoSizeMode = LabelAutoSizeMode.Vertical) Or TextFormatFlags.NoPadding
            If mAutoSizeMode <> LabelAutoSizeMode.None Then mflags = (mflags And Not TextFormatFlags.VerticalCenter) Or TextFormatFlags.Top
            TextRenderer.DrawText(e.Graphics, Text, Font, mr, If(Enabled, ForeColor, SystemColors.GrayText), mflags)
            If mb > 0 Then DrawBorder(e.Graphics, ClientRectangle, mBorderStyle)
            ' Only Top draws a line here, across the top edge; Bottom, Left, Right and Center draw
            ' nothing, unlike DevExpress, which draws the line at the chosen side or through the
            ' centre.
            If LineLocation = LineLocation.Top Then e.Graphics.DrawLine(SystemPens.ControlDark, 0, 0, Width, 0)
            MyBase.OnPaint(e)
        End Sub
    End Class

    ' A push button painted like a WinForms button, clicked by mouse, Enter or Space.
    Public Class SimpleButton
        Inherits BaseControl
        Implements IButtonControl
        Private mPressed As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ImageList As Object
        Public Property ImageIndex As Integer = -1
        Public Property Image As Image
        ''' <summary>
        ''' ButtonStyle is stored but never read, so the button paints as a WinForms button, or as a
        ''' raised box when a back colour is set, whatever style is chosen; in DevExpress this style
        ''' changes the button's border.
        ''' </summary>
        Public Property ButtonStyle As BorderStyles
        Public Property DialogResult As DialogResult Implements IButtonControl.DialogResult
        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            HookAppearance(Appearance)
        End Sub
        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(75, 23)
            End Get
        End Property
        Public Sub NotifyDefault(value As Boolean) Implements IButtonControl.NotifyDefault
        End Sub
        Public Sub PerformClick() Implements IButtonControl.PerformClick
            If CanSelect Then OnClick(EventArgs.Empty)
        End Sub
        Protected Overrides Sub OnClick(e As EventArgs)
            If DialogResult <> DialogResult.None AndAlso FindForm() IsNot Nothing Then FindForm().DialogResult = DialogResult
            MyBase.OnClick(e)
        End Sub
        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            Return keyData = Keys.Enter OrElse MyBase.IsInputKey(keyData)
        End Function
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso (e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Space) Then e.Handled = True : PerformClick()
        End Sub
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then mPressed = True : Focus() : Invalidate()
            MyBase.OnMouseDown(e)
        End Sub
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            mPressed = False : Invalidate()
            MyBase.OnMouseUp(e)
        End Sub
        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e) : Invalidate()
        End Sub
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e) : Invalidate()
        End Sub
        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e) : Invalidate()
        End Sub
        Protected Function GetButtonImage() As Image
            If Image IsNot Nothing Then Return Image
            If ImageIndex < 0 OrElse ImageList Is Nothing Then Return Nothing
            Dim mimages As IList = If(TypeOf ImageList Is ImageList, CType(CType(ImageList, ImageList).Images, IList), TryCast(ImageList, ImageCollection)?.Images)
            If mimages Is Nothing OrElse ImageIndex >= mimages.Count Then Return Nothing
            Return TryCast(mimages(ImageIndex), Image)
        End Function
        Protected Overridable ReadOnly Property ContentRectangle As Rectangle
            Get
                Return ClientRectangle
            End Get
        End Property
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor.IsEmpty Then
                e.Graphics.Clear(Appearance.BackColor)
                ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, If(mPressed, Border3DStyle.Sunken, Border3DStyle.Raised))
            Else
                ControlPaint.DrawButton(e.Graphics, ClientRectangle, If(Not Enabled, ButtonState.Inactive, If(mPressed, ButtonState.Pushed, ButtonState.Normal)))
            End If
            Dim mr As Rectangle = Rectangle.Inflate(ContentRectangle, -3, -3)
            Dim mimg As Image = GetButtonImage()
            If mimg IsNot Nothing Then
                e.Graphics.DrawImage(mimg, mr.Left, mr.Top + (mr.Height - mimg.Height) \ 2, mimg.Width, mimg.Height)
                mr = New Rectangle(mr.Left + mimg.Width + 2, mr.Top, Math.Max(0, mr.Width - mimg.Width - 2), mr.Height)
            End If
            Dim mflags As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter
            If Appearance.Options.UseTextOptions Then mflags = Appearance.GetTextFlags() Or If(Appearance.TextOptions.HAlignment = HorzAlignment.Default, TextFormatFlags.HorizontalCenter, 0)
            TextRenderer.DrawText(e.Graphics, Text, Font, mr, If(Enabled, ForeColor, SystemColors.GrayText), mflags)
            If Focused AndAlso ShowFocusCues Then ControlPaint.DrawFocusRectangle(e.Graphics, Rectangle.Inflate(ClientRectangle, -3, -3))
            MyBase.OnPaint(e)
        End Sub
    End Class

    ' A button with an arrow part that opens its DropDownControl (a PopupMenu: ShowPopup(Point), called late-bound).
    Public Class DropDownButton
        Inherits SimpleButton
        Private Const ArrowWidth As Integer = 16
        Public Property DropDownControl As Object
        Protected Overrides ReadOnly Property ContentRectangle As Rectangle
            Get
                Return New Rectangle(0, 0, Math.Max(0, Width - ArrowWidth), Height)
            End Get
        End Property
        Public Sub ShowDropDown()
            If DropDownControl Is Nothing Then Return
            Dim mp As Point = PointToScreen(New Point(0, Height))
            If TypeOf DropDownControl Is ContextMenuStrip Then CType(DropDownControl, ContextMenuStrip).Show(mp) Else DropDownControl.ShowPopup(mp)
        End Sub
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            If e.X >= Width - ArrowWidth Then ShowDropDown() Else MyBase.OnMouseClick(e)
        End Sub
        Protected Overrides Sub OnClick(e As EventArgs)
            If TypeOf e Is MouseEventArgs AndAlso CType(e, MouseEventArgs).X >= Width - ArrowWidth Then Return
            MyBase.OnClick(e)
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.Down AndAlso e.Alt Then ShowDropDown() : e.Handled = True
            MyBase.OnKeyDown(e)
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim mx As Integer = Width - ArrowWidth, my As Integer = Height \ 2 - 2
            e.Graphics.DrawLine(SystemPens.ControlDark, mx, 3, mx, Height - 4)
            e.Graphics.FillPolygon(If(Enabled, SystemBrushes.ControlText, SystemBrushes.GrayText), New Point() {New Point(mx + 4, my), New Point(mx + 12, my), New Point(mx + 8, my + 4)})
        End Sub
    End Class

    ' A panel with an Appearance (colours, gradient) and a DevExpress border style.
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Private mBorderStyle As BorderStyles
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            AddHandler Appearance.Changed, Sub(s, e)
                                               If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor.IsEmpty Then BackColor = Appearance.BackColor
                                               If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then Font = Appearance.Font
                                               If Appearance.Options.UseImage AndAlso Appearance.Image IsNot Nothing Then BackgroundImage = Appearance.Image
                                               Invalidate()
                                           End Sub
        End Sub
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return mBorderStyle
            End Get
            Set(value As BorderStyles)
                mBorderStyle = value : Invalidate()
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor2.IsEmpty AndAlso Width > 0 AndAlso Height > 0 Then
                Using mbr As New Drawing2D.LinearGradientBrush(ClientRectangle, Appearance.BackColor, Appearance.BackColor2, Appearance.GradientMode)
                    e.Graphics.FillRectangle(mbr, ClientRectangle)
                End Using
            Else
                MyBase.OnPaintBackground(e)
            End If
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Appearance.Options.UseBorderColor AndAlso Not Appearance.BorderColor.IsEmpty AndAlso mBorderStyle <> BorderStyles.NoBorder Then
                ControlPaint.DrawBorder(e.Graphics, ClientRectangle, Appearance.BorderColor, ButtonBorderStyle.Solid)
            Else
                BaseControl.DrawBorderPublic(e.Graphics, ClientRectangle, mBorderStyle)
            End If
        End Sub
    End Class

    ' A panel with a caption bar (Text) at the top, or at the right when CaptionLocation is Right.
    Public Class GroupControl
        Inherits PanelControl
        Private mShowCaption As Boolean = True
        Private mCaptionLocation As Locations
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public Sub New()
            AddHandler AppearanceCaption.Changed, Sub(s, e) Invalidate()
            SetPadding()
        End Sub
        Public Property ShowCaption As Boolean
            Get
                Return mShowCaption
            End Get
            Set(value As Boolean)
                mShowCaption = value : SetPadding()
            End Set
        End Property
        Public Property CaptionLocation As Locations
            Get
                Return mCaptionLocation
            End Get
            Set(value As Locations)
                mCaptionLocation = value : SetPadding()
            End Set
        End Property
        Private Function CaptionSize() As Integer
            Return If(mShowCaption, CaptionFont().Height + 6, 0)
        End Function
        Private Function CaptionFont() As Font
            Return If(AppearanceCaption.Options.UseFont AndAlso AppearanceCaption.Font IsNot Nothing, AppearanceCaption.Font, Font)
        End Function
        Private Sub SetPadding()
            ' Every CaptionLocation other than Right puts the caption at the top here, Left and
            ' Bottom included, whereas DevExpress GroupControl draws the caption on the left or
            ' bottom edge for those values.
            Padding = If(mCaptionLocation = Locations.Right, New Padding(2, 2, 2 + CaptionSize(), 2), New Padding(2, 2 + CaptionSize(), 2, 2))
            Invalidate()
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e) : Invalidate()
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not mShowCaption Then Return
            Dim mh As Integer = CaptionSize()
            Dim mr As Rectangle = If(mCaptionLocation = Locations.Right, New Rectangle(Width - mh, 0, mh, Height), New Rectangle(0, 0, Width, mh))
            Dim mback As Color = If(AppearanceCaption.Options.UseBackColor AndAlso Not AppearanceCaption.BackColor.IsEmpty, AppearanceCaption.BackColor, SystemColors.ControlLight)
            Using mbr As New SolidBrush(mback)
                e.Graphics.FillRectangle(mbr, mr)
            End Using
            Dim mfore As Color = If(AppearanceCaption.Options.UseForeColor AndAlso Not AppearanceCaption.ForeColor.IsEmpty, AppearanceCaption.ForeColor, SystemColors.ControlText)
            If mCaptionLocation = Locations.Right Then
                Using mbr As New SolidBrush(mfore), msf As New StringFormat(StringFormatFlags.DirectionVertical)
                    e.Graphics.DrawString(Text, CaptionFont(), mbr, mr.Left + 3, mr.Top + 3, msf)
                End Using
            Else
                Dim mflags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis
                If AppearanceCaption.TextOptions.HAlignment = HorzAlignment.Center Then mflags = mflags Or TextFormatFlags.HorizontalCenter
                If AppearanceCaption.TextOptions.HAlignment = HorzAlignment.Far Then mflags = mflags Or TextFormatFlags.Right
                TextRenderer.DrawText(e.Graphics, Text, CaptionFont(), Rectangle.Inflate(mr, -4, 0), mfore, mflags)
            End If
        End Sub
    End Class

    Public Class XtraScrollableControl
        Inherits ScrollableControl
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Sub New()
            AutoScroll = True
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me)
        End Sub
    End Class
End Namespace
