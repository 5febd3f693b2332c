' Part of the DevExpress stand-in (see Utils.vb): the form, button, panel and editors, each
' built on the System.Windows.Forms control nearest to it.

Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Sub New()
            Painting.Follow(Me, Appearance)
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button
        Private _ttc As ToolTipController
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property ButtonStyle As BorderStyles
        ''' <summary>
        ''' AllowFocus is only stored here, and the button still takes focus. In DevExpress, False
        ''' keeps the button from getting focus.
        ''' </summary>
        Public Property AllowFocus As Boolean = True
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType

        Public Sub New()
            Painting.Follow(Me, Appearance)
        End Sub

        Public Property ToolTipController As ToolTipController
            Get
                Return _ttc
            End Get
            Set(value As ToolTipController)
                _ttc = value : value?.Attach(Me)
            End Set
        End Property

        ''' <summary>The face is painted from Appearance.BackColor to BackColor2 when both are set.</summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Appearance.BackColor.IsEmpty OrElse Appearance.BackColor2.IsEmpty Then
                MyBase.OnPaint(e)
                Exit Sub
            End If
            Appearance.FillBackground(e.Graphics, ClientRectangle, BackColor)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, If(Appearance.BorderColor.IsEmpty, SystemColors.ControlDark, Appearance.BorderColor), ButtonBorderStyle.Solid)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ''' <summary>A panel painted from Appearance.BackColor to BackColor2 in Appearance.GradientMode.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Private _ttc As ToolTipController
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Shadows Property BorderStyle As BorderStyles
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            AddHandler Appearance.Changed, Sub() Invalidate(True)
        End Sub

        Public Property ToolTipController As ToolTipController
            Get
                Return _ttc
            End Get
            Set(value As ToolTipController)
                _ttc = value : value?.Attach(Me)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Appearance.FillBackground(e.Graphics, ClientRectangle, BackColor)
            If BorderStyle <> BorderStyles.NoBorder Then
                ControlPaint.DrawBorder(e.Graphics, ClientRectangle, If(Appearance.BorderColor.IsEmpty, SystemColors.ControlDark, Appearance.BorderColor), ButtonBorderStyle.Solid)
            End If
        End Sub
    End Class

    ''' <summary>Draws Position between Properties.Minimum and Maximum from StartColor to EndColor.</summary>
    Public Class ProgressBarControl
        Inherits Control
        Private _ttc As ToolTipController
        Private _pos As Integer
        Public ReadOnly Property Properties As RepositoryItemProgressBar
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            Properties = New RepositoryItemProgressBar(Me)
        End Sub

        Public Property ToolTipController As ToolTipController
            Get
                Return _ttc
            End Get
            Set(value As ToolTipController)
                _ttc = value : value?.Attach(Me)
            End Set
        End Property

        ''' <summary>Kept between Minimum and Maximum.</summary>
        Public Property Position As Integer
            Get
                Return Math.Max(Properties.Minimum, Math.Min(Properties.Maximum, _pos))
            End Get
            Set(value As Integer)
                value = Math.Max(Properties.Minimum, Math.Min(Properties.Maximum, value))
                If value = _pos Then Exit Property
                _pos = value
                Invalidate()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return Position
            End Get
            Set(value As Object)
                _pos = CInt(value)
                Position = _pos
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim p As RepositoryItemProgressBar = Properties
            Dim r As Rectangle = ClientRectangle
            p.Appearance.FillBackground(e.Graphics, r, BackColor)
            If p.BorderStyle <> BorderStyles.NoBorder Then ControlPaint.DrawBorder(e.Graphics, r, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            r.Inflate(-2, -2)
            If p.Maximum <= p.Minimum OrElse r.Width <= 0 OrElse r.Height <= 0 Then Exit Sub
            Dim vertical As Boolean = p.ProgressKind = ProgressKind.Vertical
            Dim length As Integer = If(vertical, r.Height, r.Width)
            Dim filled As Integer = CInt(length * CDbl(Position - p.Minimum) / (p.Maximum - p.Minimum))
            Dim bar As Rectangle = If(vertical, New Rectangle(r.X, r.Bottom - filled, r.Width, filled), New Rectangle(r.X, r.Y, filled, r.Height))
            If filled <= 0 Then Exit Sub
            Using b As New LinearGradientBrush(r, p.StartColor, p.EndColor, If(vertical, 270.0F, 0.0F))
                If p.ProgressViewStyle <> ProgressViewStyle.Broken Then
                    e.Graphics.FillRectangle(b, bar)
                    Exit Sub
                End If
                ' Broken: blocks as long as the bar is thick, with a gap of 2 pixels.
                Dim block As Integer = Math.Max(3, If(vertical, r.Width, r.Height))
                For i As Integer = 0 To filled - 1 Step block + 2
                    Dim n As Integer = Math.Min(block, filled - i)
                    e.Graphics.FillRectangle(b, If(vertical, New Rectangle(r.X, r.Bottom - i - n, r.Width, n), New Rectangle(r.X + i, r.Y, n, r.Height)))
                Next
            End Using
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox
        Private _ttc As ToolTipController
        Public ReadOnly Property Properties As RepositoryItemCheckEdit
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType

        ''' <summary>The box shows its parent through, until its appearance gives it a colour.</summary>
        Public Sub New()
            BackColor = Color.Transparent
            Properties = New RepositoryItemCheckEdit(Me)
        End Sub

        Public Property ToolTipController As ToolTipController
            Get
                Return _ttc
            End Get
            Set(value As ToolTipController)
                _ttc = value : value?.Attach(Me)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = CBool(value)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Not Properties.IsLoading Then MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ''' <summary>A drop-down list whose items are Properties.Items.</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox
        Private _ttc As ToolTipController
        Public ReadOnly Property Properties As RepositoryItemComboBox
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemComboBox(Me)
        End Sub

        Public Property ToolTipController As ToolTipController
            Get
                Return _ttc
            End Get
            Set(value As ToolTipController)
                _ttc = value : value?.Attach(Me)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return If(SelectedItem, CObj(Text))
            End Get
            Set(value As Object)
                Text = CStr(value)
            End Set
        End Property

        ''' <summary>Clears the value shown.</summary>
        Public Sub Reset()
            SelectedIndex = -1
            Text = ""
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If Not Properties.IsLoading Then MyBase.OnSelectedIndexChanged(e)
        End Sub
    End Class

    Public Class TextEdit
        Inherits TextBox
        Private _ttc As ToolTipController
        Private _old As String = ""
        Public ReadOnly Property Properties As RepositoryItemTextEdit
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Event EditValueChanged As EventHandler
        ''' <summary>Raised before a new text is kept; Cancel restores the old text.</summary>
        Public Event EditValueChanging As ChangingEventHandler

        Public Sub New()
            Properties = New RepositoryItemTextEdit(Me)
        End Sub

        Public Property ToolTipController As ToolTipController
            Get
                Return _ttc
            End Get
            Set(value As ToolTipController)
                _ttc = value : value?.Attach(Me)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = CStr(value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Text = _old Then Exit Sub
            Dim c As New ChangingEventArgs(_old, Text)
            RaiseEvent EditValueChanging(Me, c)
            If c.Cancel Then
                Dim caret As Integer = Math.Max(0, SelectionStart - (Text.Length - _old.Length))
                Text = _old
                SelectionStart = caret
                Exit Sub
            End If
            _old = Text
            MyBase.OnTextChanged(e)
            If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        End Sub
    End Class

    ''' <summary>A number box; EditValueChanged and ValueChanged follow Value.</summary>
    Public Class SpinEdit
        Inherits NumericUpDown
        Private _ttc As ToolTipController
        Public ReadOnly Property Properties As RepositoryItemSpinEdit
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            ' Values past ±1,000,000,000 are clamped here even when Properties.MinValue equals
            ' MaxValue. In DevExpress, equal limits leave the value unbounded.
            Minimum = -1000000000
            Maximum = 1000000000
            Properties = New RepositoryItemSpinEdit(Me)
        End Sub

        Public Property ToolTipController As ToolTipController
            Get
                Return _ttc
            End Get
            Set(value As ToolTipController)
                _ttc = value : value?.Attach(Me)
            End Set
        End Property

        ''' <summary>A value past a limit is set to that limit.</summary>
        Public Shadows Property Value As Decimal
            Get
                Return MyBase.Value
            End Get
            Set(value As Decimal)
                MyBase.Value = Math.Max(Minimum, Math.Min(Maximum, value))
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = CDec(value)
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            If Properties.IsLoading Then Exit Sub
            MyBase.OnValueChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class

    ''' <summary>A time of day, edited as hours and minutes; Time keeps any date, such as the 1 January 0001 of #9:00 AM#.</summary>
    Public Class TimeEdit
        Inherits DateTimePicker
        Private _ttc As ToolTipController
        Private _time As Date
        Private _setting As Boolean
        Public ReadOnly Property Properties As RepositoryItemTextEdit
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Format = DateTimePickerFormat.Custom
            CustomFormat = "HH:mm"
            ShowUpDown = True
            Properties = New RepositoryItemTextEdit(Me)
        End Sub

        Public Property ToolTipController As ToolTipController
            Get
                Return _ttc
            End Get
            Set(value As ToolTipController)
                _ttc = value : value?.Attach(Me)
            End Set
        End Property

        Public Property Time As Date
            Get
                Return _time
            End Get
            Set(value As Date)
                If value = _time Then Exit Property
                _time = value
                _setting = True
                Me.Value = Date.Today.Add(value.TimeOfDay)
                _setting = False
                If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return Time
            End Get
            Set(value As Object)
                Time = CDate(value)
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            If _setting Then Exit Sub
            _time = _time.Date.Add(Value.TimeOfDay)
            If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class

    ''' <summary>A picture; EditValue is the image, or the bytes of one.</summary>
    Public Class PictureEdit
        Inherits PictureBox
        Private _ttc As ToolTipController
        Public ReadOnly Property Properties As RepositoryItemPictureEdit
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemPictureEdit(Me)
        End Sub

        Public Property ToolTipController As ToolTipController
            Get
                Return _ttc
            End Get
            Set(value As ToolTipController)
                _ttc = value : value?.Attach(Me)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return MyBase.Image
            End Get
            Set(value As Object)
                If TypeOf value Is Byte() Then value = System.Drawing.Image.FromStream(New IO.MemoryStream(CType(value, Byte())))
                MyBase.Image = CType(value, Image)
                If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Shadows Property Image As Image
            Get
                Return MyBase.Image
            End Get
            Set(value As Image)
                EditValue = value
            End Set
        End Property
    End Class

    ''' <summary>A link: shows Properties.Caption, and on a click raises OpenLink and opens EditValue unless the handler set Handled.</summary>
    Public Class HyperLinkEdit
        Inherits LinkLabel
        Private _ttc As ToolTipController
        Public ReadOnly Property Properties As RepositoryItemHyperLinkEdit
        Public Property EditValue As Object
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Event OpenLink As OpenLinkEventHandler

        Public Sub New()
            Properties = New RepositoryItemHyperLinkEdit(Me)
        End Sub

        Public Property ToolTipController As ToolTipController
            Get
                Return _ttc
            End Get
            Set(value As ToolTipController)
                _ttc = value : value?.Attach(Me)
            End Set
        End Property

        Protected Overrides Sub OnLinkClicked(e As LinkLabelLinkClickedEventArgs)
            MyBase.OnLinkClicked(e)
            Dim a As New OpenLinkEventArgs(EditValue)
            RaiseEvent OpenLink(Me, a)
            If Not a.Handled Then Process.Start(CStr(a.EditValue))
        End Sub
    End Class

    ''' <summary>Shows a colour; a click picks another in the colour dialog.</summary>
    Public Class ColorEdit
        Inherits Control
        Private _ttc As ToolTipController
        Private _color As Color = Color.Black
        Public ReadOnly Property Properties As RepositoryItemTextEdit
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
            Properties = New RepositoryItemTextEdit(Me)
        End Sub

        Public Property ToolTipController As ToolTipController
            Get
                Return _ttc
            End Get
            Set(value As ToolTipController)
                _ttc = value : value?.Attach(Me)
            End Set
        End Property

        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                If value = _color Then Exit Property
                _color = value
                Invalidate()
                If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return _color
            End Get
            Set(value As Object)
                Color = CType(value, Color)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Using d As New ColorDialog With {.Color = _color, .FullOpen = True}
                If d.ShowDialog(Me) = DialogResult.OK Then Color = d.Color
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(SystemColors.Window)
            Dim swatch As New Rectangle(2, 2, Height - 5, Height - 5)
            Using b As New SolidBrush(_color)
                e.Graphics.FillRectangle(b, swatch)
            End Using
            e.Graphics.DrawRectangle(Pens.Black, swatch)
            TextRenderer.DrawText(e.Graphics, _color.Name, Font, New Point(swatch.Right + 4, 2), SystemColors.WindowText)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub
    End Class

    Public Class HScrollBar
        Inherits System.Windows.Forms.HScrollBar
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    ''' <summary>A list of values with check boxes; Items(i).CheckState reads and sets each box.</summary>
    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize
        Private _ttc As ToolTipController
        Private _storing As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Shadows ReadOnly Property Items As CheckedListBoxItemCollection
        Public Shadows Property BorderStyle As BorderStyles
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Shadows Event ItemCheck As Controls.ItemCheckEventHandler

        Public Sub New()
            CheckOnClick = True
            Items = New CheckedListBoxItemCollection(Me)
            Painting.Follow(Me, Appearance)
        End Sub

        Public Property ToolTipController As ToolTipController
            Get
                Return _ttc
            End Get
            Set(value As ToolTipController)
                _ttc = value : value?.Attach(Me)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public ReadOnly Property ItemCount As Integer
            Get
                Return MyBase.Items.Count
            End Get
        End Property

        Public Property SortOrder As SortOrder
            Get
                Return If(Sorted, SortOrder.Ascending, SortOrder.None)
            End Get
            Set(value As SortOrder)
                Sorted = value <> SortOrder.None
            End Set
        End Property

        ''' <summary>Raises ItemCheck once the new state is stored, as DevExpress does (Windows Forms raises it before).</summary>
        Protected Overrides Sub OnItemCheck(e As System.Windows.Forms.ItemCheckEventArgs)
            If _storing Then Return
            MyBase.OnItemCheck(e)
            _storing = True
            SetItemCheckState(e.Index, e.NewValue)
            _storing = False
            RaiseEvent ItemCheck(Me, New Controls.ItemCheckEventArgs(e.Index, e.NewValue))
        End Sub
    End Class

    Public Class CheckedListBoxItem
        Friend Owner As CheckedListBox
        Private _state As CheckState
        Public Property Value As Object
        ''' <summary>
        ''' Enabled is only stored here, and the item can still be checked by a click. In
        ''' DevExpress, a disabled item cannot be checked.
        ''' </summary>
        Public Property Enabled As Boolean = True

        Public Sub New(value As Object, state As CheckState, enabled As Boolean)
            Me.Value = value
            _state = state
            Me.Enabled = enabled
        End Sub

        Public Property CheckState As CheckState
            Get
                If Owner Is Nothing Then Return _state
                Return Owner.GetItemCheckState(Owner.Items.IndexOf(Me))
            End Get
            Set(value As CheckState)
                _state = value
                If Owner IsNot Nothing Then Owner.SetItemCheckState(Owner.Items.IndexOf(Me), value)
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return CStr(Value)
        End Function
    End Class

    Public Class CheckedListBoxItemCollection
        Private ReadOnly _owner As CheckedListBox

        Friend Sub New(owner As CheckedListBox)
            _owner = owner
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As CheckedListBoxItem
            Get
                Return CType(_owner.Items(index), CheckedListBoxItem)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _owner.Items.Count
            End Get
        End Property

        Public Function Add(value As Object, state As CheckState, enabled As Boolean) As Integer
            Dim it As New CheckedListBoxItem(value, state, enabled)
            Dim i As Integer = _owner.Items.Add(it, state)
            it.Owner = _owner
            Return i
        End Function

        Public Sub Clear()
            _owner.Items.Clear()
        End Sub

        Public Sub BeginUpdate()
            _owner.BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            _owner.EndUpdate()
        End Sub
    End Class

End Namespace
