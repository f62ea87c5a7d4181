' Stand-in for DevExpress DevExpress.XtraEditors editors (no part of DevExpress): written from the calls of the Entries program.
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    ' An editor hosts one WinForms control (mInner); EditValue is the value, the inner control shows its text.
    Public MustInherit Class BaseEdit
        Inherits BaseControl
        Friend mProps As RepositoryItem
        Protected mValue As Object
        Protected ReadOnly mInner As Control
        Protected mSync As Boolean
        Public Event EditValueChanged As EventHandler
        Public Property EnterMoveNextControl As Boolean

        Public Sub New()
            mProps = CreateProperties()
            AddHandler mProps.Changed, AddressOf PropsChanged
            mInner = CreateInner()
            mInner.Dock = DockStyle.Fill
            Controls.Add(mInner)
            SetStyle(ControlStyles.Selectable, False)
            AddHandler mInner.KeyDown, AddressOf InnerKeyDown
            AddHandler mInner.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler mInner.KeyPress, Sub(s, e) OnKeyPress(e)
            AddHandler mInner.Click, AddressOf InnerClick
            AddHandler mInner.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler mInner.MouseDoubleClick, Sub(s, e) OnMouseDoubleClick(e)
            AddHandler mInner.GotFocus, Sub(s, e) InnerFocus(True)
            AddHandler mInner.LostFocus, Sub(s, e) InnerFocus(False)
        End Sub
        Protected MustOverride Function CreateInner() As Control
        Protected MustOverride Function CreateProperties() As RepositoryItem

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return mProps
            End Get
        End Property
        Friend Sub UseProperties(item As RepositoryItem)
            RemoveHandler mProps.Changed, AddressOf PropsChanged
            mProps = item
            AddHandler mProps.Changed, AddressOf PropsChanged
            OnPropertiesChanged()
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso mProps IsNot Nothing Then RemoveHandler mProps.Changed, AddressOf PropsChanged
            MyBase.Dispose(disposing)
        End Sub
        Private Sub PropsChanged(sender As Object, e As EventArgs)
            If Not IsDisposed Then OnPropertiesChanged()
        End Sub
        Protected Overridable Sub OnPropertiesChanged()
            ShowValue() : ApplyAppearance()
        End Sub

        Public Property EditValue As Object
            Get
                Return mValue
            End Get
            Set(value As Object)
                SetValue(mProps.Normalize(value), True)
            End Set
        End Property
        Protected Sub SetValue(v As Object, show As Boolean)
            Dim changed = If(mValue Is Nothing OrElse v Is Nothing, mValue IsNot v, mValue.GetType() IsNot v.GetType() OrElse Not mValue.Equals(v))
            mValue = v
            If show Then ShowValue()
            If changed Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
        ' Puts the value into the inner control without raising its change events as the user's.
        Protected Overridable Sub ShowValue()
            Dim t = mProps.FormatValue(mValue, mInner.Focused)
            If mInner.Text = t Then Return
            mSync = True
            Try
                mInner.Text = t
            Finally
                mSync = False
            End Try
        End Sub
        Public Overrides Property Text As String
            Get
                Return If(mInner Is Nothing, MyBase.Text, mInner.Text)
            End Get
            Set(value As String)
                If mInner Is Nothing OrElse mProps Is Nothing Then MyBase.Text = value : Return
                Dim v = mProps.ParseText(value)
                SetValue(If(v Is RepositoryItem.Invalid, Nothing, v), True)
            End Set
        End Property
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If mProps Is Nothing Then MyBase.BackColor = value : Return
                mProps.Appearance.BackColor = value : ApplyAppearance()
            End Set
        End Property
        Public Shadows Function Focus() As Boolean
            Return mInner.Focus()
        End Function

        Private Sub InnerKeyDown(sender As Object, e As KeyEventArgs)
            OnKeyDown(e)
            If Not e.Handled AndAlso EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Parent IsNot Nothing Then
                Parent.SelectNextControl(mInner, True, True, True, True) : e.Handled = True : e.SuppressKeyPress = True
            End If
        End Sub
        Private Sub InnerClick(sender As Object, e As EventArgs)
            OnClick(e)
            If TypeOf mProps Is RepositoryItemHyperLinkEdit Then DirectCast(mProps, RepositoryItemHyperLinkEdit).RaiseClick(Me, e)
        End Sub
        Private Sub InnerFocus(got As Boolean)
            If got Then OnGotFocus(EventArgs.Empty) Else OnLostFocus(EventArgs.Empty)
            ShowValue() : ApplyAppearance()
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e) : OnPropertiesChanged()
        End Sub
        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e) : ApplyAppearance()
        End Sub
        Protected Overrides Sub OnTabStopChanged(e As EventArgs)
            MyBase.OnTabStopChanged(e) : mInner.TabStop = TabStop
        End Sub

        ' Appearance, then ReadOnly/Disabled/Focused appearances over it (StyleController's under the editor's own), on the inner control.
        Friend Sub ApplyAppearance()
            If mProps Is Nothing Then Return
            Dim font As Font = Nothing, back = Color.Empty, fore = Color.Empty, align = HorzAlignment.Default
            Dim sc = StyleController, ro = mProps.ReadOnly, dis = Not Enabled, foc = mInner.Focused
            For Each a In {sc?.Appearance, mProps.Appearance, If(ro, sc?.AppearanceReadOnly, Nothing), If(ro, mProps.AppearanceReadOnly, Nothing),
                           If(dis, sc?.AppearanceDisabled, Nothing), If(dis, mProps.AppearanceDisabled, Nothing), If(foc, sc?.AppearanceFocused, Nothing), If(foc, mProps.AppearanceFocused, Nothing)}
                If a Is Nothing Then Continue For
                If a.Options.UseFont AndAlso a.Font IsNot Nothing Then font = a.Font
                If a.Options.UseBackColor AndAlso Not a.BackColor.IsEmpty Then back = a.BackColor
                If a.Options.UseForeColor AndAlso Not a.ForeColor.IsEmpty Then fore = a.ForeColor
                If a.Options.UseTextOptions Then align = a.TextOptions.HAlignment
            Next
            If font IsNot Nothing OrElse mInner.Font IsNot Font Then mInner.Font = If(font, Font)
            If back <> mInner.BackColor AndAlso Not (back.IsEmpty AndAlso Not mBackSet) Then mInner.BackColor = back : mBackSet = Not back.IsEmpty
            If fore <> mInner.ForeColor AndAlso Not (fore.IsEmpty AndAlso Not mForeSet) Then mInner.ForeColor = fore : mForeSet = Not fore.IsEmpty
            ApplyAlignment(align)
        End Sub
        Private mBackSet, mForeSet As Boolean
        Protected Overridable Sub ApplyAlignment(align As HorzAlignment)
        End Sub
    End Class

    Public Class TextEdit
        Inherits BaseEdit
        Public Sub New()
            AddHandler mInner.TextChanged, AddressOf InnerTextChanged
            AddHandler mInner.KeyPress, AddressOf FilterKey
        End Sub
        Protected Overrides Function CreateInner() As Control
            Return New TextBox()
        End Function
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemTextEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(mProps, RepositoryItemTextEdit)
            End Get
        End Property
        Protected Overrides Sub OnPropertiesChanged()
            Dim tb = TryCast(mInner, TextBox), p = Properties
            If tb IsNot Nothing Then
                tb.ReadOnly = p.ReadOnly
                ' A MaxLength of 0 or less becomes 32767 in this stub, so text is cut at that
                ' length. In DevExpress, a MaxLength of 0 means the text has no length limit.
                tb.MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
                tb.PasswordChar = p.PasswordChar
                tb.CharacterCasing = p.CharacterCasing
            End If
            MyBase.OnPropertiesChanged()
        End Sub
        Protected Overridable Sub InnerTextChanged(sender As Object, e As EventArgs)
            If mSync Then Return
            Dim v = mProps.ParseText(mInner.Text)
            If v IsNot RepositoryItem.Invalid Then SetValue(v, False)
        End Sub
        ' A numeric mask lets digits, signs and separators through and nothing else.
        Private Sub FilterKey(sender As Object, e As KeyPressEventArgs)
            If e.Handled OrElse Not Properties.NumericMask OrElse Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) Then Return
            Dim nf = Globalization.NumberFormatInfo.CurrentInfo
            If (nf.NumberDecimalSeparator & nf.NumberGroupSeparator & nf.NegativeSign & ".").IndexOf(e.KeyChar) < 0 Then e.Handled = True
        End Sub
        Protected Overrides Sub ApplyAlignment(align As HorzAlignment)
            Dim tb = TryCast(mInner, TextBox)
            If tb IsNot Nothing Then tb.TextAlign = If(align = HorzAlignment.Far, HorizontalAlignment.Right, If(align = HorzAlignment.Center, HorizontalAlignment.Center, HorizontalAlignment.Left))
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Protected Overrides Function CreateInner() As Control
            Return New TextBox() With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical}
        End Function
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemMemoEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(mProps, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

    Public Class MemoExEdit
        Inherits TextEdit
        ''' <summary>
        ''' Here the inner control is an inline multi-line TextBox, the same as MemoEdit uses.
        ''' DevExpress's MemoExEdit is a one-line box whose text is edited in a pop-up memo window.
        ''' </summary>
        Protected Overrides Function CreateInner() As Control
            Return New TextBox() With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical}
        End Function
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemMemoExEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoExEdit
            Get
                Return DirectCast(mProps, RepositoryItemMemoExEdit)
            End Get
        End Property
    End Class

    ' A text box with a button that drops a month calendar; EditValue is a Date or Nothing.
    Public Class DateEdit
        Inherits TextEdit
        Private ReadOnly mButton As New Button() With {.Dock = DockStyle.Right, .Width = 20, .Text = "▼", .TabStop = False, .FlatStyle = FlatStyle.Flat}
        Public Sub New()
            Controls.Add(mButton)
            AddHandler mButton.Click, AddressOf ShowCalendar
        End Sub
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemDateEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(mProps, RepositoryItemDateEdit)
            End Get
        End Property
        Public Property DateTime As Date
            Get
                Return If(TypeOf mValue Is Date, CDate(mValue), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
        Protected Overrides Sub OnPropertiesChanged()
            If mButton IsNot Nothing Then mButton.Enabled = Not Properties.ReadOnly
            MyBase.OnPropertiesChanged()
        End Sub
        ''' <summary>
        ''' The drop-down is a bare MonthCalendar, so the mouse can only pick a date and cannot
        ''' clear the value. DevExpress's DateEdit calendar pop-up also offers a button that clears
        ''' the value.
        ''' </summary>
        Private Sub ShowCalendar(sender As Object, e As EventArgs)
            Dim cal As New MonthCalendar() With {.MaxSelectionCount = 1}
            If TypeOf mValue Is Date Then cal.SetDate(CDate(mValue))
            Dim drop As New ToolStripDropDown()
            drop.Items.Add(New ToolStripControlHost(cal))
            AddHandler cal.DateSelected, Sub(s, a)
                                             drop.Close()
                                             SetValue(a.Start.Date, True)
                                         End Sub
            drop.Show(Me, New Point(0, Height))
        End Sub
    End Class

    Public Class ComboBoxEdit
        Inherits TextEdit
        Private mIndex As Integer = -1
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New()
            AddHandler Box.SelectedIndexChanged, AddressOf BoxIndexChanged
        End Sub
        Private ReadOnly Property Box As ComboBox
            Get
                Return DirectCast(mInner, ComboBox)
            End Get
        End Property
        Protected Overrides Function CreateInner() As Control
            Return New ComboBox()
        End Function
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemComboBox()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(mProps, RepositoryItemComboBox)
            End Get
        End Property
        Public Property SelectedIndex As Integer
            Get
                Return Box.SelectedIndex
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value), Nothing)
            End Set
        End Property
        ' A value that is not in Items is kept and read back, as DevExpress keeps it (the list box cannot show it).
        Public Overrides Property Text As String
            Get
                Return If(mInner IsNot Nothing AndAlso Box.SelectedIndex < 0 AndAlso Box.DropDownStyle = ComboBoxStyle.DropDownList, mProps.FormatValue(mValue, False), MyBase.Text)
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property
        Protected Overrides Sub OnPropertiesChanged()
            mSync = True
            Try
                Box.DropDownStyle = If(Properties.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
                Box.Items.Clear()
                For Each i In Properties.Items : Box.Items.Add(i) : Next
                Box.Enabled = Not Properties.ReadOnly
            Finally
                mSync = False
            End Try
            MyBase.OnPropertiesChanged()
        End Sub
        Protected Overrides Sub ShowValue()
            Dim idx = -1
            For i = 0 To Box.Items.Count - 1
                If RepositoryItem.SameValue(Box.Items(i), mValue) Then idx = i : Exit For
            Next
            mSync = True
            Try
                If Box.SelectedIndex <> idx Then Box.SelectedIndex = idx
                If idx < 0 AndAlso Box.DropDownStyle = ComboBoxStyle.DropDown Then Box.Text = mProps.FormatValue(mValue, False)
            Finally
                mSync = False
            End Try
            BoxIndexChanged(Box, EventArgs.Empty)
        End Sub
        Private Sub BoxIndexChanged(sender As Object, e As EventArgs)
            If mSync OrElse Box.SelectedIndex = mIndex Then Return
            mIndex = Box.SelectedIndex
            If mIndex >= 0 Then SetValue(Box.Items(mIndex), False)
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ' A drop-down list of the DataSource rows: shows DisplayMember, EditValue is ValueMember; the list shows the visible Columns.
    Public Class LookUpEdit
        Inherits TextEdit
        Private Class Item
            Public Row As DataRowView, Text As String
            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class
        Public Sub New()
            Box.DropDownStyle = ComboBoxStyle.DropDownList
            Box.DrawMode = DrawMode.OwnerDrawFixed
            AddHandler Box.SelectedIndexChanged, AddressOf Picked
            AddHandler Box.DropDown, Sub(s, e) Fill()
            AddHandler Box.DrawItem, AddressOf DrawRow
            AddHandler Box.KeyDown, Sub(s, e) If e.Control AndAlso e.KeyCode = Keys.Delete AndAlso Not Properties.ReadOnly Then EditValue = Nothing
            AddHandler EditValueChanged, Sub(s, e) Properties.RaiseEditValueChanged(Me)
        End Sub
        Private ReadOnly Property Box As ComboBox
            Get
                Return DirectCast(mInner, ComboBox)
            End Get
        End Property
        Protected Overrides Function CreateInner() As Control
            Return New ComboBox()
        End Function
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemLookUpEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(mProps, RepositoryItemLookUpEdit)
            End Get
        End Property
        Protected Overrides Sub InnerTextChanged(sender As Object, e As EventArgs)
        End Sub
        Protected Overrides Sub OnPropertiesChanged()
            Box.Enabled = Not Properties.ReadOnly
            Fill()
            MyBase.OnPropertiesChanged()
        End Sub
        Private Sub Fill()
            Dim p = Properties, dv = p.View(), items As New List(Of Object)
            If dv IsNot Nothing Then
                For Each r As DataRowView In dv : items.Add(New Item With {.Row = r, .Text = p.RowText(r)}) : Next
            End If
            mSync = True
            Try
                Box.BeginUpdate() : Box.Items.Clear() : Box.Items.AddRange(items.ToArray()) : Box.EndUpdate()
                Dim w = 0
                For Each c In ShownColumns() : w += c.Width : Next
                Box.DropDownWidth = Math.Max(Math.Max(Box.Width, 1), w)
            Finally
                mSync = False
            End Try
            ShowValue()
        End Sub
        Protected Overrides Sub ShowValue()
            Dim idx = -1
            For i = 0 To Box.Items.Count - 1
                If RepositoryItem.SameValue(Properties.RowValue(DirectCast(Box.Items(i), Item).Row), mValue) Then idx = i : Exit For
            Next
            mSync = True
            Try
                If Box.SelectedIndex <> idx Then Box.SelectedIndex = idx
            Finally
                mSync = False
            End Try
            Box.Invalidate()
        End Sub
        Private Sub Picked(sender As Object, e As EventArgs)
            If mSync OrElse Box.SelectedIndex < 0 Then Return
            SetValue(Properties.RowValue(DirectCast(Box.SelectedItem, Item).Row), False)
        End Sub
        Private Function ShownColumns() As List(Of LookUpColumnInfo)
            Dim dv = Properties.View()
            Return Properties.Columns.Where(Function(c) c.Visible AndAlso dv IsNot Nothing AndAlso dv.Table.Columns.Contains(c.FieldName)).ToList()
        End Function
        ''' <summary>
        ''' Each row draws its visible columns side by side, with the row width shared out by each
        ''' column's Width. For example, widths 20 and 60 in a 200-pixel row give 50 and 150 pixels.
        ''' There is no header row, and SortOrder, Alignment and FormatType are not applied.
        ''' DevExpress's LookUpEdit pop-up shows column headers by default and honours those
        ''' settings.
        ''' </summary>
        Private Sub DrawRow(sender As Object, e As DrawItemEventArgs)
            e.DrawBackground()
            Dim fore = If((e.State And DrawItemState.Selected) <> 0, SystemColors.HighlightText, Box.ForeColor)
            If e.Index < 0 OrElse e.Index >= Box.Items.Count Then
                TextRenderer.DrawText(e.Graphics, Properties.NullText, e.Font, e.Bounds, SystemColors.GrayText, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
                Return
            End If
            Dim it = DirectCast(Box.Items(e.Index), Item), cols = ShownColumns()
            If (e.State And DrawItemState.ComboBoxEdit) <> 0 OrElse cols.Count = 0 Then
                TextRenderer.DrawText(e.Graphics, it.Text, e.Font, e.Bounds, fore, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
                Return
            End If
            Dim total = cols.Sum(Function(c) Math.Max(c.Width, 1)), x = e.Bounds.X
            For Each c In cols
                Dim w = CInt(e.Bounds.Width * Math.Max(c.Width, 1) / total)
                Dim v = it.Row(c.FieldName), t = If(c.FormatString <> "" AndAlso TypeOf v Is IFormattable, DirectCast(v, IFormattable).ToString(c.FormatString, Nothing), Convert.ToString(v))
                TextRenderer.DrawText(e.Graphics, t, e.Font, New Rectangle(x, e.Bounds.Y, w, e.Bounds.Height), fore, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                x += w
            Next
        End Sub
    End Class

    Public Class CheckEdit
        Inherits BaseEdit
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler
        Public Sub New()
            mValue = False
            AddHandler Box.CheckedChanged, Sub(s, e) Changed(False)
            AddHandler Box.CheckStateChanged, Sub(s, e) Changed(True)
        End Sub
        Private ReadOnly Property Box As CheckBox
            Get
                Return DirectCast(mInner, CheckBox)
            End Get
        End Property
        Protected Overrides Function CreateInner() As Control
            Return New CheckBox()
        End Function
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemCheckEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(mProps, RepositoryItemCheckEdit)
            End Get
        End Property
        Public Property Checked As Boolean
            Get
                Return Box.Checked
            End Get
            Set(value As Boolean)
                EditValue = If(value, Properties.ValueChecked, Properties.ValueUnchecked)
            End Set
        End Property
        Public Property CheckState As CheckState
            Get
                Return Box.CheckState
            End Get
            Set(value As CheckState)
                If value = CheckState.Indeterminate Then EditValue = Nothing Else Checked = (value = CheckState.Checked)
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return If(mProps Is Nothing, MyBase.Text, Properties.Caption)
            End Get
            Set(value As String)
                If mProps Is Nothing Then MyBase.Text = value Else Properties.Caption = value
            End Set
        End Property
        Protected Overrides Sub OnPropertiesChanged()
            Box.Text = Properties.Caption
            Box.AutoCheck = Not Properties.ReadOnly
            Box.CheckAlign = If(Properties.GlyphAlignment = HorzAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft)
            MyBase.OnPropertiesChanged()
        End Sub
        Protected Overrides Sub ShowValue()
            Dim p = Properties
            mSync = True
            Try
                Box.CheckState = If(RepositoryItem.SameValue(mValue, p.ValueChecked), CheckState.Checked,
                                    If(RepositoryItem.SameValue(mValue, p.ValueUnchecked) OrElse Not RepositoryItem.IsNull(mValue), CheckState.Unchecked, CheckState.Indeterminate))
            Finally
                mSync = False
            End Try
        End Sub
        Private Sub Changed(state As Boolean)
            If Not mSync Then SetValue(If(Box.CheckState = CheckState.Indeterminate, Nothing, If(Box.Checked, Properties.ValueChecked, Properties.ValueUnchecked)), False)
            If state Then RaiseEvent CheckStateChanged(Me, EventArgs.Empty) Else RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            Properties.RaiseChanged(Me, state)
        End Sub
    End Class

    ''' <summary>
    ''' No context menu for cutting, copying, pasting, loading or saving the picture exists in this
    ''' stub. DevExpress's PictureEdit shows such a menu by default.
    ''' </summary>
    Public Class PictureEdit
        Inherits BaseEdit
        Protected Overrides Function CreateInner() As Control
            Return New PictureBox()
        End Function
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemPictureEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(mProps, RepositoryItemPictureEdit)
            End Get
        End Property
        Public Property Image As Image
            Get
                Return DirectCast(mInner, PictureBox).Image
            End Get
            Set(value As Image)
                EditValue = value
            End Set
        End Property
        Protected Overrides Sub OnPropertiesChanged()
            Dim m = Properties.SizeMode
            ' Squeeze and Zoom both map to PictureBox Zoom here, so a small image is enlarged to
            ' fill the editor. In DevExpress, Squeeze shrinks only images larger than the editor
            ' and shows smaller ones at their own size.
            DirectCast(mInner, PictureBox).SizeMode = If(m = PictureSizeMode.Stretch, PictureBoxSizeMode.StretchImage, If(m = PictureSizeMode.Clip, PictureBoxSizeMode.Normal, PictureBoxSizeMode.Zoom))
            MyBase.OnPropertiesChanged()
        End Sub
        Protected Overrides Sub ShowValue()
            Dim img = TryCast(mValue, Image)
            If img Is Nothing AndAlso TypeOf mValue Is Byte() Then img = Image.FromStream(New IO.MemoryStream(DirectCast(mValue, Byte())))
            DirectCast(mInner, PictureBox).Image = img
        End Sub
    End Class

    Public Class ListBoxControl
        Inherits BaseControl
        Implements System.ComponentModel.ISupportInitialize
        Private ReadOnly mList As New ListBox() With {.Dock = DockStyle.Fill, .IntegralHeight = False}
        Public ReadOnly Property Items As ListBoxItemCollection
        Public Sub New()
            Controls.Add(mList)
            Items = New ListBoxItemCollection(mList)
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
