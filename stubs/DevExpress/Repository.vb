' Part of the DevExpress stand-in (see Utils.vb): the Properties objects of the editors and
' the small types that go with them.

Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum ButtonPredefines
        Glyph
        Close
        Combo
        Ellipsis
    End Enum

    Public Enum CheckStyles
        Standard
        Radio
        Style1
        Style2
        Style3
        Style4
        Style5
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum ProgressViewStyle
        Solid
        Broken
        Light
        Gradient
    End Enum

    Public Enum ProgressKind
        Horizontal
        Vertical
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
    End Enum

    Public Enum SpinStyles
        Vertical
        Horizontal
    End Enum

    Public Class EditorButton
        Public ReadOnly Property Kind As ButtonPredefines

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        ''' <summary>
        ''' Only kind is kept here; caption, width, enabled, visible, isLeft, imageAlignment and
        ''' image are ignored. DevExpress keeps these settings on the button and uses them.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean, imageAlignment As HorzAlignment, image As Image)
            Me.Kind = kind
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits CollectionBase

        Public Sub AddRange(buttons() As EditorButton)
            For Each b As EditorButton In buttons
                List.Add(b)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' The mask is only stored here, so input is neither restricted nor formatted by EditMask.
    ''' DevExpress applies the mask to the editor's text.
    ''' </summary>
    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property ShowPlaceHolders As Boolean = True
        Public Property IgnoreMaskBlank As Boolean = True
    End Class

    Public Class OpenLinkEventArgs
        Inherits EventArgs
        Public Property EditValue As Object
        Public Property Handled As Boolean

        Public Sub New(editValue As Object)
            Me.EditValue = editValue
        End Sub
    End Class

    Public Delegate Sub OpenLinkEventHandler(sender As Object, e As OpenLinkEventArgs)

    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object

        Public Sub New(oldValue As Object, newValue As Object)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub
    End Class

    ''' <summary>The items of a ComboBoxEdit: those of the list it shows.</summary>
    Public Class ComboBoxItemCollection
        Private ReadOnly _owner As ComboBox

        Public Sub New(owner As ComboBox)
            _owner = owner
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As Object
            Get
                Return _owner.Items(index)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _owner.Items.Count
            End Get
        End Property

        Public Function Add(item As Object) As Integer
            Return _owner.Items.Add(item)
        End Function

        Public Sub AddRange(items() As Object)
            _owner.Items.AddRange(items)
        End Sub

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

    Public Class ItemCheckEventArgs
        Inherits EventArgs
        Public ReadOnly Property Index As Integer
        Public ReadOnly Property State As CheckState

        Public Sub New(index As Integer, state As CheckState)
            Me.Index = index
            Me.State = state
        End Sub
    End Class

    Public Delegate Sub ItemCheckEventHandler(sender As Object, e As ItemCheckEventArgs)

    Public Delegate Sub ChangingEventHandler(sender As Object, e As ChangingEventArgs)

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings shared by every editor; its Appearance colours the editor that owns it.</summary>
    Public Class RepositoryItem
        Implements ISupportInitialize
        Protected ReadOnly Owner As Control
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property BorderStyle As BorderStyles
        Public Property AllowFocused As Boolean = True
        Public Overridable Property [ReadOnly] As Boolean

        Public Sub New(owner As Control)
            Me.Owner = owner
            Painting.Follow(owner, Appearance)
        End Sub

        ''' <summary>
        ''' BeginUpdate does nothing here, and EndUpdate only repaints the owner, so changes made in
        ''' between show at once. In DevExpress, visual updates are held back until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            Owner.Invalidate()
        End Sub

        ''' <summary>True between BeginInit and EndInit, while the designer sets the editor up: it raises no change events then.</summary>
        Public ReadOnly Property IsLoading As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _IsLoading = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _IsLoading = False
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public ReadOnly Property Mask As New MaskProperties
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        ''' <summary>
        ''' TextEditStyle is only stored here, and the text stays editable. In DevExpress,
        ''' DisableTextEditor and HideTextEditor stop typing in the editor.
        ''' </summary>
        Public Property TextEditStyle As TextEditStyles
        Public Property ValidateOnEnterKey As Boolean
        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        Public Overrides Property [ReadOnly] As Boolean
            Get
                Return MyBase.ReadOnly
            End Get
            Set(value As Boolean)
                MyBase.ReadOnly = value
                If TypeOf Owner Is TextBoxBase Then CType(Owner, TextBoxBase).ReadOnly = value
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                If TypeOf Owner Is TextBoxBase Then Return CType(Owner, TextBoxBase).MaxLength
                Return CType(Owner, ComboBox).MaxLength
            End Get
            Set(value As Integer)
                If TypeOf Owner Is TextBoxBase Then CType(Owner, TextBoxBase).MaxLength = value Else CType(Owner, ComboBox).MaxLength = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject

        Public Sub New(owner As ComboBox)
            MyBase.New(owner)
            Items = New ComboBoxItemCollection(owner)
        End Sub

        Public ReadOnly Property Items As ComboBoxItemCollection

        Public Property Sorted As Boolean
            Get
                Return CType(Owner, ComboBox).Sorted
            End Get
            Set(value As Boolean)
                CType(Owner, ComboBox).Sorted = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemTextEdit
        Private _min, _max As Decimal
        Public Property SpinStyle As SpinStyles

        Public Sub New(owner As NumericUpDown)
            MyBase.New(owner)
        End Sub

        ''' <summary>MinValue and MaxValue limit the value once the minimum is below the maximum; equal, they set no limit.</summary>
        Public Property MinValue As Decimal
            Get
                Return _min
            End Get
            Set(value As Decimal)
                _min = value : ApplyLimits()
            End Set
        End Property

        Public Property MaxValue As Decimal
            Get
                Return _max
            End Get
            Set(value As Decimal)
                _max = value : ApplyLimits()
            End Set
        End Property

        Public Property Increment As Decimal
            Get
                Return CType(Owner, NumericUpDown).Increment
            End Get
            Set(value As Decimal)
                CType(Owner, NumericUpDown).Increment = value
            End Set
        End Property

        Private Sub ApplyLimits()
            If _min >= _max Then Exit Sub
            Dim n As NumericUpDown = CType(Owner, NumericUpDown)
            n.Minimum = _min
            n.Maximum = _max
        End Sub
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemTextEdit

        Public Sub New(owner As LinkLabel)
            MyBase.New(owner)
        End Sub

        Public Property Caption As String
            Get
                Return Owner.Text
            End Get
            Set(value As String)
                Owner.Text = value
            End Set
        End Property

        Public Property LinkColor As Color
            Get
                Return CType(Owner, LinkLabel).LinkColor
            End Get
            Set(value As Color)
                CType(Owner, LinkLabel).LinkColor = value
                CType(Owner, LinkLabel).ActiveLinkColor = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Public Property CheckStyle As CheckStyles
        Public Property GlyphAlignment As HorzAlignment

        Public Sub New(owner As CheckBox)
            MyBase.New(owner)
        End Sub

        Public Property Caption As String
            Get
                Return Owner.Text
            End Get
            Set(value As String)
                Owner.Text = value
            End Set
        End Property

        ''' <summary>A read-only box keeps its state when clicked.</summary>
        Public Overrides Property [ReadOnly] As Boolean
            Get
                Return MyBase.ReadOnly
            End Get
            Set(value As Boolean)
                MyBase.ReadOnly = value
                CType(Owner, CheckBox).AutoCheck = Not value
            End Set
        End Property
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
        Private _min As Integer, _max As Integer = 100
        Private _start, _end As Color
        Private _style As ProgressViewStyle
        Private _kind As ProgressKind
        Public Property [Step] As Integer = 10
        Public Property PercentView As Boolean = True

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        Public Property Minimum As Integer
            Get
                Return _min
            End Get
            Set(value As Integer)
                _min = value : Owner.Invalidate()
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value : Owner.Invalidate()
            End Set
        End Property
        Public Property StartColor As Color
            Get
                Return _start
            End Get
            Set(value As Color)
                _start = value : Owner.Invalidate()
            End Set
        End Property
        Public Property EndColor As Color
            Get
                Return _end
            End Get
            Set(value As Color)
                _end = value : Owner.Invalidate()
            End Set
        End Property
        Public Property ProgressViewStyle As ProgressViewStyle
            Get
                Return _style
            End Get
            Set(value As ProgressViewStyle)
                _style = value : Owner.Invalidate()
            End Set
        End Property
        Public Property ProgressKind As ProgressKind
            Get
                Return _kind
            End Get
            Set(value As ProgressKind)
                _kind = value : Owner.Invalidate()
            End Set
        End Property
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        ''' <summary>
        ''' ShowMenu is only stored here, and no menu is shown. DevExpress shows a context menu on
        ''' the picture when it is True.
        ''' </summary>
        Public Property ShowMenu As Boolean = True

        Public Sub New(owner As PictureBox)
            MyBase.New(owner)
        End Sub

        Public Property SizeMode As PictureSizeMode
            Get
                Select Case CType(Owner, PictureBox).SizeMode
                    Case PictureBoxSizeMode.Zoom : Return PictureSizeMode.Zoom
                    Case PictureBoxSizeMode.StretchImage : Return PictureSizeMode.Stretch
                End Select
                Return PictureSizeMode.Clip
            End Get
            Set(value As PictureSizeMode)
                Dim modes() As PictureBoxSizeMode = {PictureBoxSizeMode.Normal, PictureBoxSizeMode.StretchImage, PictureBoxSizeMode.Zoom}
                CType(Owner, PictureBox).SizeMode = modes(value)
            End Set
        End Property
    End Class

    ''' <summary>Keeps a control's colours and font in step with an appearance.</summary>
    Friend Module Painting
        Sub Follow(c As Control, a As AppearanceObject)
            AddHandler a.Changed, Sub() Apply(c, a)
        End Sub

        Sub Apply(c As Control, a As AppearanceObject)
            Try
                If Not a.BackColor.IsEmpty Then c.BackColor = a.BackColor
            Catch ex As ArgumentException
                ' This control cannot be transparent: it keeps its colour.
            End Try
            If Not a.ForeColor.IsEmpty Then c.ForeColor = a.ForeColor
            If a.Font IsNot Nothing Then c.Font = a.Font
            c.Invalidate()
        End Sub
    End Module

End Namespace
