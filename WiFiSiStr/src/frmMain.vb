' A small always-visible window that polls the Wi-Fi signal strength and shows it in dBm as a
' progress bar and a label, or as a tray icon when the window is hidden. The constructor restores
' position and settings from the registry, registers the Run-at-start entry and gates first use
' behind the EULA; Load then loads the icons and starts Timer2. Each Timer2 tick reads the signal
' through WFs, updates the bar or tray icon, feeds CalcAverages, writes optional logs, plays
' optional alert sounds, and re-applies any setting whose live value no longer matches its "Old"
' copy. Timers 5 and 6 fade the window out to the tray and back in, and Timers 7 and 8 make it
' opaque on hover and then fade it back to the saved opacity.
Imports System.Net
Imports System.ComponentModel

Public Class frmMain

    ''' <summary>
    ''' Set when the EULA path ran in the constructor; frmMain_Load shows the one-time message once
    ''' and clears it again.
    ''' </summary>
    Private ChFirstRun As Boolean = False
    ''' <summary>
    ''' Guard shared by Timer3 and Timer4 so only one update check runs at a time; it is cleared as
    ''' soon as ChckUpdateAtStart returns.
    ''' </summary>
    Private AutoChckUpdatesCheckingNow As Boolean = False
    ''' <summary>
    ''' Percent counter for the fade to tray: ExitEffect lowers it by one per Timer5 tick until it
    ''' reaches 1 or less, then resets it to 100.
    ''' </summary>
    Private FadeOutOpacity As Integer = 100
    ''' <summary>
    ''' Percent opacity used by the Timer8 fade that follows a hover; OpaqueonHover resets it to 100
    ''' each time the window is made opaque.
    ''' </summary>
    Private HoverFadeOpacity As Integer = 100
    ''' <summary>
    ''' Percent counter for the fade back from the tray: EnterEffect raises it by one per Timer6
    ''' tick and resets it to 0 when the target is reached.
    ''' </summary>
    Private FadeInOpacity As Integer = 0
    ''' <summary>
    ''' The signal icons are loaded in frmMain_Load from the wt*.ico files; DisplayTrayIcons puts
    ''' one on the tray icon according to the 5 dB band of the reading.
    ''' </summary>
    Private WiFiSignal_00 As Icon
    Private WiFiSignal_01 As Icon
    Private WiFiSignal_02 As Icon
    Private WiFiSignal_03 As Icon
    Private WiFiSignal_04 As Icon
    Private WiFiSignal_05 As Icon
    Private WiFiSignal_06 As Icon
    Private WiFiSignal_07 As Icon
    Private WiFiSignal_08 As Icon
    Private WiFiSignal_09 As Icon
    Private WiFiSignal_10 As Icon
    Private WiFiSignal_11 As Icon
    Private WiFiSignal_12 As Icon
    Private WiFiSignal_13 As Icon
    Private WiFiSignal_14 As Icon
    Private WiFiSignal_15 As Icon
    Private WiFiSignal_16 As Icon
    Private WiFiSignal_Off As Icon
    ''' <summary>
    ''' Rolling window for CalcAverages, holding the newest reading at index 1 and older ones above
    ''' it, up to index 60; index 0 is not read by the averaging code.
    ''' </summary>
    Private TempValAverage(60) As Double
    ''' <summary>
    ''' True from the start of a hide-to-tray until ExitEffect finishes; OpaqueonHover returns at
    ''' once while it is set, so hovering cannot undo the fade-out.
    ''' </summary>
    Private HidingToTray As Boolean = False
    ''' <summary>
    ''' Latch that allows only one log line per matching second, because Timer2 can tick several
    ''' times within the same second; it is cleared again once the seconds are no longer "00".
    ''' </summary>
    Private ExportedIsTrue As Boolean = False

    ''' <summary>
    ''' Blocks dragging and Timer2 work until frmMain_Load or Timer1 clears it, so no reading is
    ''' shown before the icons and bar range are set.
    ''' </summary>
    Private AppStarting As Boolean = True
    ''' <summary>
    ''' Declared without a type, so it holds the boxed Height read when the field is initialised,
    ''' which is before InitializeComponent runs in New.
    ''' </summary>
    Private TempHeight = Me.Height
    ''' <summary>
    ''' Mouse position inside the pressed control at mouse-down; MoveWiFi moves the window by how
    ''' far the pointer has travelled from this point.
    ''' </summary>
    Private Xs, Ys As Integer
    Private IsBeingDragged As Boolean
    Private myWebClient As New WebClient()
    Private CheckConn As New CheckInternetConnection

    ''' <summary>
    ''' Startup order matters: position, language and captions, display settings, the Run entry, the
    ''' EULA check, then the theme, Timer1 and a possible start in the tray.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

        WiFiLeft = GetSetting("WiFiSiStr", "Options", "WiFiLeft", (Screen.PrimaryScreen.WorkingArea.Width - Width) / 2)
        ' Without a saved position the window is centred in the primary working area; for example,
        ' a working area of 1040 px and a form height of 40 give Top 500.
        WiFiTop = GetSetting("WiFiSiStr", "Options", "WiFiTop", (Screen.PrimaryScreen.WorkingArea.Height - Height) / 2)
        Left = WiFiLeft
        Top = WiFiTop

        ' The language must be chosen before MAJaffichage, because that routine reads its captions
        ' from LangStrings.
        IniLanguages()
        ReDim ChoixLangue(NbrLangues + 1)
        SelLanguage()

        MAJaffichage()

        ' MainFormOpacity is a percentage and Form.Opacity a fraction, so 80 becomes 0.8.
        If UseTransparency = True Then
            Me.Opacity = MainFormOpacity / 100
        End If

        ' Each setting is read into both the live value and its Old copy, so StartToTimer2 and
        ' StartToTimer3 see no change until another screen edits the live value.
        ValVisibl = GetSetting("WiFiSiStr", "Options", "ValVisibl", True)
        ValVisiblOld = GetSetting("WiFiSiStr", "Options", "ValVisibl", True)
        DisplaySize = GetSetting("WiFiSiStr", "Options", "DisplaySize", 2)
        DisplaySizeOld = GetSetting("WiFiSiStr", "Options", "DisplaySize", 2)
        RefreshSpeed = GetSetting("WiFiSiStr", "Options", "RefreshSpeed", 2)
        RefreshSpeedOld = GetSetting("WiFiSiStr", "Options", "RefreshSpeed", 2)
        AllOnTop = GetSetting("WiFiSiStr", "Options", "AllOnTop", True)
        AllOnTopOld = GetSetting("WiFiSiStr", "Options", "AllOnTop", True)
        WShowTips = GetSetting("WiFiSiStr", "Options", "WShowTips", True)
        WShowTipsOld = GetSetting("WiFiSiStr", "Options", "WShowTips", True)

        ' Applies the values just read; each of these helpers also copies the live value into its
        ' Old copy.
        TimInterval()
        WOnTop()
        WTips()

        ' An empty setting means the Run entry has never been written, so the executable path is
        ' registered under the current user's Run key and the choice is saved as True.
        If GetSetting("WiFiSiStr", "Options", "WRunAtStart", "") = "" Then
            fnSaveRegKey(enRegRoot.HKEY_CURRENT_USER, "Software\Microsoft\Windows\CurrentVersion\Run\", "WiFiSiStr", Application.StartupPath & "\WiFi SiStr.exe")
            SaveSetting("WiFiSiStr", "Options", "WRunAtStart", True)
        Else
            ' When start-up has been turned off, the Run value is overwritten with an empty string
            ' rather than removed; when it is on, the path is written again so a moved install is
            ' picked up.
            If GetSetting("WiFiSiStr", "Options", "WRunAtStart", True) = False Then
                fnSaveRegKey(enRegRoot.HKEY_CURRENT_USER, "Software\Microsoft\Windows\CurrentVersion\Run\", "WiFiSiStr", "")
                SaveSetting("WiFiSiStr", "Options", "WRunAtStart", False)
            ElseIf GetSetting("WiFiSiStr", "Options", "WRunAtStart", True) = True Then
                fnSaveRegKey(enRegRoot.HKEY_CURRENT_USER, "Software\Microsoft\Windows\CurrentVersion\Run\", "WiFiSiStr", Application.StartupPath & "\WiFi SiStr.exe")
                SaveSetting("WiFiSiStr", "Options", "WRunAtStart", True)
            End If
        End If

        ' From here to the end of New, any failing statement is skipped and execution continues
        ' with the next one.
        On Error Resume Next
        ExtractVersion()

        ' The default "0" converts to False in the comparison below, so a missing setting counts
        ' as not accepted.
        UserAcceptEula = GetSetting("WiFiSiStr", "Options", "UserAcceptEula", "0")
        OldVersion = GetSetting("WiFiSiStr", "Options", "OldVersion", "")
        If ChMultiInstance = False Then
            PrevInstance()
        End If
        ' The EULA is shown when it has not been accepted or when the stored OldVersion differs
        ' from the running version, and in both cases the window and the tray message are forced
        ' back on.
        If UserAcceptEula = False Or OldVersion <> Application.ProductVersion Then
            MainWiFiSiStrScreenVisible = True
            SaveSetting("WiFiSiStr", "Options", "MainWiFiSiStrScreenVisible", MainWiFiSiStrScreenVisible)
            ShowTrayMessage = True
            SaveSetting("WiFiSiStr", "Options", "ShowTrayMessage", ShowTrayMessage)
            Dim EulaForm As New Eula
            ' If another instance is already running (DNAlreadyRun), End stops the process at once
            ' instead of showing a second EULA dialog.
            PrevInstanceSimple()
            If DNAlreadyRun = True Then
                End
            Else
                EulaForm.ShowDialog()
            End If
            ' The EULA dialog sets UserAcceptEula; if it is still False afterwards, the program
            ' ends before the main window ever appears.
            If UserAcceptEula = False Then
                End
            Else
                OuvrirHomepage()
            End If
            ' Makes frmMain_Load show the first-run message once.
            ChFirstRun = True
        End If

        ' User colours must be loaded before ThemeDisplay, because theme 11 reads them from
        ' UserColor.
        IniUserColors()
        ThemeDisplay()
        StyleDisplay()

        ' Timer1 is a one-shot that clears AppStarting and starts the optional update check.
        Timer1.Enabled = True

        On Error Resume Next
        ' Starting hidden keeps Timer2 off and lets StartToTray's fade put the app in the tray;
        ' ExitEffect then turns Timer2 on or off according to TrayIconAnimate.
        If MainWiFiSiStrScreenVisible = False Then
            Timer2.Enabled = False
            StartToTray()
        End If

    End Sub

    ''' <summary>
    ''' Applies the selected theme in three passes over SelectedTheme: the gradient direction, then
    ''' the panel, label and bar colours, then the tooltip colours; theme 11 takes every colour from
    ''' UserColor and its gradient modes from Align_Main0 and Align_Tips.
    ''' </summary>
    Public Sub ThemeDisplay()
        Select Case SelectedTheme
            ' Theme 11 is left alone here because the next Select sets its own gradient mode from
            ' Align_Main0.
            Case Is = "11"
            Case Else
                Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
                Me.ToolTipController1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        End Select

        Select Case SelectedTheme
            Case Is = "0" 'blue
                Me.PanelControl1.Appearance.BackColor = Color.MintCream
                Me.PanelControl1.Appearance.BackColor2 = Color.SlateGray
                Me.Label2.ForeColor = Color.Black
                Me.ProgressBarControl1.Properties.Appearance.BackColor = Color.SlateGray
                ' The bar gradient starts from the bar's own background colour just set, so the
                ' filled part blends out of the empty part.
                Me.ProgressBarControl1.Properties.StartColor = Me.ProgressBarControl1.Properties.Appearance.BackColor
                Me.ProgressBarControl1.Properties.EndColor = Color.LightCyan
            Case Is = "1"
                Me.PanelControl1.Appearance.BackColor = Color.DarkKhaki
                Me.PanelControl1.Appearance.BackColor2 = Color.Black
                Me.Label2.ForeColor = Color.Khaki
                Me.ProgressBarControl1.Properties.Appearance.BackColor = Color.Black
                Me.ProgressBarControl1.Properties.StartColor = Me.ProgressBarControl1.Properties.Appearance.BackColor
                Me.ProgressBarControl1.Properties.EndColor = Color.Khaki
            Case Is = "2"
                Me.PanelControl1.Appearance.BackColor = Color.Firebrick
                Me.PanelControl1.Appearance.BackColor2 = Color.Black
                Me.Label2.ForeColor = Color.Khaki
                Me.ProgressBarControl1.Properties.Appearance.BackColor = Color.Black
                Me.ProgressBarControl1.Properties.StartColor = Me.ProgressBarControl1.Properties.Appearance.BackColor
                Me.ProgressBarControl1.Properties.EndColor = Color.Firebrick

            Case Is = "3"
                Me.PanelControl1.Appearance.BackColor = Color.SpringGreen
                Me.PanelControl1.Appearance.BackColor2 = Color.Fuchsia
                Me.Label2.ForeColor = Color.Black
                Me.ProgressBarControl1.Properties.Appearance.BackColor = Color.Fuchsia
                Me.ProgressBarControl1.Properties.StartColor = Me.ProgressBarControl1.Properties.Appearance.BackColor
                Me.ProgressBarControl1.Properties.EndColor = Color.SpringGreen

            Case Is = "4"
                Me.PanelControl1.Appearance.BackColor = Color.DodgerBlue
                Me.PanelControl1.Appearance.BackColor2 = Color.Black
                Me.Label2.ForeColor = Color.Lavender
                Me.ProgressBarControl1.Properties.Appearance.BackColor = Color.Black
                Me.ProgressBarControl1.Properties.StartColor = Me.ProgressBarControl1.Properties.Appearance.BackColor
                Me.ProgressBarControl1.Properties.EndColor = Color.DodgerBlue

            Case Is = "5"
                Me.PanelControl1.Appearance.BackColor = Color.SaddleBrown
                Me.PanelControl1.Appearance.BackColor2 = Color.Black
                Me.Label2.ForeColor = Color.Khaki
                Me.ProgressBarControl1.Properties.Appearance.BackColor = Color.SaddleBrown
                Me.ProgressBarControl1.Properties.StartColor = Me.ProgressBarControl1.Properties.Appearance.BackColor
                Me.ProgressBarControl1.Properties.EndColor = Color.Black
            Case Is = "6"
                Me.PanelControl1.Appearance.BackColor = Color.SlateGray
                Me.PanelControl1.Appearance.BackColor2 = Color.Black
                Me.Label2.ForeColor = Color.Lavender
                Me.ProgressBarControl1.Properties.Appearance.BackColor = Color.SlateGray
                Me.ProgressBarControl1.Properties.StartColor = Me.ProgressBarControl1.Properties.Appearance.BackColor
                Me.ProgressBarControl1.Properties.EndColor = Color.Black

            Case Is = "7"
                Me.PanelControl1.Appearance.BackColor = Color.SlateGray
                Me.PanelControl1.Appearance.BackColor2 = Color.Black
                Me.Label2.ForeColor = Color.Lavender
                Me.ProgressBarControl1.Properties.Appearance.BackColor = Color.Black
                Me.ProgressBarControl1.Properties.StartColor = Me.ProgressBarControl1.Properties.Appearance.BackColor
                Me.ProgressBarControl1.Properties.EndColor = Color.LightSteelBlue

            Case Is = "8"
                Me.PanelControl1.Appearance.BackColor = Color.DarkSlateGray
                Me.PanelControl1.Appearance.BackColor2 = Color.Black
                Me.Label2.ForeColor = Color.Crimson
                Me.ProgressBarControl1.Properties.Appearance.BackColor = Color.Black
                Me.ProgressBarControl1.Properties.StartColor = Me.ProgressBarControl1.Properties.Appearance.BackColor
                Me.ProgressBarControl1.Properties.EndColor = Color.SlateGray

            Case Is = "9"
                Me.PanelControl1.Appearance.BackColor = Color.LightCyan
                Me.PanelControl1.Appearance.BackColor2 = Color.Black
                Me.Label2.ForeColor = Color.Lavender
                Me.ProgressBarControl1.Properties.Appearance.BackColor = Color.Black
                Me.ProgressBarControl1.Properties.StartColor = Me.ProgressBarControl1.Properties.Appearance.BackColor
                Me.ProgressBarControl1.Properties.EndColor = Color.LightCyan

            Case Is = "10"
                Me.PanelControl1.Appearance.BackColor = Color.Red
                Me.PanelControl1.Appearance.BackColor2 = Color.Black
                Me.Label2.ForeColor = Color.Lavender
                Me.ProgressBarControl1.Properties.Appearance.BackColor = Color.Black
                Me.ProgressBarControl1.Properties.StartColor = Me.ProgressBarControl1.Properties.Appearance.BackColor
                Me.ProgressBarControl1.Properties.EndColor = Color.Red
            Case Is = "11"
                Me.PanelControl1.Appearance.GradientMode = Align_Main0
                Me.PanelControl1.Appearance.BackColor = UserColor(1)
                Me.PanelControl1.Appearance.BackColor2 = UserColor(2)
                Me.Label2.ForeColor = UserColor(4)
                Me.ProgressBarControl1.Properties.Appearance.BackColor = UserColor(6)
                Me.ProgressBarControl1.Properties.StartColor = UserColor(7)
                Me.ProgressBarControl1.Properties.EndColor = UserColor(8)
            ' An unknown theme value falls back to the theme 0 colours and saves 0, so the tooltip
            ' pass below and every later start use theme 0.
            Case Else
                Me.PanelControl1.Appearance.BackColor = Color.MintCream
                Me.PanelControl1.Appearance.BackColor2 = Color.SlateGray
                Me.Label2.ForeColor = Color.Black
                Me.ProgressBarControl1.Properties.Appearance.BackColor = Color.SlateGray
                Me.ProgressBarControl1.Properties.StartColor = Me.ProgressBarControl1.Properties.Appearance.BackColor
                Me.ProgressBarControl1.Properties.EndColor = Color.LightCyan
                SelectedTheme = 0
                SaveSetting("WiFiSiStr", "Options", "SelectedTheme", 0)
        End Select

        Select Case SelectedTheme
            Case Is = "0" 'blue
                Me.ToolTipController1.Appearance.BackColor = Color.SlateGray
                Me.ToolTipController1.Appearance.BackColor2 = Color.Black
                Me.ToolTipController1.Appearance.BorderColor = Color.SlateGray
                Me.ToolTipController1.Appearance.ForeColor = Color.Lavender
                Me.ToolTipController1.AppearanceTitle.ForeColor = Color.LightCyan
            Case Is = "1"
                Me.ToolTipController1.Appearance.BackColor = Color.DarkKhaki
                Me.ToolTipController1.Appearance.BackColor2 = Color.Black
                Me.ToolTipController1.Appearance.BorderColor = Color.DimGray
                Me.ToolTipController1.Appearance.ForeColor = Color.Khaki
                Me.ToolTipController1.AppearanceTitle.ForeColor = Color.Black
            Case Is = "2"
                Me.ToolTipController1.Appearance.BackColor = Color.Firebrick
                Me.ToolTipController1.Appearance.BackColor2 = Color.Black
                Me.ToolTipController1.Appearance.BorderColor = Color.DimGray
                Me.ToolTipController1.Appearance.ForeColor = Color.Khaki
                Me.ToolTipController1.AppearanceTitle.ForeColor = Color.DarkKhaki
            Case Is = "3"
                Me.ToolTipController1.Appearance.BackColor = Color.Fuchsia
                Me.ToolTipController1.Appearance.BackColor2 = Color.SpringGreen
                Me.ToolTipController1.Appearance.BorderColor = Color.SlateGray
                Me.ToolTipController1.Appearance.ForeColor = Color.Black
                Me.ToolTipController1.AppearanceTitle.ForeColor = Color.Black
            Case Is = "4"
                Me.ToolTipController1.Appearance.BackColor = Color.DodgerBlue
                Me.ToolTipController1.Appearance.BackColor2 = Color.Black
                Me.ToolTipController1.Appearance.BorderColor = Color.SlateGray
                Me.ToolTipController1.Appearance.ForeColor = Color.Lavender
                Me.ToolTipController1.AppearanceTitle.ForeColor = Color.Black
            Case Is = "5"
                Me.ToolTipController1.Appearance.BackColor = Color.SaddleBrown
                Me.ToolTipController1.Appearance.BackColor2 = Color.Black
                Me.ToolTipController1.Appearance.BorderColor = Color.SaddleBrown
                Me.ToolTipController1.Appearance.ForeColor = Color.Khaki
                Me.ToolTipController1.AppearanceTitle.ForeColor = Color.DarkKhaki
            Case Is = "6"
                Me.ToolTipController1.Appearance.BackColor = Color.SlateGray
                Me.ToolTipController1.Appearance.BackColor2 = Color.Black
                Me.ToolTipController1.Appearance.BorderColor = Color.SlateGray
                Me.ToolTipController1.Appearance.ForeColor = Color.Lavender
                Me.ToolTipController1.AppearanceTitle.ForeColor = Color.LightSteelBlue
            Case Is = "7"
                Me.ToolTipController1.Appearance.BackColor = Color.Black
                Me.ToolTipController1.Appearance.BackColor2 = Color.SlateGray
                Me.ToolTipController1.Appearance.BorderColor = Color.SlateGray
                Me.ToolTipController1.Appearance.ForeColor = Color.Lavender
                Me.ToolTipController1.AppearanceTitle.ForeColor = Color.LightSteelBlue
            Case Is = "8"
                Me.ToolTipController1.Appearance.BackColor = Color.DarkSlateGray
                Me.ToolTipController1.Appearance.BackColor2 = Color.Black
                Me.ToolTipController1.Appearance.BorderColor = Color.DarkSlateGray
                Me.ToolTipController1.Appearance.ForeColor = Color.DarkOrange
                Me.ToolTipController1.AppearanceTitle.ForeColor = Color.Crimson
            Case Is = "9"
                Me.ToolTipController1.Appearance.BackColor = Color.SlateGray
                Me.ToolTipController1.Appearance.BackColor2 = Color.Black
                Me.ToolTipController1.Appearance.BorderColor = Color.Black
                Me.ToolTipController1.Appearance.ForeColor = Color.Lavender
                Me.ToolTipController1.AppearanceTitle.ForeColor = Color.LightCyan
            Case Is = "10"
                Me.ToolTipController1.Appearance.BackColor = Color.Red
                Me.ToolTipController1.Appearance.BackColor2 = Color.Black
                Me.ToolTipController1.Appearance.BorderColor = Color.Black
                Me.ToolTipController1.Appearance.ForeColor = Color.Lavender
                Me.ToolTipController1.AppearanceTitle.ForeColor = Color.Black
            Case Is = "11"
                Me.ToolTipController1.Appearance.GradientMode = Align_Tips
                Me.ToolTipController1.Appearance.BackColor = UserColor(10)
                Me.ToolTipController1.Appearance.BackColor2 = UserColor(11)
                Me.ToolTipController1.Appearance.BorderColor = UserColor(12)
                Me.ToolTipController1.Appearance.ForeColor = UserColor(14)
                Me.ToolTipController1.AppearanceTitle.ForeColor = UserColor(15)
            Case Else
                Me.ToolTipController1.Appearance.BackColor = Color.SlateGray
                Me.ToolTipController1.Appearance.BackColor2 = Color.Black
                Me.ToolTipController1.Appearance.BorderColor = Color.SlateGray
                Me.ToolTipController1.Appearance.ForeColor = Color.Lavender
                Me.ToolTipController1.AppearanceTitle.ForeColor = Color.LightCyan
        End Select

        ' Syncing the Old copy stops StartToTimer2 and StartToTimer3 from re-applying the same
        ' theme on every tick.
        SelectedThemeOld = SelectedTheme
    End Sub

    ''' <summary>
    ''' Only styles "0" (solid) and "1" (broken) change the bar; any other value leaves the current
    ''' style in place but is still copied to SelectedStyleOld, so it is not retried.
    ''' </summary>
    Public Sub StyleDisplay()

        Select Case SelectedStyle
            Case Is = "0"
                Me.ProgressBarControl1.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        End Select
        Select Case SelectedStyle
            Case Is = "1"
                Me.ProgressBarControl1.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        End Select

        SelectedStyleOld = SelectedStyle

    End Sub

    ''' <summary>
    ''' Pushes the localised captions onto the tooltips and tray menu items; it runs on every Timer2
    ''' tick through StartToTimer2, so a language change shows without a restart.
    ''' </summary>
    Public Sub MAJaffichage()
        Me.ProgressBarControl1.ToolTip = LangStrings(32)
        Me.ToolTipController1.SetToolTip(Me.Label2, LangStrings(32))
        Me.MenuItem10.Text = LangStrings(62)
        Me.MenuItem2.Text = LangStrings(65)
        Me.MenuItem3.Text = LangStrings(63)
        Me.MenuItem8.Text = LangStrings(25)
        Me.MenuItem5.Text = LangStrings(61)
        Me.MenuItem6.Text = LangStrings(64)
        Me.MenuItem11.Text = LangStrings(24)
    End Sub

    ''' <summary>
    ''' Maps RefreshSpeed to Timer2's polling period: 1 → 1000 ms, 2 → 500 ms, 3 → 100 ms; any other
    ''' value keeps the current interval.
    ''' </summary>
    Public Sub TimInterval()
        If RefreshSpeed = 1 Then
            Me.Timer2.Interval = 1000
        ElseIf RefreshSpeed = 2 Then
            Me.Timer2.Interval = 500
        ElseIf RefreshSpeed = 3 Then
            Me.Timer2.Interval = 100
        End If
        RefreshSpeedOld = RefreshSpeed
    End Sub

    ''' <summary>
    ''' Sets the window width from DisplaySize (1, 2 or 3; other values leave the width as it is)
    ''' and places the bar after the value label, or at the left edge when the label is hidden.
    ''' </summary>
    Public Sub RefreshWiFiSize()
        If ValVisibl = True Then
            Me.ProgressBarControl1.Left = 58
            If DisplaySize = 1 Then
                Width = 120
            ElseIf DisplaySize = 2 Then
                Width = 164
            ElseIf DisplaySize = 3 Then
                Width = 208
            End If
            ' With the label shown, the bar starts at 58 and is 60 px narrower than the window;
            ' size 2 gives 164 − 60 = 104 px, the same bar width as size 2 without the label (108
            ' − 4).
            Me.ProgressBarControl1.Width = Width - 60
        ElseIf ValVisibl = False Then
            Me.ProgressBarControl1.Left = 2
            If DisplaySize = 1 Then
                Width = 64
            ElseIf DisplaySize = 2 Then
                Width = 108
            ElseIf DisplaySize = 3 Then
                Width = 152
            End If
            Me.ProgressBarControl1.Width = Width - 4
        End If

        DisplaySizeOld = DisplaySize
        ValVisiblOld = ValVisibl
    End Sub

    ''' <summary>
    ''' Each of these two helpers applies its flag and then copies it into the Old copy, which marks
    ''' the change as handled.
    ''' </summary>
    Public Sub WOnTop()
        If AllOnTop = True Then
            Me.TopMost = True
        ElseIf AllOnTop = False Then
            Me.TopMost = False
        End If
        AllOnTopOld = AllOnTop
    End Sub

    Public Sub WTips()
        If WShowTips = True Then
            Me.ToolTipController1.Active = True
        ElseIf WShowTips = False Then
            Me.ToolTipController1.Active = False
        End If
        WShowTipsOld = WShowTips
    End Sub

    ''' <summary>
    ''' Every mouse move first restores hover opacity, then drags the window while the left button
    ''' is held; the same pair of handlers exists for the bar, the label and the panel so the whole
    ''' window can be dragged.
    ''' </summary>
    Private Sub me_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        OpaqueonHover()
        If IsBeingDragged = True And e.Button = MouseButtons.Left Then
            MoveWiFi(e.X, e.Y)
        End If
    End Sub

    ''' <summary>
    ''' Makes the window fully opaque while the pointer is over it, then starts Timer7, which waits
    ''' the configured delay before Timer8 fades back to the saved opacity. If hover opacity is
    ''' turned off, it instead stops both timers and restores the saved opacity.
    ''' </summary>
    Public Sub OpaqueonHover()
        If Me.HidingToTray = True Then
            Exit Sub
        End If
        ' While a hover is active UseTransparency is held False, so further mouse events return
        ' here and do not restart the delay until Timer7 reloads the setting.
        If UseTransparency = False Then
            Exit Sub
        End If

        ' The hover option is off, so the real transparency flag is re-read from the registry and
        ' the saved opacity is put back at once.
        If UseOpaqueonHover = False Then
            UseTransparency = GetSetting("WiFiSiStr", "Options", "UseTransparency", False)
            Me.Timer7.Enabled = False
            Me.Timer8.Enabled = False

            Me.HoverFadeOpacity = 100
            WifiOpacity = GetSetting("WiFiSiStr", "Options", "MainFormOpacity", MainFormOpacity) / 100
            Me.Opacity = WifiOpacity
            OpaqueonHoverActive = False
        ElseIf OpaqueonHoverActive = False AndAlso UseTransparency = False Then
            Exit Sub
        Else
            Me.Timer7.Enabled = False
            Me.Timer8.Enabled = False

            Me.HoverFadeOpacity = 100
            ' OpaqueonHoverDelay is in seconds and Interval in milliseconds, so a delay of 2
            ' becomes 2000.
            Me.Timer7.Interval = OpaqueonHoverDelay * 1000
            OpaqueonHoverActive = True
            ' Clearing UseTransparency also makes StartToTimer2 hold the window at opacity 1 on
            ' every tick until Timer7 restores the flag.
            UseTransparency = False
            ActualOpaque = WifiOpacity
            WifiOpacity = 1
            Me.Opacity = WifiOpacity
            Me.Timer7.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A right click opens the settings dialog modally; afterwards RequestToClose set by that
    ''' dialog closes the app, and Exit Sub keeps a right click from starting a drag.
    ''' </summary>
    Private Sub frmMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        If e.Button = MouseButtons.Right Then
            Dim frm As New frmSettings()
            frm.ShowDialog()
            If RequestToClose = True Then
                AskToClose()
            End If
            Exit Sub
        End If

        ' A left or middle press records the grab point; only MouseMove with the left button held
        ' actually moves the window.
        DownWiFi(e.X, e.Y)
    End Sub

    ''' <summary>
    ''' Releasing any button ends the drag, on whichever control it started.
    ''' </summary>
    Private Sub frmMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        IsBeingDragged = False
    End Sub

    Private Sub ProgressBarControl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProgressBarControl1.MouseMove
        OpaqueonHover()
        If IsBeingDragged = True And e.Button = MouseButtons.Left Then
            MoveWiFi(e.X, e.Y)
        End If
    End Sub

    Private Sub ProgressBarControl1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProgressBarControl1.MouseDown
        If e.Button = MouseButtons.Right Then
            Dim frm As New frmSettings()
            frm.ShowDialog()
            If RequestToClose = True Then
                AskToClose()
            End If
            Exit Sub
        End If
        DownWiFi(e.X, e.Y)
    End Sub

    Private Sub ProgressBarControl1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ProgressBarControl1.MouseUp
        IsBeingDragged = False
    End Sub

    Private Sub Label2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseMove
        OpaqueonHover()
        If IsBeingDragged = True And e.Button = MouseButtons.Left Then
            MoveWiFi(e.X, e.Y)
        End If
    End Sub

    Private Sub Label2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseDown
        If e.Button = MouseButtons.Right Then
            Dim frm As New frmSettings()
            frm.ShowDialog()
            If RequestToClose = True Then
                AskToClose()
            End If
            Exit Sub
        End If
        DownWiFi(e.X, e.Y)
    End Sub

    Private Sub Label2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseUp
        IsBeingDragged = False
    End Sub

    Private Sub PanelControl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelControl1.MouseMove
        OpaqueonHover()
        If IsBeingDragged = True And e.Button = MouseButtons.Left Then
            MoveWiFi(e.X, e.Y)
        End If
    End Sub

    Private Sub PanelControl1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelControl1.MouseDown
        If e.Button = MouseButtons.Right Then
            Dim frm As New frmSettings()
            frm.ShowDialog()
            If RequestToClose = True Then
                AskToClose()
            End If
            Exit Sub
        End If
        DownWiFi(e.X, e.Y)
    End Sub

    Private Sub PanelControl1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelControl1.MouseUp
        IsBeingDragged = False
    End Sub

    ''' <summary>
    ''' Moves the window by the pointer's travel since DownWiFi and snaps it to an edge of the
    ''' primary working area when it comes within DockScale px of that edge. Only the first matching
    ''' branch runs, so a move that snaps one edge leaves the other axis unchanged for that event.
    ''' </summary>
    Public Sub MoveWiFi(ByVal eX As Integer, ByVal eY As Integer)
        If AppStarting Then Exit Sub
        ' With DockScale 5, Left 20 and a pointer travel of −17, the new left would be 3, which is
        ' below 5, so the window snaps to x = 0.
        If Me.Left + (eX - Xs) < DockScale Then
            Me.Left = 0
        ElseIf Me.Top + (eY - Ys) < DockScale Then
            Me.Top = 0
        ElseIf Me.Left + (eX - Xs) + Me.Width > Screen.PrimaryScreen.WorkingArea.Width - DockScale Then
            Me.Left = Screen.PrimaryScreen.WorkingArea.Width - Width
        ElseIf Me.Top + (eY - Ys) + Me.Height > Screen.PrimaryScreen.WorkingArea.Height - DockScale Then
            Me.Top = Screen.PrimaryScreen.WorkingArea.Height - Me.Height
        Else
            Me.Left = Me.Left + (eX - Xs)
            Me.Top = Me.Top + (eY - Ys)
        End If
    End Sub

    ''' <summary>
    ''' Ignored during startup; otherwise arms dragging and stores the offset of the grab point
    ''' inside the control that was pressed.
    ''' </summary>
    Public Sub DownWiFi(ByVal eX As Integer, ByVal eY As Integer)
        If AppStarting Then Exit Sub
        IsBeingDragged = True
        Xs = eX
        Ys = eY
    End Sub

    ''' <summary>
    ''' DockScale, the snap distance in pixels, comes from the WMagnets setting and defaults to 5.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DockScale = GetSetting("WiFiSiStr", "Options", "WMagnets", 5)
        Me.RefreshWiFiSize()

        ' If MainPB_MinimalValue cannot be used as the bar minimum, −250 is used instead, which is
        ' also the position that the off states write to the bar.
        Try : Me.ProgressBarControl1.Properties.Minimum = MainPB_MinimalValue : Catch ex As Exception : Me.ProgressBarControl1.Properties.Minimum = -250 : End Try

        ' Pads the product version string to 14 characters with trailing zeros, so a 12-character
        ' version gets "00"; versions of any other length leave LocalVersionID unchanged.
        If Len(Application.ProductVersion) = 14 Then
            LocalVersionID = Application.ProductVersion
        ElseIf Len(Application.ProductVersion) = 13 Then
            LocalVersionID = Application.ProductVersion & "0"
        ElseIf Len(Application.ProductVersion) = 12 Then
            LocalVersionID = Application.ProductVersion & "00"
        End If

        If ChFirstRun = True Then
            ChFirstRun = False
            MessageBox.Show(LangStrings(2), LangStrings(3), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' Every icon file must exist under Resource\Icons next to the executable, because the Icon
        ' constructor throws on a missing file and nothing here catches it.
        Dim myPath As String = Application.StartupPath & "\Resource\Icons\"
        WiFiSignal_00 = New Icon(myPath & "wt0.ico")
        WiFiSignal_01 = New Icon(myPath & "wt1.ico")
        WiFiSignal_02 = New Icon(myPath & "wt2.ico")
        WiFiSignal_03 = New Icon(myPath & "wt3.ico")
        WiFiSignal_04 = New Icon(myPath & "wt4.ico")
        WiFiSignal_05 = New Icon(myPath & "wt5.ico")
        WiFiSignal_06 = New Icon(myPath & "wt6.ico")
        WiFiSignal_07 = New Icon(myPath & "wt7.ico")
        WiFiSignal_08 = New Icon(myPath & "wt8.ico")
        WiFiSignal_09 = New Icon(myPath & "wt9.ico")
        WiFiSignal_10 = New Icon(myPath & "wt10.ico")
        WiFiSignal_11 = New Icon(myPath & "wt11.ico")
        WiFiSignal_12 = New Icon(myPath & "wt12.ico")
        WiFiSignal_13 = New Icon(myPath & "wt13.ico")
        WiFiSignal_14 = New Icon(myPath & "wt14.ico")
        WiFiSignal_15 = New Icon(myPath & "wt15.ico")
        WiFiSignal_16 = New Icon(myPath & "wt16.ico")
        WiFiSignal_Off = New Icon(myPath & "wt_off.ico")

        ' Runs after the theme has been applied in New, so it copies the final theme colours.
        AboutColors()

        ' When starting hidden, Timer2 stays off here; ExitEffect enables it once the fade to the
        ' tray completes.
        If MainWiFiSiStrScreenVisible = True Then
            Me.Timer2.Enabled = True
        End If

        Me.AppStarting = False
    End Sub

    ''' <summary>
    ''' One-shot: fires once, clears AppStarting in case Load has not, and starts Timer3's startup
    ''' update check only when automatic checks are on.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Timer1.Enabled = False
        Me.AppStarting = False

        Me.Timer3.Enabled = AutoChckUpdates
    End Sub

    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Once the designer has set MaximumSize, Height is pinned to the value captured when the
        ' field was initialised, held to that maximum as Windows holds it (Mono does not), so width
        ' changes from RefreshWiFiSize never alter it.
        If Me.MaximumSize.Height > 0 Then Me.Height = Math.Min(TempHeight, Me.MaximumSize.Height)
    End Sub

    ''' <summary>
    ''' Main polling step, run every RefreshSpeed interval: read the signal, show it on the bar or
    ''' tray, log, average, apply changed settings and check the sound alerts.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If AppStarting Then
            Exit Sub
        End If

        'si pas de prise,on laisse l'icon x par defaut (tray icon standard)

        Dim result As Double, test

        ' A new WFs is created on each tick, so no reading state carries over between ticks here.
        Dim WFInfo As New WFs

        ' If reading the signal fails, result keeps its default of 0 and is then treated as no
        ' signal.
        On Error Resume Next
        test = WFInfo.dbl_strength
        result = WFInfo.GetSignalStrength

        Me.ProgressBarControl1.Properties.Minimum = MainPB_MinimalValue

        ' Readings below −1 dBm go to the bar; −1, 0 and anything higher count as no signal and
        ' park the bar at its minimum.
        If result < -1 Then
            Me.ProgressBarControl1.Position = result
        End If

        If result >= -1 Then
            Me.ProgressBarControl1.Position = MainPB_MinimalValue
        End If

        ' The tray icon is only updated while the window is hidden; with animation off it always
        ' shows the off icon.
        If MainWiFiSiStrScreenVisible = False And TrayIconAnimate = True Then
            If result <> 0 Then
                DisplayTrayIcons(result)
            End If
            If result = 0 Then
                Me.NotifyIcon1.Icon = WiFiSignal_Off
            End If
        ElseIf MainWiFiSiStrScreenVisible = False And TrayIconAnimate = False Then
            Me.NotifyIcon1.Icon = WiFiSignal_Off
        End If

        ' Logs the raw reading when average logging is off: delay setting 2 writes on second "00"
        ' of each minute, and setting 3 writes at mm:ss "0000" of each hour.
        If WExport_Average = False And ExportedIsTrue = False Then
            If WExport_Use = True Then
                If (WExport_Delay = 2 And Format(Now, "ss") = "00") Or (WExport_Delay = 3 And Format(Now, "mmss") = "0000") Then
                    ExportedIsTrue = True
                    ExportLogs(result, False)
                End If
            End If
        End If

        ' Re-arms the latch once the clock leaves second "00", so the next matching second can log
        ' again.
        If WExport_Average = False And Format(Now, "ss") <> "00" Then
            ExportedIsTrue = False
        End If

        ' Averaging runs before StartToTimer2 so that statistics are already updated when the
        ' display settings are re-applied.
        CalcAverages(result)

        StartToTimer2(result, test)

        ' Keeps the hourly update timer in step with the AutoChckUpdates setting.
        EnableTim()

        System.Windows.Forms.Application.DoEvents()

        ' Alert with hysteresis: the first value below SA_Limit_Low plays the low sound once,
        ' values between the two limits change nothing, and the first value at or above
        ' SA_Limit_Up afterwards clears the flag and may play the up sound. For example, with
        ' limits −80 and −70, readings −82, −75, −68 give low, nothing, up.
        If SA_Use = True Then
            Dim SA_Val As Double
            If SA_Use_Average = False Then
                SA_Val = result
            End If

            ' In average mode no alert can fire until 60 readings have filled the rolling window.
            If SA_Use_Average = True Then
                If TempVal < 60 Then
                    Exit Sub
                Else
                    SA_Val = StatValAverage
                End If
            End If

            If SA_Val < SA_Limit_Low Then
                If SA_SignalDown = False Then
                    SA_SignalDown = True
                    ' With SA_DayOnly set, a sound plays only within the SA_DayStart to SA_DayEnd
                    ' window, but SA_SignalDown still changes, so a drop at night is not announced
                    ' later.
                    If SA_DayOnly = True Then
                        ' Compared with a Date, the short-time string from Format(Now, "t") is read
                        ' back as a time of day, so the window test compares times, not text.
                        If Format(Now, "t") >= SA_DayStart And Format(Now, "t") <= SA_DayEnd Then PlayLowSound()
                    ElseIf SA_DayOnly = False Then
                        PlayLowSound()
                    End If
                End If
            ElseIf SA_Val >= SA_Limit_Up Then
                ' The up sound is only possible after a low alert has set SA_SignalDown, and
                ' SA_Use_Up decides whether it actually plays.
                If SA_SignalDown = True Then
                    SA_SignalDown = False
                    If SA_Use_Up = True Then
                        If SA_DayOnly = True Then
                            If Format(Now, "t") >= SA_DayStart And Format(Now, "t") <= SA_DayEnd Then PlayUpSound()
                        ElseIf SA_DayOnly = False Then
                            PlayUpSound()
                        End If
                    End If
                End If
            End If
        ElseIf SA_Use = False Then
            ' Turning alerts off clears the down flag, so the next drop after they are turned back
            ' on is announced again.
            SA_SignalDown = False
        End If

    End Sub

    ''' <summary>
    ''' Keeps the current reading, record high and low values, and a rolling average of the last 60
    ''' readings, with the record values and their times saved to the registry. TempVal counts
    ''' readings up to 60; at 500 ms per tick the average first appears after 30 s.
    ''' </summary>
    Public Sub CalcAverages(ByVal Rst As Double)
        Dim RstSum As Double, i As Integer
        StatValNow = Rst

        ' A stored record of 0 means no record yet, and records are only kept once 60 readings
        ' have been taken; the comparison uses the reading rounded to an integer.
        If (CInt(Rst) < StatValMin Or StatValMin = 0) And TempVal >= 60 Then
            StatValMin = Rst
            SaveSetting("WiFiSiStr", "Options", "StatValMin", StatValMin)
            SaveSetting("WiFiSiStr", "Options", "StatValMinDate", Now)
        End If
        If (CInt(Rst) > StatValMax Or StatValMax = 0) And TempVal >= 60 Then
            StatValMax = Rst
            SaveSetting("WiFiSiStr", "Options", "StatValMax", StatValMax)
            SaveSetting("WiFiSiStr", "Options", "StatValMaxDate", Now)
        End If
        ' TempVal stops at 60, which caps the window and the loop bounds within the 0 to 60 array.
        If TempVal < 60 Then
            TempVal = TempVal + 1
        End If
        RstSum = 0
        ' Shifts readings 1 to TempVal−1 up one slot, puts the new one in slot 1 and sums the
        ' window; with TempVal 3 and slots [−60, −62], a reading of −58 gives [−58, −60, −62] and
        ' a sum of −180.
        If TempVal > 1 Then
            For i = TempVal To 2 Step -1
                TempValAverage(i) = TempValAverage(i - 1)
            Next
            TempValAverage(1) = Rst
            For i = 1 To TempVal
                RstSum = RstSum + TempValAverage(i)
            Next
            ' The average is only computed once the window is full, so it always divides by 60.
            If TempVal >= 60 Then
                StatValAverage = RstSum / TempVal
                ' Average logging uses the same per-second latch and delay rules as the
                ' raw-reading export in Timer2_Tick.
                If WExport_Average = True And ExportedIsTrue = False Then
                    If WExport_Use = True Then
                        If (WExport_Delay = 2 And Format(Now, "ss") = "00") Or (WExport_Delay = 3 And Format(Now, "mmss") = "0000") Then
                            ExportedIsTrue = True
                            ExportLogs(StatValAverage, True)
                        End If
                    End If
                End If
                If WExport_Average = True And Format(Now, "ss") <> "00" Then
                    ExportedIsTrue = False
                End If
            End If
        Else
            ' On the first reading there is nothing to shift or average, so it is only stored.
            TempValAverage(1) = Rst
            Exit Sub
        End If


        ' Record average low and high follow the same rule as the raw records, with 0 meaning no
        ' record yet.
        If (StatValAverage < StatAvValMin Or StatAvValMin = 0) And TempVal >= 60 Then
            StatAvValMin = StatValAverage
            SaveSetting("WiFiSiStr", "Options", "StatAvValMin", StatAvValMin)
            SaveSetting("WiFiSiStr", "Options", "StatAvValMinDate", Now)
        End If

        If (StatValAverage > StatAvValMax Or StatAvValMax = 0) And TempVal >= 60 Then
            StatAvValMax = StatValAverage
            SaveSetting("WiFiSiStr", "Options", "StatAvValMax", StatAvValMax)
            SaveSetting("WiFiSiStr", "Options", "StatAvValMaxDate", Now)
        End If

        ' Sentinel value 1000 marks the average as not yet available while fewer than 60 readings
        ' exist.
        If TempVal < 60 Then
            StatValAverage = 1000
        End If

    End Sub

    ''' <summary>
    ''' Applies only a pending user-theme change and clears the flag that requested it.
    ''' </summary>
    Public Sub StartToTimer4()
        If UserThemeBisChanged = True Then
            ThemeDisplay()
            UserThemeBisChanged = False
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Per-tick sync: re-applies every setting whose live value differs from its Old copy, writes
    ''' the dBm label, and resets the opacity from UseTransparency and MainFormOpacity. The Test
    ''' argument is not read here.
    ''' </summary>
    Public Sub StartToTimer2(ByVal Result, ByVal Test)
        If UserThemeBisChanged = True Then
            ThemeDisplay()
            UserThemeBisChanged = False
        End If

        If SelectedTheme <> SelectedThemeOld Then
            Me.ThemeDisplay()
        End If

        If SelectedStyle <> SelectedStyleOld Then
            Me.StyleDisplay()
        End If

        ' The label shows the bar's position rather than the raw double, so the text always
        ' matches what the bar displays.
        If Result < -1 Then
            Me.Label2.Text = Me.ProgressBarControl1.Position & " dBm"
        End If
        If Result >= -1 Then
            Me.Label2.Text = "---"
        End If

        ' Both a size change and a label-visibility change go through RefreshWiFiSize, since the
        ' width depends on both.
        If DisplaySizeOld <> DisplaySize Then
            Me.RefreshWiFiSize()
        End If
        If RefreshSpeed <> RefreshSpeedOld Then
            Me.TimInterval()
        End If
        If AllOnTopOld <> AllOnTop Then
            Me.WOnTop()
        End If
        If WShowTipsOld <> WShowTips Then
            Me.WTips()
        End If
        If ValVisiblOld <> ValVisibl Then
            Me.RefreshWiFiSize()
        End If

        ' Re-applied on each tick, so a new opacity chosen in settings shows at the next poll;
        ' during a hover this holds the window at opacity 1.
        If UseTransparency = True Then
            Me.Opacity = MainFormOpacity / 100
        Else
            Me.Opacity = 1
        End If

        MAJaffichage()

        Exit Sub
    End Sub

    ''' <summary>
    ''' Same settings sync as StartToTimer2 but without touching the label or the opacity; the menu
    ''' handlers call it when Timer2 is stopped so changes still take effect.
    ''' </summary>
    Public Sub StartToTimer3()

        If UserThemeBisChanged = True Then
            ThemeDisplay()
            UserThemeBisChanged = False
        End If

        If SelectedTheme <> SelectedThemeOld Then
            Me.ThemeDisplay()
        End If

        If SelectedStyle <> SelectedStyleOld Then
            Me.StyleDisplay()
        End If

        If DisplaySizeOld <> DisplaySize Then
            Me.RefreshWiFiSize()
        End If
        If RefreshSpeed <> RefreshSpeedOld Then
            Me.TimInterval()
        End If
        If AllOnTopOld <> AllOnTop Then
            Me.WOnTop()
        End If
        If WShowTipsOld <> WShowTips Then
            Me.WTips()
        End If
        If ValVisiblOld <> ValVisibl Then
            Me.RefreshWiFiSize()
        End If

        Me.MAJaffichage()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Chooses the tray icon in 5 dB bands, from WiFiSignal_16 for −2 to −15 down to WiFiSignal_01
    ''' for −86 and weaker, and sets the tooltip text; 0, −1 and positive values show the off icon.
    ''' </summary>
    Public Sub DisplayTrayIcons(ByVal SigStrength As Double)
        On Error Resume Next
        ' The reading is converted to an Integer before choosing a band, so −57.6 becomes −58 and
        ' lands in the −60 to −56 band, icon 07.
        Dim SignalDisp As Integer = SigStrength
        Dim DispText As String

        Select Case SignalDisp
            Case 0 To -1
                Me.NotifyIcon1.Icon = WiFiSignal_Off
            Case -15 To -2
                Me.NotifyIcon1.Icon = WiFiSignal_16
            Case -20 To -16
                Me.NotifyIcon1.Icon = WiFiSignal_15
            Case -25 To -21
                Me.NotifyIcon1.Icon = WiFiSignal_14
            Case -30 To -26
                Me.NotifyIcon1.Icon = WiFiSignal_13
            Case -35 To -31
                Me.NotifyIcon1.Icon = WiFiSignal_12
            Case -40 To -36
                Me.NotifyIcon1.Icon = WiFiSignal_11
            Case -45 To -41
                Me.NotifyIcon1.Icon = WiFiSignal_10
            Case -50 To -46
                Me.NotifyIcon1.Icon = WiFiSignal_09
            Case -55 To -51
                Me.NotifyIcon1.Icon = WiFiSignal_08
            Case -60 To -56
                Me.NotifyIcon1.Icon = WiFiSignal_07
            Case -65 To -61
                Me.NotifyIcon1.Icon = WiFiSignal_06
            Case -70 To -66
                Me.NotifyIcon1.Icon = WiFiSignal_05
            Case -75 To -71
                Me.NotifyIcon1.Icon = WiFiSignal_04
            Case -80 To -76
                Me.NotifyIcon1.Icon = WiFiSignal_03
            Case -85 To -81
                Me.NotifyIcon1.Icon = WiFiSignal_02
            Case -90 To -86
                Me.NotifyIcon1.Icon = WiFiSignal_01
            Case Is < -90
                Me.NotifyIcon1.Icon = WiFiSignal_01
            Case Else
                Me.NotifyIcon1.Icon = WiFiSignal_Off
        End Select

        ' The tooltip shows the integer dBm value, or "No Signal" for −1 and above.
        If SigStrength < -1 Then
            DispText = "WiFi SiStr" & vbCrLf & "Signal Strength: " & SignalDisp & "dBm"
        ElseIf SigStrength >= -1 Then
            DispText = "WiFi SiStr" & vbCrLf & "Signal Strength: No Signal"
        End If

        Me.NotifyIcon1.Text = DispText

    End Sub


    ''' <summary>
    ''' Saves the position on every move so the constructor can restore it at the next start.
    ''' </summary>
    Private Sub frmMain_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Move
        SaveSetting("WiFiSiStr", "Options", "WiFiLeft", Me.Left)
        SaveSetting("WiFiSiStr", "Options", "WiFiTop", Me.Top)
    End Sub

    ''' <summary>
    ''' One-shot startup update check, started by Timer1 only when automatic checks are on; the
    ''' guard prevents an overlap with Timer4.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Me.Timer3.Enabled = False

        If Me.AutoChckUpdatesCheckingNow = False Then
            Me.AutoChckUpdatesCheckingNow = True

            ChckUpdateAtStart()
        End If

        Me.AutoChckUpdatesCheckingNow = False
    End Sub

    Private Sub ProgressBarControl1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgressBarControl1.EditValueChanged
    End Sub

    ''' <summary>
    ''' Hiding the tray icon before disposing keeps the icon from lingering in the notification area
    ''' after exit.
    ''' </summary>
    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        On Error Resume Next
        Me.NotifyIcon1.Visible = False
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Function with no return value; it only mirrors AutoChckUpdates onto Timer4.
    ''' </summary>
    Public Function EnableTim()
        Me.Timer4.Enabled = AutoChckUpdates
    End Function

    ''' <summary>
    ''' Hourly update check: it runs when the hour of AutoChckUpdatesLast differs from the current
    ''' hour; "hh" is a 12-hour format, so for example 09:40 against 10:00 compares "09" with "10"
    ''' and triggers.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        If AutoChckUpdates = True Then
            If Format(AutoChckUpdatesLast, "hh") <> Format(Now, "hh") And AutoChckUpdatesCheckingNow = False Then
                Me.AutoChckUpdatesCheckingNow = True
                ChckUpdateAtStart()
                Me.AutoChckUpdatesCheckingNow = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Keyboard commands: F1 opens help, Esc hides to the tray, Ctrl+A shows About, Ctrl+S opens
    ''' settings and Ctrl+X exits; the theme colours are copied first so any dialog opened here uses
    ''' the current ones.
    ''' </summary>
    Private Sub frmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        On Error Resume Next

        AboutColors()

        If e.KeyCode = Keys.F1 Then
            StartHelpFile()
        End If

        If e.KeyCode = Keys.Escape Then
            If UseTransparency = True Then
                ' When transparency is on, the fade-out starts from the current opacity, for
                ' example 80, instead of jumping to 100 first.
                FadeOutOpacity = MainFormOpacity
            End If
            Me.HidingToTray = True
            StartToTray()
        End If

        If e.KeyCode = Keys.A And e.Modifiers = Keys.Control Then
            On Error Resume Next
            Dim AboutScreenForm As New frmAbout()
            AboutScreenDisplayed = True
            AboutScreenForm.ShowDialog()
            AboutScreenForm.Dispose()
            AboutScreenDisplayed = False
        End If

        If e.KeyCode = Keys.S And e.Modifiers = Keys.Control Then
            Dim frm As New frmSettings()
            frm.ShowDialog()
            If RequestToClose = True Then
                AskToClose()
            End If
        End If

        ' End stops the process right after Close and Dispose, so no later code in this handler
        ' runs.
        If e.KeyCode = Keys.X And e.Modifiers = Keys.Control Then
            Me.NotifyIcon1.Visible = False
            Me.Close()
            Me.Dispose()
            End
        End If


    End Sub

    ''' <summary>
    ''' Starts the Timer5 fade to the tray and prepares the tray menu: the user-theme item is
    ''' enabled only for theme 11, and the animation checkbox mirrors TrayIconAnimate.
    ''' </summary>
    Public Sub StartToTray()
        Me.HidingToTray = True

        Me.Timer5.Enabled = True
        If SelectedTheme = 11 Then
            Me.MenuItem3.Enabled = True
        Else
            Me.MenuItem3.Enabled = False
        End If

        Me.MenuItem10.Checked = TrayIconAnimate
        If TrayIconAnimate = False Then
            Me.Timer2.Enabled = TrayIconAnimate
        End If

        ' With tray animation off, polling stops and all statistics and displays are reset, so the
        ' rolling average starts empty when polling resumes.
        If TrayIconAnimate = False Then
            StatValAverage = 0
            StatValNow = 0
            TempVal = 0
            Me.NotifyIcon1.Icon = WiFiSignal_Off
            Me.NotifyIcon1.Text = "WiFi SiStr" & vbCrLf & "Signal strength checking turned off"
            Me.Label2.Text = "---"
            Me.ProgressBarControl1.Position = -250
            SA_SignalDown = False
        End If

    End Sub

    ''' <summary>
    ''' Shows the tray balloon form modally, so the ExitEffect call that opens it waits until it is
    ''' closed.
    ''' </summary>
    Public Sub LaunchBalloon()
        If ShowTrayMessage = False Then
            Exit Sub
        End If
        Dim BalloonOpen As New frmBalloon()
        BalloonOpen.ShowDialog()
    End Sub

    ''' <summary>
    ''' One step of the fade to the tray per Timer5 tick, lowering opacity by 1 percent; from 100
    ''' this takes 99 ticks. At the end it hides the window, shows the tray icon, saves the hidden
    ''' state and resumes polling according to TrayIconAnimate.
    ''' </summary>
    Public Sub ExitEffect()
        On Error GoTo RTerror

        FadeOutOpacity = FadeOutOpacity - 1
        Me.Opacity = FadeOutOpacity / 100
        System.Windows.Forms.Application.DoEvents()

        ' The clean-up runs only once because Timer5 is stopped first, and HidingToTray is cleared
        ' last so hover handling stays blocked until the window is hidden.
        If FadeOutOpacity <= 1 Then
            Me.Timer5.Enabled = False
            Me.Hide()
            FadeOutOpacity = 100
            Me.NotifyIcon1.Icon = WiFiSignal_Off
            Me.NotifyIcon1.Visible = True
            MainWiFiSiStrScreenVisible = False
            SaveSetting("WiFiSiStr", "Options", "MainWiFiSiStrScreenVisible", MainWiFiSiStrScreenVisible)
            Me.Timer2.Enabled = TrayIconAnimate
            LaunchBalloon()
            Me.HidingToTray = False
        End If
        Exit Sub


' On any error the fade is skipped and the same finishing steps run at once, so the app still ends
' up in the tray.
RTerror:
        Me.Timer5.Enabled = False
        Me.Hide()
        FadeOutOpacity = 100
        Me.NotifyIcon1.Icon = WiFiSignal_Off
        Me.NotifyIcon1.Visible = True
        MainWiFiSiStrScreenVisible = False
        SaveSetting("WiFiSiStr", "Options", "MainWiFiSiStrScreenVisible", MainWiFiSiStrScreenVisible)
        Me.Timer2.Enabled = TrayIconAnimate
        LaunchBalloon()
        Me.HidingToTray = False
    End Sub

    ''' <summary>
    ''' One step of the fade-in per Timer6 tick: shows the window and raises its opacity by 1
    ''' percent until it equals MainFormOpacity (transparency on) or 100, then saves the visible
    ''' state and restarts polling.
    ''' </summary>
    Public Sub EnterEffect()
        On Error GoTo RTerror

        ' Called on every fade-in tick, which makes the window opaque when hover opacity is
        ' enabled.
        Me.OpaqueonHover()
        MainWiFiSiStrScreenVisible = True
        Me.NotifyIcon1.Visible = False
        Me.Show()
        FadeInOpacity = FadeInOpacity + 1
        Me.Opacity = FadeInOpacity / 100
        System.Windows.Forms.Application.DoEvents()

        ' The stop tests use equality, so the counter must pass through the target exactly; with
        ' MainFormOpacity 80 the start value 0.8 rounds to 1 and the fade ends after 79 ticks.
        If UseTransparency = True Then
            If FadeInOpacity = MainFormOpacity Then
                MainWiFiSiStrScreenVisible = True
                SaveSetting("WiFiSiStr", "Options", "MainWiFiSiStrScreenVisible", MainWiFiSiStrScreenVisible)
                Me.NotifyIcon1.Visible = False
                Me.Timer6.Enabled = False
                Me.Opacity = MainFormOpacity / 100
                FadeInOpacity = 0
                Me.Timer2.Enabled = True
            End If
        Else
            If FadeInOpacity = 100 Then
                MainWiFiSiStrScreenVisible = True
                SaveSetting("WiFiSiStr", "Options", "MainWiFiSiStrScreenVisible", MainWiFiSiStrScreenVisible)
                Me.NotifyIcon1.Visible = False
                Me.Timer6.Enabled = False
                Me.Opacity = 1
                FadeInOpacity = 0
                Me.Timer2.Enabled = True
            End If
        End If
        Exit Sub

' On error the fade is skipped and the window goes straight to its final opacity and the visible
' state.
RTerror:
        MainWiFiSiStrScreenVisible = True
        SaveSetting("WiFiSiStr", "Options", "MainWiFiSiStrScreenVisible", MainWiFiSiStrScreenVisible)
        Me.NotifyIcon1.Visible = False
        If UseTransparency = True Then
            Me.Opacity = MainFormOpacity / 100
        Else
            Me.Opacity = 1
        End If
        Me.Timer6.Enabled = False
        FadeInOpacity = 0
        Me.Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Timer5 and Timer6 just drive one fade step each per tick; the effect routines stop their
    ''' timer when done.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Me.ExitEffect()
    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        Me.EnterEffect()
    End Sub

    ''' <summary>
    ''' Restore from the tray menu is refused while the Settings, user-theme or About screen is
    ''' open, so those dialogs cannot be stranded behind a hidden window.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        If SettingsScreenDisplayed = True Or UserThemesDisplayed = True Or AboutScreenDisplayed = True Then Exit Sub
        On Error Resume Next
        Me.NotifyIcon1.Visible = False
        If UseTransparency = True Then
            ' The integer field receives MainFormOpacity / 100, for example 80 / 100 = 0.8 rounded
            ' to 1, so the fade-in still starts near zero.
            Me.FadeInOpacity = MainFormOpacity / 100
        End If
        Me.Timer6.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens settings from the tray; the Displayed flag set around ShowDialog blocks the other tray
    ''' commands while it is open.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        If SettingsScreenDisplayed = True Or UserThemesDisplayed = True Or AboutScreenDisplayed = True Then Exit Sub
        On Error Resume Next
        AboutandBalloonColors()
        Dim SettingsScreenForm As New frmSettings()
        SettingsScreenDisplayed = True
        SettingsScreenForm.ShowDialog()
        SettingsScreenDisplayed = False
        ' With Timer2 stopped nothing else would notice changed settings, so they are applied here
        ' directly.
        If TrayIconAnimate = False Then

            Me.StartToTimer3()
        End If
        AboutandBalloonColors()
        If RequestToClose = True Then
            AskToClose()
        End If

    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        On Error Resume Next
        StartHelpFile()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        If SettingsScreenDisplayed = True Or UserThemesDisplayed = True Or AboutScreenDisplayed = True Then Exit Sub
        On Error Resume Next
        AboutandBalloonColors()
        Dim AboutScreenForm As New frmAbout()
        AboutScreenDisplayed = True
        AboutScreenForm.ShowDialog()
        AboutScreenForm.Dispose()
        AboutScreenDisplayed = False
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        AskToClose()
    End Sub

    ''' <summary>
    ''' End terminates the process after hiding the tray icon and disposing the form; callers do not
    ''' continue after this.
    ''' </summary>
    Public Sub AskToClose()
        On Error Resume Next
        Me.NotifyIcon1.Visible = False
        Me.Close()
        Me.Dispose()
        End
    End Sub

    Private Sub NotifyIcon1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDown
    End Sub

    ''' <summary>
    ''' Hovering the tray icon refreshes the menu state before a right-click menu can open and turns
    ''' Timer2 on or off to match TrayIconAnimate.
    ''' </summary>
    Private Sub NotifyIcon1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseMove
        On Error Resume Next

        Me.OpaqueonHover()

        If SelectedTheme = 11 Then
            Me.MenuItem3.Enabled = True
        Else
            Me.MenuItem3.Enabled = False
        End If

        Me.MenuItem10.Checked = TrayIconAnimate

        Me.Timer2.Enabled = TrayIconAnimate

        If TrayIconAnimate = False Then
            Me.NotifyIcon1.Icon = WiFiSignal_Off
            Me.NotifyIcon1.Text = "WiFi SiStr" & vbCrLf & "Signal strength checking turned off"
            Me.Label2.Text = "---"
            Me.ProgressBarControl1.Position = -250
        End If

    End Sub

    ''' <summary>
    ''' Opens the user-theme editor, blocked like the other tray dialogs, and applies its changes
    ''' directly when Timer2 is stopped.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        If SettingsScreenDisplayed = True Or UserThemesDisplayed = True Or AboutScreenDisplayed = True Then Exit Sub
        On Error Resume Next
        AboutandBalloonColors()
        Dim ThemeScreenForm As New Form3()
        UserThemesDisplayed = True
        ThemeScreenForm.ShowDialog()
        UserThemesDisplayed = False
        AboutandBalloonColors()
        If TrayIconAnimate = False Then

            Me.StartToTimer3()
        End If

    End Sub

    ''' <summary>
    ''' Toggles tray animation and saves the choice; the statistics are reset either way, so the
    ''' rolling average refills from empty.
    ''' </summary>
    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        On Error Resume Next

        If TrayIconAnimate = True Then
            TrayIconAnimate = False
        ElseIf TrayIconAnimate = False Then
            TrayIconAnimate = True
        End If

        StatValAverage = 0
        StatValNow = 0
        TempVal = 0

        SaveSetting("WiFiSiStr", "Options", "TrayIconAnimate", TrayIconAnimate)

        Me.MenuItem10.Checked = TrayIconAnimate

        Me.Timer2.Enabled = TrayIconAnimate

        If TrayIconAnimate = False Then
            Me.NotifyIcon1.Icon = WiFiSignal_Off
            Me.NotifyIcon1.Text = "WiFi SiStr" & vbCrLf & "Signal strength checking turned off"
            Me.Label2.Text = "---"
            Me.ProgressBarControl1.Position = -250
        End If
    End Sub

    ''' <summary>
    ''' A left click on the tray icon starts the same fade-in as the restore menu item, under the
    ''' same open-dialog check.
    ''' </summary>
    Private Sub NotifyIcon1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseUp
        On Error Resume Next
        If SettingsScreenDisplayed = True Or UserThemesDisplayed = True Or AboutScreenDisplayed = True Then Exit Sub

        If e.Button = MouseButtons.Left Then
            On Error Resume Next
            Me.NotifyIcon1.Visible = False
            If UseTransparency = True Then
                Me.FadeInOpacity = MainFormOpacity / 100
            End If
            Me.Timer6.Enabled = True
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Copies the current panel and tooltip colours into shared variables used by other screens;
    ''' theme 11 takes its panel gradient from Align_Main3 instead of the panel.
    ''' </summary>
    Public Sub AboutColors()

        If SelectedTheme = 11 Then
            About_PC1_Gradient = Align_Main3
        End If
        If Not SelectedTheme = 11 Then
            About_PC1_Gradient = Me.PanelControl1.Appearance.GradientMode
        End If

        About_PC1_BckCol1 = Me.PanelControl1.Appearance.BackColor
        About_PC1_BckCol2 = Me.PanelControl1.Appearance.BackColor2

        TTab1 = Me.ToolTipController1.Appearance.BackColor
        TTab2 = Me.ToolTipController1.Appearance.BackColor2
        TTab3 = Me.ToolTipController1.Appearance.BorderColor
        TTab4 = Me.ToolTipController1.Appearance.ForeColor
        TTab5 = Me.ToolTipController1.AppearanceTitle.ForeColor
        TTabFont = Me.Label2.ForeColor
        TTabGradient = Me.ToolTipController1.Appearance.GradientMode
        AboutandBalloonColors()

        ' The font colour overrides for themes 7 and 8 are applied after AboutandBalloonColors has
        ' already run.
        If SelectedTheme = 7 Then
            TTabFont = Color.Lavender
        End If

        If SelectedTheme = 8 Then
            TTabFont = Color.DarkOrange
        End If

    End Sub

    ''' <summary>
    ''' Manual update check; ChkUpdatesByUser is True only while ChckUpdate runs.
    ''' </summary>
    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        AboutandBalloonColors()
        ChkUpdatesByUser = True
        ChckUpdate()
        ChkUpdatesByUser = False
    End Sub

    ''' <summary>
    ''' Runs once after the hover delay: restores the real transparency flag from the registry and
    ''' hands over to Timer8's gradual fade.
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        UseTransparency = GetSetting("WiFiSiStr", "Options", "UseTransparency", False)
        Me.Timer7.Enabled = False
        Me.Timer8.Enabled = True
    End Sub

    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        Try
            ' Timer8 lowers HoverFadeOpacity by one percent per tick, from 100 down to the saved opacity.
            ' For example, a target of 80 takes 20 ticks of nominally 10 ms each.
            Me.HoverFadeOpacity = Me.HoverFadeOpacity - 1
            WifiOpacity = Me.HoverFadeOpacity / 100
            Me.Opacity = WifiOpacity
            System.Windows.Forms.Application.DoEvents()
            ' Once the counter reaches the saved opacity, it is snapped exactly to that value and
            ' hover mode ends.
            If Me.HoverFadeOpacity <= CDbl(GetSetting("WiFiSiStr", "Options", "MainFormOpacity", MainFormOpacity)) Then
                Me.Timer8.Enabled = False
                Me.HoverFadeOpacity = CInt(GetSetting("WiFiSiStr", "Options", "MainFormOpacity", MainFormOpacity))
                WifiOpacity = CDbl(GetSetting("WiFiSiStr", "Options", "MainFormOpacity", MainFormOpacity)) / 100
                Me.Opacity = WifiOpacity
                OpaqueonHoverActive = False
            End If
        Catch ex As Exception
            ' On any error the fade ends at once at the saved opacity and hover mode is cleared.
            Me.Timer8.Enabled = False
            Me.HoverFadeOpacity = CInt(GetSetting("WiFiSiStr", "Options", "MainFormOpacity", MainFormOpacity))
            WifiOpacity = CDbl(GetSetting("WiFiSiStr", "Options", "MainFormOpacity", MainFormOpacity)) / 100
            Me.Opacity = WifiOpacity
            OpaqueonHoverActive = False
        End Try
    End Sub

    ''' <summary>
    ''' Hover events on each control restart the opaque-on-hover delay, like the mouse-move handlers
    ''' do.
    ''' </summary>
    Private Sub frmMain_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseHover
        Me.OpaqueonHover()
    End Sub
    Private Sub ProgressBarControl1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgressBarControl1.MouseHover
        Me.OpaqueonHover()
    End Sub
    Private Sub Label2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseHover
        Me.OpaqueonHover()
    End Sub
    Private Sub PanelControl1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelControl1.MouseHover
        Me.OpaqueonHover()
    End Sub

    ''' <summary>
    ''' Appends one line to a daily file named WiFiSiStr_yyyy_MM_dd.log in the folder given by
    ''' strSelPathLogs; AppendText creates the file if it does not exist.
    ''' </summary>
    Public Sub ExportLogs(ByVal CurrentSignalAverage As Double, ByVal BasedOnAverage As Boolean)
        On Error GoTo NoExport
        ' A trailing backslash is always added, so the setting holds a folder path without one.
        Dim strPath As String = GetSetting("WiFiSiStr", "Options", "strSelPathLogs", "") & "\"
        Dim strFilePath As String = strPath & "WiFiSiStr_" & Format(Now, "yyyy_MM_dd") & ".log"
        Dim MsgExp As String = CurrentSignalAverage & " dBm"
        ' If anything fails before this line, sw is still Nothing and the error handler does not
        ' close it.
        Dim sw As System.IO.StreamWriter = System.IO.File.AppendText(strFilePath)
        Log(MsgExp, sw, BasedOnAverage)
        sw.Close()
        Exit Sub
' Any failure drops this log entry quietly and closes the writer if it was opened.
NoExport:

        If sw IsNot Nothing Then sw.Close()
    End Sub

    ''' <summary>
    ''' Shared writer used by ExportLogs: writes a timestamped line labelled as a single reading or
    ''' an average, then flushes so the line is on disk before the caller closes the writer.
    ''' </summary>
    Public Shared Sub Log(ByVal logMessage As String, ByVal w As System.IO.TextWriter, ByVal BasedOnAverage As Boolean)
        On Error Resume Next
        If BasedOnAverage = False Then
            ' The "{0} " format adds a trailing space after each line, for example "[time] Signal
            ' strength: -57 dBm ".
            w.WriteLine("{0} ", "[" & Format(Now, "T") & "]" & " Signal strength: " & logMessage)
        End If
        If BasedOnAverage = True Then
            w.WriteLine("{0} ", "[" & Format(Now, "T") & "]" & " Signal average: " & logMessage)
        End If
        w.Flush()
    End Sub

End Class
