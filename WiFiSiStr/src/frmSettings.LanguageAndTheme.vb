' Runs the language and theme parts of the settings window. ChangeLang matches the language
' combo's text against the loaded language lists, saves the choice to the registry, reloads the
' language strings and refreshes the credit line through ThanksTo. The theme combo handler saves
' the chosen index as SelectedTheme, then calls ThemeDisplay and ThemeSelectorTip. ThemeDisplay
' builds a twelve-colour palette, which ThemeControls applies by walking the control tree and
' which is also copied onto both tooltip controllers. ThemeSelectorTip reads the user-theme
' registry keys to write the combo's tooltip. While AppStarting is True, ChangeLang and the theme
' handler return at once.
Imports System.IO.Path
Imports System.IO.StringReader
Imports System.IO.StringWriter
Imports System.Xml
Imports System.Xml.XPath
Imports System.IO.MemoryStream
Imports System.IO.TextWriter
Imports DevExpress.Utils
Imports System.Math


Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Starts True; while it stays True, language and theme selections are neither saved nor
    ''' applied, so combo values set during start-up do not trigger a save or repaint.
    ''' </summary>
    Private AppStarting As Boolean = True
    Private AppClosing As Boolean
    ''' <summary>
    ''' Set True by the theme combo handler only while theme "11" is being painted and its tooltip
    ''' written; it is reset to False straight afterwards.
    ''' </summary>
    Private ThemeChanging As Boolean

    ''' <summary>
    ''' Language combo; its items must read exactly "EnglishName (NativeName)", built from
    ''' LangListEng and LangList, or ChangeLang will not find a match.
    ''' </summary>
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents HyperLinkEdit3 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Theme combo; its SelectedIndex is used directly as the theme number, so item order must
    ''' follow the cases in ThemeDisplay, with index 11 as the user theme.
    ''' </summary>
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Saves the picked language and reapplies it: IniLanguages, SelLanguage and then ThanksTo,
    ''' always in that order. For example, if LangListEng(3) is "German" and LangList(3) is
    ''' "Deutsch", the item "German (Deutsch)" matches when a = 3.
    ''' </summary>
    Public Sub ChangeLang()
        If AppStarting = True Then Exit Sub

        ' Runs from 1 to NbrLangues, so entry 0 of both lists is never compared; the first entry
        ' that matches wins.
        For a As Integer = 1 To NbrLangues
            If LangListEng(a) & " (" & LangList(a) & ")" = ComboBoxEdit1.SelectedItem Then
                DefaultLang = LangListEng(a)
                SaveSetting("WiFiSiStr", "Options", "DefaultLang", LangListEng(a))
                DefaultLanguage = 1
                IniLanguages()
                SelLanguage()
                ThanksTo()
                Exit Sub
            End If
        Next

        ' Reached when no entry matches, including when nothing is selected. English is then saved
        ' and applied through the same three calls as a match.
        DefaultLang = "English"
        DefaultLanguage = 1
        SaveSetting("WiFiSiStr", "Options", "DefaultLang", DefaultLang)
        IniLanguages()
        SelLanguage()
        ThanksTo()

    End Sub

    ''' <summary>
    ''' Shows the translator credit for the current DefaultLang. For the eight named languages,
    ''' Label7 shows the credit and HyperLinkEdit3 becomes an enabled mailto link, with Label6
    ''' hidden. Any other value, English included, blanks and hides the link and shows Label6 again.
    ''' </summary>
    Public Sub ThanksTo()
        Dim strThanksTo As String = ""

        If DefaultLang = "German" Then
            strThanksTo = "Klaus Vogel"
            Label6.Visible = False
            Label7.Text = "Thanks to " & strThanksTo
            HyperLinkEdit3.Text = "mailto:klaus.vogel@mail.example"
            HyperLinkEdit3.ToolTip = "E-mail " & strThanksTo
            HyperLinkEdit3.Enabled = True
            HyperLinkEdit3.Visible = True
        ElseIf DefaultLang = "Polish" Then
            strThanksTo = "Piotr Nowicki"
            Label6.Visible = False
            Label7.Text = "Thanks to " & strThanksTo
            HyperLinkEdit3.Text = "mailto:piotr.nowicki@mail.example"
            HyperLinkEdit3.ToolTip = "E-mail " & strThanksTo
            HyperLinkEdit3.Enabled = True
            HyperLinkEdit3.Visible = True
        ElseIf DefaultLang = "Dutch" Then
            strThanksTo = "Els Janssens"
            Label6.Visible = False
            Label7.Text = "Thanks to " & strThanksTo
            HyperLinkEdit3.Text = "mailto:els.janssens@mail.example"
            HyperLinkEdit3.ToolTip = "E-mail " & strThanksTo
            HyperLinkEdit3.Enabled = True
            HyperLinkEdit3.Visible = True
        ElseIf DefaultLang = "Greek" Then
            strThanksTo = "Nikos Pappas"
            Label6.Visible = False
            Label7.Text = "Thanks to " & strThanksTo
            HyperLinkEdit3.Text = "mailto:nikos.pappas@mail.example"
            HyperLinkEdit3.ToolTip = "E-mail " & strThanksTo
            HyperLinkEdit3.Enabled = True
            HyperLinkEdit3.Visible = True
        ElseIf DefaultLang = "Italian" Then
            strThanksTo = "Marco Bianchi"
            Label6.Visible = False
            Label7.Text = "Thanks to " & strThanksTo
            HyperLinkEdit3.Text = "mailto:marco.bianchi@mail.example"
            HyperLinkEdit3.ToolTip = "E-mail " & strThanksTo
            HyperLinkEdit3.Enabled = True
            HyperLinkEdit3.Visible = True
        ElseIf DefaultLang = "Japanese" Then
            strThanksTo = "K. Tanaka"
            Label6.Visible = False
            Label7.Text = "Thanks to " & strThanksTo
            HyperLinkEdit3.Text = "mailto:k.tanaka@mail.example"
            HyperLinkEdit3.ToolTip = "E-mail " & strThanksTo
            HyperLinkEdit3.Enabled = True
            HyperLinkEdit3.Visible = True
        ElseIf DefaultLang = "Danish" Then
            strThanksTo = "Soren Holm"
            Label6.Visible = False
            Label7.Text = "Thanks to " & strThanksTo
            HyperLinkEdit3.Text = "mailto:soren.holm@mail.example"
            HyperLinkEdit3.ToolTip = "E-mail " & strThanksTo
            HyperLinkEdit3.Enabled = True
            HyperLinkEdit3.Visible = True
        ElseIf DefaultLang = "Swedish" Then
            strThanksTo = "Erik Lindqvist"
            Label6.Visible = False
            Label7.Text = "Thanks to " & strThanksTo
            HyperLinkEdit3.Text = "mailto:erik.lindqvist@mail.example"
            HyperLinkEdit3.ToolTip = "E-mail " & strThanksTo
            HyperLinkEdit3.Enabled = True
            HyperLinkEdit3.Visible = True
        Else
            Label7.Text = ""
            HyperLinkEdit3.Enabled = False
            HyperLinkEdit3.Visible = False
            HyperLinkEdit3.Text = ""
            HyperLinkEdit3.ToolTip = ""
            Label6.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Marks the window as closed for the rest of the program through SettingsScreenDisplayed, and
    ''' sets AppClosing.
    ''' </summary>
    Private Sub frmSettings_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Errors are ignored, so every later step still runs even if an earlier one fails.
        On Error Resume Next
        AppClosing = True
        SettingsScreenDisplayed = False

        ' The timer is stopped before it is disposed so that no further Tick is raised during
        ' teardown.
        Timer1.Enabled = False
        Timer1.Dispose()

        Dispose()
        Close()
    End Sub

    ' ********************************************************************************************
    ' Pre-defined or 'user defined' theme combo
    ' ********************************************************************************************
    Private Sub ComboBoxEdit2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit2.SelectedIndexChanged
        If AppStarting Then Exit Sub

        ' The index is stored as the theme and also persisted under Options/SelectedTheme, so the
        ' same theme can be read back from the registry.
        SelectedTheme = ComboBoxEdit2.SelectedIndex
        SaveSetting("WiFiSiStr", "Options", "SelectedTheme", ComboBoxEdit2.SelectedIndex)

        ' Changing to User theme ?
        If SelectedTheme = "11" Then ThemeChanging = True

        ' Repaints first, then rewrites the selector tooltip, which depends on whether
        ' SelectedTheme is the user theme.
        ThemeDisplay()
        ThemeSelectorTip()

        ThemeChanging = False

    End Sub

    ''' <summary>
    ''' Paints the window in SelectedTheme's colours, the palette of frmMain.ThemeDisplay and
    ''' AboutandBalloonColors: panel and gradient, label text, button text, bar back, start and end,
    ''' then tooltip back, gradient, border, text and title. Theme "11" takes them from UserColor and
    ''' its gradients from the Align_ settings; any other unknown value paints theme 0.
    ''' </summary>
    Public Sub ThemeDisplay()
        ' Index 0 is the panel and button back colour and 1 is their gradient partner; 2 is label
        ' and checkbox text, 3 is button text, 4 to 6 are the progress bar colours and 7 to 11 are
        ' for tooltips.
        Dim Pal() As Color
        Select Case SelectedTheme
            Case Is = "1"
                Pal = New Color() {Color.DarkKhaki, Color.Black, Color.SaddleBrown, Color.Khaki, Color.Black, Color.Black, Color.Khaki, Color.DarkKhaki, Color.Black, Color.DimGray, Color.Khaki, Color.Black}
            Case Is = "2"
                Pal = New Color() {Color.Firebrick, Color.Black, Color.Khaki, Color.Khaki, Color.Black, Color.Black, Color.Firebrick, Color.Firebrick, Color.Black, Color.DimGray, Color.Khaki, Color.DarkKhaki}
            Case Is = "3"
                Pal = New Color() {Color.SpringGreen, Color.Fuchsia, Color.Crimson, Color.Black, Color.Fuchsia, Color.Fuchsia, Color.SpringGreen, Color.Fuchsia, Color.SpringGreen, Color.SlateGray, Color.Black, Color.Black}
            Case Is = "4"
                Pal = New Color() {Color.DodgerBlue, Color.Black, Color.Black, Color.Lavender, Color.Black, Color.Black, Color.DodgerBlue, Color.DodgerBlue, Color.Black, Color.SlateGray, Color.Lavender, Color.Black}
            Case Is = "5"
                Pal = New Color() {Color.SaddleBrown, Color.Black, Color.DarkKhaki, Color.Khaki, Color.SaddleBrown, Color.SaddleBrown, Color.Black, Color.SaddleBrown, Color.Black, Color.SaddleBrown, Color.Khaki, Color.DarkKhaki}
            Case Is = "6"
                Pal = New Color() {Color.SlateGray, Color.Black, Color.LightSteelBlue, Color.Lavender, Color.SlateGray, Color.SlateGray, Color.Black, Color.SlateGray, Color.Black, Color.SlateGray, Color.Lavender, Color.LightSteelBlue}
            Case Is = "7"
                Pal = New Color() {Color.SlateGray, Color.Black, Color.LightSteelBlue, Color.Lavender, Color.Black, Color.Black, Color.LightSteelBlue, Color.Black, Color.SlateGray, Color.SlateGray, Color.Lavender, Color.LightSteelBlue}
            Case Is = "8"
                Pal = New Color() {Color.DarkSlateGray, Color.Black, Color.Crimson, Color.Crimson, Color.Black, Color.Black, Color.SlateGray, Color.DarkSlateGray, Color.Black, Color.DarkSlateGray, Color.DarkOrange, Color.Crimson}
            Case Is = "9"
                Pal = New Color() {Color.LightCyan, Color.Black, Color.Black, Color.Lavender, Color.Black, Color.Black, Color.LightCyan, Color.SlateGray, Color.Black, Color.Black, Color.Lavender, Color.LightCyan}
            Case Is = "10"
                Pal = New Color() {Color.Red, Color.Black, Color.Black, Color.Lavender, Color.Black, Color.Black, Color.Red, Color.Red, Color.Black, Color.Black, Color.Lavender, Color.Black}
            Case Is = "11"
                ' Takes UserColor slots 1 to 4, 6 to 8, 10 to 12, 14 and 15 in palette order;
                ' slots 0, 5, 9 and 13 are not used by this window.
                Pal = New Color() {UserColor(1), UserColor(2), UserColor(3), UserColor(4), UserColor(6), UserColor(7), UserColor(8), UserColor(10), UserColor(11), UserColor(12), UserColor(14), UserColor(15)}
            Case Else
                Pal = New Color() {Color.MintCream, Color.SlateGray, Color.Black, Color.Black, Color.SlateGray, Color.SlateGray, Color.LightCyan, Color.SlateGray, Color.Black, Color.SlateGray, Color.Lavender, Color.LightCyan}
        End Select

        ' Passing True marks the form's direct children as main panels, so only they get
        ' Align_Main0; all nested panels get Align_Sub1.
        ThemeControls(Me.Controls, Pal, True)

        ' Both tooltip controllers receive identical colours, and every theme except "11" uses
        ' gradient mode 1.
        For Each Tip As DevExpress.Utils.ToolTipController In New DevExpress.Utils.ToolTipController() {ToolTipController1, ToolTipController2}
            Tip.Appearance.GradientMode = IIf(SelectedTheme = "11", Align_Tips, 1)
            Tip.Appearance.BackColor = Pal(7)
            Tip.Appearance.BackColor2 = Pal(8)
            Tip.Appearance.BorderColor = Pal(9)
            Tip.Appearance.ForeColor = Pal(10)
            Tip.AppearanceTitle.ForeColor = Pal(11)
        Next
    End Sub

    ''' <summary>
    ''' Colours the panels, buttons, labels, boxes and bars under Items; the window's own panels take
    ''' Align_Main0 as their gradient in theme "11", the panels inside them Align_Sub1.
    ''' </summary>
    Private Sub ThemeControls(ByVal Items As Control.ControlCollection, ByVal Pal() As Color, ByVal Main As Boolean)
        ' Every control is recursed into, whether or not its type matched. For example, a panel on
        ' the form gets Align_Main0, a panel inside it gets Align_Sub1, and a panel inside a
        ' non-panel top-level control also gets Align_Sub1, because Main is False on every
        ' recursive call.
        For Each Item As Control In Items
            If TypeOf Item Is DevExpress.XtraEditors.PanelControl Then
                CType(Item, DevExpress.XtraEditors.PanelControl).Appearance.GradientMode = IIf(SelectedTheme = "11", IIf(Main, Align_Main0, Align_Sub1), 1)
                CType(Item, DevExpress.XtraEditors.PanelControl).Appearance.BackColor = Pal(0)
                CType(Item, DevExpress.XtraEditors.PanelControl).Appearance.BackColor2 = Pal(1)
            ElseIf TypeOf Item Is DevExpress.XtraEditors.SimpleButton Then
                CType(Item, DevExpress.XtraEditors.SimpleButton).Appearance.GradientMode = IIf(SelectedTheme = "11", Align_Buttons, 1)
                CType(Item, DevExpress.XtraEditors.SimpleButton).Appearance.BackColor = Pal(0)
                CType(Item, DevExpress.XtraEditors.SimpleButton).Appearance.BackColor2 = Pal(1)
                ' Button text uses Pal(3), unlike labels and checkboxes, which use Pal(2), so
                ' button faces can contrast with their gradient.
                Item.ForeColor = Pal(3)
            ElseIf TypeOf Item Is Label Or TypeOf Item Is DevExpress.XtraEditors.CheckEdit Then
                Item.ForeColor = Pal(2)
            ElseIf TypeOf Item Is DevExpress.XtraEditors.ProgressBarControl Then
                ' Progress bars keep their own back, start and end colours from Pal(4) to Pal(6)
                ' rather than the panel colours.
                CType(Item, DevExpress.XtraEditors.ProgressBarControl).Properties.Appearance.BackColor = Pal(4)
                CType(Item, DevExpress.XtraEditors.ProgressBarControl).Properties.StartColor = Pal(5)
                CType(Item, DevExpress.XtraEditors.ProgressBarControl).Properties.EndColor = Pal(6)
            End If
            ThemeControls(Item.Controls, Pal, False)
        Next
    End Sub

    ''' <summary>
    ''' Writes the theme combo's tooltip. Only theme 11 reads the WiFiSiStr_User_Themes registry
    ''' keys; every other theme gets a fixed text.
    ''' </summary>
    Public Sub ThemeSelectorTip()
        Dim strThemeCount As Object
        Dim UserThemeAuthorTmp As Object
        Dim UserThemeNameTmp As Object

        Select Case SelectedTheme
            Case 11
                ' The default theme is WiFi SiStr User theme then get all the user defined theme names from registry
                strThemeCount = GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemesTotal", 0)

                ' Does no longer exist, maybe a new OS install has happened ?
                If strThemeCount = 0 Then
                    ' A stored total of 0, which is also the default when the key is missing,
                    ' shows the selected user theme as Undefined.
                    ComboBoxEdit2.ToolTip = "WiFi SiStr theme selector." & vbCrLf & "WiFi SiStr User theme in use." & vbCrLf & vbCrLf & "Total user defined themes: " & strThemeCount & vbCrLf & "Selected user theme: Undefined"
                ElseIf strThemeCount > 0 Then

                    ' Load up the last used custom name
                    If GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUse", False) = True AndAlso GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUseName", "") <> "" Then
                        ' Still need to know who's the Theme Author
                        UserThemeNameTmp = GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUseName", "")

                        ' The author is stored under a section named after the theme itself, so
                        ' renaming a theme without moving that section loses its author line.
                        UserThemeAuthorTmp = GetSetting("WiFiSiStr_User_Themes", UserThemeNameTmp, "UserThemeAuthor", "")
                        ' An empty author leaves out the Author line instead of printing an empty
                        ' value.
                        If UserThemeAuthorTmp = "" Then
                            ComboBoxEdit2.ToolTip = "WiFi SiStr theme selector." & vbCrLf & "WiFi SiStr User theme in use." & vbCrLf & vbCrLf & "Total user defined themes: " & strThemeCount & vbCrLf & "Selected user theme: " & UserThemeNameTmp
                        Else
                            ComboBoxEdit2.ToolTip = "WiFi SiStr theme selector." & vbCrLf & "WiFi SiStr User theme in use." & vbCrLf & vbCrLf & "Total user defined themes: " & strThemeCount & vbCrLf & "Selected user theme: " & UserThemeNameTmp & vbCrLf & "Author: " & UserThemeAuthorTmp
                        End If

                    Else
                        ComboBoxEdit2.ToolTip = "WiFi SiStr theme selector." & vbCrLf & "WiFi SiStr User theme in use." & vbCrLf & vbCrLf & "Total user defined themes: " & strThemeCount & vbCrLf & "Selected user theme: Undefined"
                    End If
                End If

            Case Else
                ComboBoxEdit2.ToolTip = "WiFi SiStr theme selector." & vbCrLf & "Pre-defined theme in use." & vbCrLf & vbCrLf & "Select [WiFi SiStr User] theme to create and use yours."
        End Select

    End Sub


End Class
