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


    Private AppStarting As Boolean
    Private AppClosing As Boolean
    Private ThemeChanging As Boolean

    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents HyperLinkEdit3 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Public Sub ChangeLang()
        ' Does nothing while AppStarting is set, so filling the combo during start-up neither
        ' saves a language nor reloads the texts.
        If AppStarting = True Then Exit Sub

        For xml As Integer = 1 To NbrLangues
            ' Items must read as the English name, a space, then the native name in brackets. For
            ' example, if LangListEng(2) is "German" and LangList(2) is "Deutsch", the item is
            ' "German (Deutsch)". The lists are walked from 1 to NbrLangues.
            If LangListEng(xml) & " (" & LangList(xml) & ")" = ComboBoxEdit1.SelectedItem Then
                ' DefaultLang is set before the reload calls because ThanksTo reads it.
                DefaultLang = LangListEng(xml)
                SaveSetting("WiFiSiStr", "Options", "DefaultLang", LangListEng(xml))
                DefaultLanguage = 1
                IniLanguages()
                SelLanguage()
                ThanksTo()
                ' Leaving here keeps a matched language from being overwritten by the English
                ' fallback below.
                Exit Sub
            End If
        Next

        ' Reached when no item matches, including when nothing is selected. English is then saved
        ' too, so the stored value is always a language name.
        DefaultLang = "English"
        DefaultLanguage = 1
        SaveSetting("WiFiSiStr", "Options", "DefaultLang", DefaultLang)
        IniLanguages()
        SelLanguage()
        ThanksTo()

    End Sub

    ''' <summary>
    ''' The credit is shown only for the eight languages listed here. Every other value, English
    ''' included, hides the link and shows Label6 instead.
    ''' </summary>
    Public Sub ThanksTo()
        Dim strThanksTo As String = ""

        ' DefaultLang must match the English name exactly as ChangeLang stores it.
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
            ' The link is emptied, disabled and hidden so no earlier address stays clickable.
            Label7.Text = ""
            HyperLinkEdit3.Enabled = False
            HyperLinkEdit3.Visible = False
            HyperLinkEdit3.Text = ""
            HyperLinkEdit3.ToolTip = ""
            Label6.Visible = True
        End If
    End Sub

    Private Sub frmSettings_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Errors are ignored so every later teardown step still runs.
        On Error Resume Next
        AppClosing = True
        SettingsScreenDisplayed = False

        ' The timer is stopped before it is disposed so no Tick arrives during teardown.
        Timer1.Enabled = False
        Timer1.Dispose()

        Dispose()
        Close()
    End Sub

    ' ********************************************************************************************
    ' Pre-defined or 'user defined' theme combo
    ' ********************************************************************************************
    Private Sub ComboBoxEdit2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Keeps the start-up selection from overwriting the saved theme.
        If AppStarting Then Exit Sub

        ' Index 11 is the user theme entry. SelectedTheme is set before ThemeDisplay and
        ' ThemeSelectorTip because both read it.
        SelectedTheme = ComboBoxEdit2.SelectedIndex
        SaveSetting("WiFiSiStr", "Options", "SelectedTheme", ComboBoxEdit2.SelectedIndex)

        ' Changing to User theme ?
        If SelectedTheme = "11" Then ThemeChanging = True

        ThemeDisplay()
        ThemeSelectorTip()

        ' ThemeChanging stays set only while the two calls above run.
        ThemeChanging = False

    End Sub

    ''' <summary>
    ''' Builds the theme combo tooltip. User theme details are read from the WiFiSiStr_User_Themes
    ''' settings.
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
                    ' A count of 0 means no user themes are saved.
                    ComboBoxEdit2.ToolTip = "WiFi SiStr theme selector." & vbCrLf & "WiFi SiStr User theme in use." & vbCrLf & vbCrLf & "Total user defined themes: " & strThemeCount & vbCrLf & "Selected user theme: Undefined"
                ElseIf strThemeCount > 0 Then

                    ' Load up the last used custom name
                    If GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUse", False) = True AndAlso GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUseName", "") <> "" Then
                        ' Still need to know who's the Theme Author
                        UserThemeNameTmp = GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUseName", "")

                        ' Each theme stores its author in a section named after the theme.
                        UserThemeAuthorTmp = GetSetting("WiFiSiStr_User_Themes", UserThemeNameTmp, "UserThemeAuthor", "")
                        ' The author line is left out when none is stored.
                        If UserThemeAuthorTmp = "" Then
                            ComboBoxEdit2.ToolTip = "WiFi SiStr theme selector." & vbCrLf & "WiFi SiStr User theme in use." & vbCrLf & vbCrLf & "Total user defined themes: " & strThemeCount & vbCrLf & "Selected user theme: " & UserThemeNameTmp
                        Else
                            ComboBoxEdit2.ToolTip = "WiFi SiStr theme selector." & vbCrLf & "WiFi SiStr User theme in use." & vbCrLf & vbCrLf & "Total user defined themes: " & strThemeCount & vbCrLf & "Selected user theme: " & UserThemeNameTmp & vbCrLf & "Author: " & UserThemeAuthorTmp
                        End If

                    Else
                        ' Themes exist but none is marked in use or named, so this reads the same
                        ' as having none.
                        ComboBoxEdit2.ToolTip = "WiFi SiStr theme selector." & vbCrLf & "WiFi SiStr User theme in use." & vbCrLf & vbCrLf & "Total user defined themes: " & strThemeCount & vbCrLf & "Selected user theme: Undefined"
                    End If
                End If

            Case Else
                ComboBoxEdit2.ToolTip = "WiFi SiStr theme selector." & vbCrLf & "Pre-defined theme in use." & vbCrLf & vbCrLf & "Select [WiFi SiStr User] theme to create and use yours."
        End Select

    End Sub


End Class
