' Stand-in for the DevExpress WinForms library, which no package registry serves.
' It holds only the types and members that WiFi SiStr's forms use, built on the
' System.Windows.Forms controls: appearances, look and feel, tooltips (this file),
' the editors (Editors.vb) and their Properties objects (Repository.vb).

Namespace DevExpress.Utils

    ''' <summary>
    ''' Enums and option classes carry values for the forms to set, and AppearanceObject holds
    ''' colours and a font, raising Changed on every property set. ToolTipController wraps an
    ''' owner-drawn WinForms ToolTip. On Popup it finds the control's title and text, either from
    ''' those given by SetTitle and SetToolTip or, by late binding, from the control's own
    ''' ToolTipTitle and ToolTip. It cancels the popup when there is no text; otherwise it sizes the
    ''' tip from both strings measured in the appearance fonts. Draw then paints the background, the
    ''' border, the bold title and the text below it.
    ''' </summary>
    Public Enum ToolTipIconType
        None
        Information
        Warning
        [Error]
        Question
        Hand
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
    End Class

    ''' <summary>Colours and font of a control or of a part of it; Changed tells the owner to repaint.</summary>
    Public Class AppearanceObject
        Private _back, _back2, _fore, _border As Color
        Private _font As Font
        Private _mode As LinearGradientMode
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Event Changed As EventHandler

        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value : OnChanged()
            End Set
        End Property
        Public Property BackColor2 As Color
            Get
                Return _back2
            End Get
            Set(value As Color)
                _back2 = value : OnChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value : OnChanged()
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return _border
            End Get
            Set(value As Color)
                _border = value : OnChanged()
            End Set
        End Property
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value : OnChanged()
            End Set
        End Property
        Public Property GradientMode As LinearGradientMode
            Get
                Return _mode
            End Get
            Set(value As LinearGradientMode)
                _mode = value : OnChanged()
            End Set
        End Property

        Private Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Fills r with BackColor, or with BackColor to BackColor2 in GradientMode when BackColor2 is set.</summary>
        Public Sub FillBackground(g As Graphics, r As Rectangle, fallback As Color)
            If r.Width <= 0 OrElse r.Height <= 0 Then Exit Sub
            Dim c1 As Color = If(_back.IsEmpty, fallback, _back)
            If _back2.IsEmpty Then
                Using b As New SolidBrush(c1)
                    g.FillRectangle(b, r)
                End Using
            Else
                Using b As New LinearGradientBrush(r, c1, _back2, _mode)
                    g.FillRectangle(b, r)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>Shows the tooltip and title of each control that names this controller, while Active.</summary>
    Public Class ToolTipController
        Inherits Component

        Private ReadOnly _tip As New ToolTip With {.OwnerDraw = True, .ShowAlways = True}
        Private ReadOnly _titles As New Hashtable
        Private ReadOnly _texts As New Hashtable
        Private Const Pad As Integer = 4
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceTitle As New AppearanceObject

        Public Sub New()
            AddHandler _tip.Popup, AddressOf OnPopup
            AddHandler _tip.Draw, AddressOf OnDraw
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            container.Add(Me)
        End Sub

        Public Property Active As Boolean
            Get
                Return _tip.Active
            End Get
            Set(value As Boolean)
                _tip.Active = value
            End Set
        End Property

        Public Property AutoPopDelay As Integer
            Get
                Return _tip.AutoPopDelay
            End Get
            Set(value As Integer)
                _tip.AutoPopDelay = value
            End Set
        End Property

        ''' <summary>Shows the ToolTip and ToolTipTitle that an editor holds at the time it shows.</summary>
        Public Sub Attach(control As Control)
            If Not _texts.Contains(control) Then _tip.SetToolTip(control, "-")
        End Sub

        Public Sub SetToolTip(control As Control, text As String)
            _texts(control) = text
            _tip.SetToolTip(control, text)
        End Sub

        Private Function TextOf(control As Control) As String
            If _texts.Contains(control) Then Return CStr(_texts(control))
            Dim editor As Object = control
            Return CStr(editor.ToolTip)
        End Function

        Private Function TitleOf(control As Control) As String
            If _titles.Contains(control) Then Return CStr(_titles(control))
            Dim editor As Object = control
            Return CStr(If(_texts.Contains(control), "", editor.ToolTipTitle))
        End Function

        Public Sub SetTitle(control As Control, title As String)
            _titles(control) = title
        End Sub

        ''' <summary>
        ''' The icon type is ignored in this stub, so no icon is drawn, unlike DevExpress, where the
        ''' chosen icon appears in the tooltip.
        ''' </summary>
        Public Sub SetToolTipIconType(control As Control, type As ToolTipIconType)
        End Sub

        Private Function FontOf(a As AppearanceObject, style As FontStyle) As Font
            Return New Font(If(a.Font, Control.DefaultFont), style)
        End Function

        Private Sub OnPopup(sender As Object, e As PopupEventArgs)
            Dim title As String = TitleOf(e.AssociatedControl)
            Dim text As String = TextOf(e.AssociatedControl)
            If text = "" Then
                e.Cancel = True
                Exit Sub
            End If
            Dim t As Size = TextRenderer.MeasureText(If(title, ""), FontOf(AppearanceTitle, FontStyle.Bold))
            Dim s As Size = TextRenderer.MeasureText(text, FontOf(Appearance, FontStyle.Regular))
            e.ToolTipSize = New Size(Math.Max(t.Width, s.Width) + 2 * Pad, t.Height + s.Height + 2 * Pad)
        End Sub

        Private Sub OnDraw(sender As Object, e As DrawToolTipEventArgs)
            Appearance.FillBackground(e.Graphics, e.Bounds, SystemColors.Info)
            Using p As New Pen(If(Appearance.BorderColor.IsEmpty, Color.Black, Appearance.BorderColor))
                e.Graphics.DrawRectangle(p, 0, 0, e.Bounds.Width - 1, e.Bounds.Height - 1)
            End Using
            Dim title As String = TitleOf(e.AssociatedControl)
            Dim tf As Font = FontOf(AppearanceTitle, FontStyle.Bold)
            Dim y As Integer = Pad
            If title <> "" Then
                TextRenderer.DrawText(e.Graphics, title, tf, New Point(Pad, y), If(AppearanceTitle.ForeColor.IsEmpty, Color.Black, AppearanceTitle.ForeColor))
            End If
            y += TextRenderer.MeasureText(If(title, ""), tf).Height
            TextRenderer.DrawText(e.Graphics, TextOf(e.AssociatedControl), FontOf(Appearance, FontStyle.Regular), New Point(Pad, y), If(Appearance.ForeColor.IsEmpty, Color.Black, Appearance.ForeColor))
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        Skin
    End Enum

    Public Class UserLookAndFeel
        Public Property Style As LookAndFeelStyle
        Public Property SkinName As String = ""
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
    End Class

End Namespace
