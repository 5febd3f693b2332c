' Handles part of the settings form: the style combo, the opacity scroll bar and spin box, the
' transparency and slider check boxes, the update-check box, the advanced-panel button, and the
' help and About shortcuts. Most handlers return early while AppStarting is set and store the new
' value with SaveSetting under "WiFiSiStr", section "Options", so the saved settings follow the
' controls. Timer1 calls AffStats on every tick, which turns the shared signal values (current,
' average, min and max) into labels, progress bars and tooltips. Shared flags such as
' UserThemesDisplayed, AboutScreenDisplayed and AppClosing keep handlers quiet while a modal
' dialog is open or the form is closing.
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.IO.File
Imports System.IO.Directory
Imports System.IO.Path
Imports System.Diagnostics.FileVersionInfo

Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by the slider check box and used to show or hide HScrollBar1.
    ''' </summary>
    Private UseSlider As Boolean
    ''' <summary>
    ''' Read right after each CheckSoundTime call; when it is True, the button handlers here stop
    ''' before doing anything.
    ''' </summary>
    Private WrongSoundTime As Boolean
    ''' <summary>
    ''' Chooses what the worst and best bars in AffStats show: False shows the raw extremes, True
    ''' shows the extremes of the averages.
    ''' </summary>
    Private DispAveragesStats As Boolean

    Friend WithEvents ComboBoxEdit3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CheckEdit15 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Kept in step with SpinEdit1; each control's change handler writes its value into the other.
    ''' </summary>
    Friend WithEvents HScrollBar1 As DevExpress.XtraEditors.HScrollBar
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton

    Private Sub ComboBoxEdit3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxEdit3.SelectedIndexChanged

        'Exit if the program is starting
        If AppStarting Then Exit Sub
        'Exit if the Language is being changed
        If LanguageIsChanging Then Exit Sub

        On Error Resume Next
        ' The index is stored both in the shared SelectedStyle and in the saved settings, so the
        ' choice is kept after a restart.
        SelectedStyle = ComboBoxEdit3.SelectedIndex
        SaveSetting("WiFiSiStr", "Options", "SelectedStyle", ComboBoxEdit3.SelectedIndex)

        'Exit if User Themes are displayed
        If UserThemesDisplayed Then Exit Sub

        'Check if presently on User Theme in use
        If CDbl(SelectedTheme) = 11 And ThemeChanging = False Then

            'Check if User Theme is activated
            ' A missing key gives the default False, stored as the text "False", which CBool reads
            ' back as False.
            Dim ActivatedUserTheme As Boolean = CBool(GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUse", False))
            'Proceed if yes
            If ActivatedUserTheme Then

                'Read the UserThemeInUseName Registry Key
                Dim UserThemeInUse As String = GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUseName", "")
                ' An empty name means no user theme is recorded, so there is nothing to clear.
                If UserThemeInUse <> "" Then
                    ' Include_User_Style is read from the section named after the active user
                    ' theme; a missing key gives False.
                    Dim IncludeUserStyle As Boolean = CBool(GetSetting("WiFiSiStr_User_Themes", UserThemeInUse, "Include_User_Style", False))
                    If IncludeUserStyle Then
                        ' When the active user theme carries its own style, picking another style
                        ' here marks the user theme as no longer in use and blanks its saved name.
                        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUse", False)
                        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUseName", "")
                    End If
                End If
            End If
        End If

        'Set the ThemeChanging private variable to true if theme is 11st theme in series
        If SelectedTheme = "11" Then ThemeChanging = True

        ' ThemeDisplay runs with ThemeChanging True when theme 11 is selected, so a nested call to
        ' this handler during ThemeDisplay skips the user-theme check above.
        ThemeDisplay()

        ' Cleared after the redraw so the next style change checks the user theme again.
        ThemeChanging = False

    End Sub

    'Time the Time
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        ' The "T" format gives the current time in the long time pattern, so the clock label
        ' updates on every tick.
        Label11.Text = Format(Now, "T")
        ' UserThemeChanged is a one-shot request: the theme is redrawn once and the flag is
        ' cleared.
        If UserThemeChanged = True Then
            ThemeDisplay()
            UserThemeChanged = False
        End If

        ' Because AffStats runs on every tick, each tick moves the "Calculating average" dashes
        ' one step forward.
        AffStats()
    End Sub

    ''' <summary>
    ''' Draws the signal statistics from the shared values StatValNow, StatValAverage, StatValMin,
    ''' StatValMax, StatAvValMin and StatAvValMax, where 0 means no data, and writes a spoken-style
    ''' rating into Label32 and its tooltip.
    ''' </summary>
    Public Sub AffStats()

        ' The dates of the four recorded extremes are read as text and placed under the worst and
        ' best tooltips; a missing key falls back to the current time.
        Dim St1 As String = GetSetting("WiFiSiStr", "Options", "StatValMinDate", Now)
        Dim St2 As String = GetSetting("WiFiSiStr", "Options", "StatValMaxDate", Now)
        Dim St3 As String = GetSetting("WiFiSiStr", "Options", "StatAvValMinDate", Now)
        Dim St4 As String = GetSetting("WiFiSiStr", "Options", "StatAvValMaxDate", Now)

        Dim ToolTipText1 As String = ""
        Dim ToolTipText2 As String = ""
        Dim ToolTipText3 As String = ""
        Dim ToolTipText4 As String = ""
        Dim ToolTipText5 As String = ""
        Dim ToolTipText6 As String = ""

        On Error Resume Next

        ' A reading of 0 means no measurement, so the label, the bar and the tooltip are only
        ' filled from real values.
        If StatValNow <> 0 Then 'Only if current signal strength is different from zero, display it
            Label31.Text = StatValNow
        End If
        If StatValNow <> 0 Then 'Only if current signal strength is different from zero, display it
            ProgressBarControl5.Position = StatValNow
        End If

        If StatValNow <> 0 Then 'Only if current signal strength is different from zero, display it
            ProgressBarControl5.ToolTip = vbCrLf & "Current Signal Strength... " & StatValNow & " dBm " & vbCrLf & "Click to display Signal strength min and max..."
            ToolTipText5 = "Current Signal Strength... " & StatValNow & " dBm "
        End If

        If StatValNow = 0 Then
            Label31.Text = "---"
        End If
        If StatValNow = 0 Then
            ' Every bar with no data is set to the same position, -250.
            ProgressBarControl5.Position = -250
        End If
        If StatValNow = 0 Then
            ProgressBarControl5.ToolTip = vbCrLf & "No data available" & vbCrLf & "Click to display Signal strength min and max..."
            ToolTipText5 = vbCrLf & "No Current Signal Strength"
        End If

        Dim InfoText2 As String = ""

        ' The current value is rated in dBm bands, for example -72 falls in -79 To -70 and gives
        ' "acceptable". A value of 0 gives "not available", and any positive value reaches Case
        ' Else and gives "Undefined". Both of these set a one-line text and jump past the
        ' multi-line text below.
        Select Case StatValNow

            Case Is <= -95 : InfoText2 = "very bad"
            Case -94 To -90 : InfoText2 = "bad"
            Case -89 To -85 : InfoText2 = "very poor"
            Case -84 To -80 : InfoText2 = "poor"
            Case -79 To -70 : InfoText2 = "acceptable"
            Case -69 To -60 : InfoText2 = "good"
            Case -59 To -50 : InfoText2 = "very good"
            Case -49 To -40 : InfoText2 = "excellent"
            Case -39 To -25 : InfoText2 = "perfect"
            Case -24 To -1 : InfoText2 = "more than perfect"
            Case Is = 0 : InfoText2 = "not available" : ToolTipText1 = _
                "Current signal strength is " & InfoText2 : GoTo Nxt1
            Case Else : InfoText2 = "Undefined" : ToolTipText1 = _
                "Current signal strength is " & InfoText2 : GoTo Nxt1

        End Select

        ' For example -65 gives "Current signal strength is", then "good", a blank line, and "-65
        ' dBm".
        ToolTipText1 = "Current signal strength is " & vbCrLf & InfoText2 & vbCrLf & vbCrLf & StatValNow & " dBm "
Nxt1:

        ' StatValAverage uses two markers: 0 for no data and 1000 while the average is still being
        ' calculated. Only other values are shown as numbers.
        If StatValAverage <> 0 And StatValAverage <> 1000 Then 'Only if current signal strength average is different from zero, display it
            Label24.Text = StatValAverage
        End If
        If StatValAverage <> 0 And StatValAverage <> 1000 Then 'Only if current signal strength average is different from zero, display it
            ProgressBarControl2.Position = StatValAverage
        End If

        If StatValAverage = 0 Then
            Label24.Text = "---"
        End If
        If StatValAverage = 0 Then
            ProgressBarControl2.Position = -250
        End If
        If StatValAverage = 0 Then
            ProgressBarControl2.ToolTip = vbCrLf & "No data available" & vbCrLf & "Click to display min and max Signal strength averages..."
        End If
        If StatValAverage = 0 Then
            ToolTipText6 = vbCrLf & "No data available"
        End If

        'Add a "pending" like effect
        If StatValAverage = 1000 And Label24.Text = "---" Then
            Label24.Text = "-"
            ToolTipText2 = vbCrLf & vbCrLf & "Calculating average" & vbCrLf & vbCrLf & vbCrLf & "-"
        ElseIf StatValAverage = 1000 And Label24.Text = "-" Then
            Label24.Text = "- -"
            ToolTipText2 = vbCrLf & vbCrLf & "Calculating average" & vbCrLf & vbCrLf & vbCrLf & "- -"
        ElseIf StatValAverage = 1000 And Label24.Text = "- -" Then
            Label24.Text = "---"
            ToolTipText2 = vbCrLf & vbCrLf & "Calculating average" & vbCrLf & vbCrLf & vbCrLf & "---"
        End If
        If StatValAverage = 1000 Then
            ProgressBarControl2.Position = -250
        End If
        If StatValAverage = 1000 Then
            ProgressBarControl2.ToolTip = vbCrLf & "Calculating average... Please wait..." & vbCrLf & "Click to display min and max Signal strength averages..."
            ToolTipText6 = vbCrLf & "Calculating average... Please wait..."
        End If

        ' RefreshSpeed picks the averaging window shown in the text: 1 is the last minute, 2 the
        ' last 30 seconds, 3 the last 6 seconds.
        If StatValAverage <> 0 And StatValAverage <> 1000 And RefreshSpeed = 1 Then
            ProgressBarControl2.ToolTip = vbCrLf & "Signal Strength average during the last minute... " & StatValAverage & " dBm" & vbCrLf & "Click to display min and max Signal strength averages..."
        End If
        If StatValAverage <> 0 And StatValAverage <> 1000 And RefreshSpeed = 2 Then
            ProgressBarControl2.ToolTip = vbCrLf & "Signal Strength average during the last 30 seconds... " & StatValAverage & " dBm" & vbCrLf & "Click to display min and max Signal strength averages..."
        End If
        If StatValAverage <> 0 And StatValAverage <> 1000 And RefreshSpeed = 3 Then
            ProgressBarControl2.ToolTip = vbCrLf & "Signal Strength average during the last 6 seconds... " & StatValAverage & " dBm" & vbCrLf & "Click to display min and max Signal strength averages..."
        End If

        If StatValAverage <> 0 And StatValAverage <> 1000 And RefreshSpeed = 1 Then
            ToolTipText6 = vbCrLf & "Signal Strength average during the last minute... " & StatValAverage & " dBm"
        End If
        If StatValAverage <> 0 And StatValAverage <> 1000 And RefreshSpeed = 2 Then
            ToolTipText6 = vbCrLf & "Signal Strength average during the last 30 seconds... " & StatValAverage & " dBm"
        End If
        If StatValAverage <> 0 And StatValAverage <> 1000 And RefreshSpeed = 3 Then
            ToolTipText6 = vbCrLf & "Signal Strength average during the last 6 seconds... " & StatValAverage & " dBm"
        End If

        Dim InfoText1 As String = ""

        ' The average uses the same dBm bands as the current value. Because only real averages
        ' reach this Select, Case Else (for example a positive average) leaves ToolTipText2 empty
        ' and skips the text below.
        If StatValAverage <> 0 And StatValAverage <> 1000 Then
            Select Case StatValAverage

                Case Is <= -95 : InfoText1 = "very bad"
                Case -94 To -90 : InfoText1 = "bad"
                Case -89 To -85 : InfoText1 = "very poor"
                Case -84 To -80 : InfoText1 = "poor"
                Case -79 To -70 : InfoText1 = "acceptable"
                Case -69 To -60 : InfoText1 = "good"
                Case -59 To -50 : InfoText1 = "very good"
                Case -49 To -40 : InfoText1 = "excellent"
                Case -39 To -25 : InfoText1 = "perfect"
                Case -24 To -1 : InfoText1 = "more than perfect"
                Case Is = 0 : InfoText1 = "not available" : ToolTipText2 = _
                    "Average is " & InfoText1 : ToolTipText2 = ""
                Case Else : InfoText1 = "Undefined" : ToolTipText2 = _
                    "Average is " & InfoText1 : ToolTipText2 = "" : GoTo Nxt2

            End Select

            ' The leading blank lines put the average rating below the current-value rating when
            ' the two are joined in Label32.
            ToolTipText2 = vbCrLf & vbCrLf & "Signal strength average is " & vbCrLf & InfoText1 & vbCrLf & vbCrLf & StatValAverage & " dBm "
        End If
Nxt2:

        ' Label32 shows the current-value rating followed by the average rating, or the
        ' "Calculating average" step.
        Label32.Text = ToolTipText1 & ToolTipText2

        ' Once any branch above has given the average bar a tooltip, Label32's tooltip shows the
        ' current-value line and the average line together.
        If ProgressBarControl2.ToolTip <> "" Then ToolTipText5 = vbCrLf & ToolTipText5 & ToolTipText6
        ToolTipController2.SetToolTip(Label32, ToolTipText5)

        ' Both modes use the same controls: Label25 and ProgressBarControl3 for the worst value,
        ' Label26 and ProgressBarControl4 for the best. Exit Sub ends raw mode, so the averages
        ' block only runs when DispAveragesStats is True.
        If Not DispAveragesStats Then

            If StatValMin <> 0 Then 'Only if current signal strength is different from zero, display it
                Label25.Text = StatValMin
            End If
            If StatValMin <> 0 Then
                ProgressBarControl3.Position = StatValMin
            End If
            If StatValMin = 0 Then
                Label25.Text = "---"
            End If
            If StatValMin = 0 Then
                ProgressBarControl3.Position = -250
            End If
            If StatValMin = 0 Then
                ProgressBarControl3.ToolTip = vbCrLf & "No data available"
            End If
            If StatValMin <> 0 Then
                ' St1 holds the saved date of the worst raw reading and appears on the second line
                ' of the tooltip.
                ProgressBarControl3.ToolTip = vbCrLf & "Worst Signal Strength recorded... " & StatValMin & " dBm" & vbCrLf & St1
            End If

            If StatValMax <> 0 Then 'Only if current signal strength is different from zero, display it
                Label26.Text = StatValMax
            End If
            If StatValMax <> 0 Then
                ProgressBarControl4.Position = StatValMax
            End If
            If StatValMax = 0 Then
                Label26.Text = "---"
            End If
            If StatValMax = 0 Then
                ProgressBarControl4.Position = -250
            End If
            If StatValMax = 0 Then
                ProgressBarControl4.ToolTip = vbCrLf & "No data available"
            End If
            If StatValMax <> 0 Then
                ProgressBarControl4.ToolTip = vbCrLf & "Best Signal Strength recorded... " & StatValMax & " dBm" & vbCrLf & St2
            End If
            Exit Sub
        End If

        If DispAveragesStats Then

            If StatAvValMin <> 0 Then 'Only if current signal strength is different from zero, display it
                Label25.Text = StatAvValMin
            End If
            If StatAvValMin <> 0 Then
                ProgressBarControl3.Position = StatAvValMin
            End If
            If StatAvValMin = 0 Then
                Label25.Text = "---"
            End If
            If StatAvValMin = 0 Then
                ProgressBarControl3.Position = -250
            End If
            If StatAvValMin = 0 Then
                ProgressBarControl3.ToolTip = vbCrLf & "No data available"
            End If
            If StatAvValMin <> 0 Then
                ' St3 and St4 are the saved dates of the worst and best averages, used in the same
                ' way as St1 and St2 in raw mode.
                ProgressBarControl3.ToolTip = vbCrLf & "Worst Signal Strength Average recorded... " & StatAvValMin & " dBm" & vbCrLf & St3
            End If

            If StatAvValMax <> 0 Then 'Only if current signal strength is different from zero, display it
                Label26.Text = StatAvValMax
            End If
            If StatAvValMax <> 0 Then
                ProgressBarControl4.Position = StatAvValMax
            End If
            If StatAvValMax = 0 Then
                Label26.Text = "---"
            End If
            If StatAvValMax = 0 Then
                ProgressBarControl4.Position = -250
            End If
            If StatAvValMax = 0 Then
                ProgressBarControl4.ToolTip = vbCrLf & "No data available"
            End If
            If StatAvValMax <> 0 Then
                ProgressBarControl4.ToolTip = vbCrLf & "Best Signal Strength Average recorded... " & StatAvValMax & " dBm" & vbCrLf & St4
            End If
        End If

    End Sub

    Private Sub frmSettings_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Move

        'Exit if the program is starting
        If AppStarting Then Exit Sub

        ' Escape sets AppClosing before hiding the form, so moves after that point are not saved
        ' as the form's position.
        If AppClosing Then Exit Sub
        ' Left and Top are saved on every move, so the last position is remembered.
        SaveSetting("WiFiSiStr", "Options", "WiFiLeftSettings", Me.Left)
        SaveSetting("WiFiSiStr", "Options", "WiFiTopSettings", Me.Top)
    End Sub

    Private Sub CheckEdit15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit15.CheckedChanged
        If AppStarting Then Exit Sub
        AutoChckUpdates = CheckEdit15.Checked
        SaveSetting("WiFiSiStr", "Options", "AutoChckUpdates", AutoChckUpdates)
        ' The last-check time is reset to now whenever the option is toggled.
        AutoChckUpdatesLast = Now
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        On Error Resume Next
        CheckSoundTime()
        ' A button press is ignored while the sound-time check reports a wrong time.
        If WrongSoundTime Then Exit Sub

        'Exit if User Themes are displayed
        If UserThemesDisplayed Then Exit Sub

        Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y + SimpleButton4.Height)

        Dim ThemeScreenForm As New Form3
        ' UserThemesDisplayed stays True while the modal theme dialog is open. This stops a second
        ' dialog from this button and makes the style combo handler return before its user-theme
        ' check.
        UserThemesDisplayed = True
        ThemeScreenForm.ShowDialog()
        ' After the dialog closes, the theme tip, the theme list and the export choice are
        ' refreshed, because the dialog may have changed the user themes.
        UserThemesDisplayed = False

        'Update the balloon tip
        ThemeSelectorTip()
        'Refresh the themes 
        Load_Themes()
        'Enable/disable the export selection
        SelectExportEnabled()
    End Sub

    Private Sub HScrollBar1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1.Click

    End Sub

    Private Sub HScrollBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        'Exit if the program is starting
        If AppStarting Then Exit Sub

        'Exit if the program is starting
        If AppStarting Then Exit Sub

        On Error Resume Next
        ' The scroll value becomes the main form opacity, is copied into SpinEdit1 and is saved.
        MainFormOpacity = HScrollBar1.Value
        SpinEdit1.Value = MainFormOpacity
        SaveSetting("WiFiSiStr", "Options", "MainFormOpacity", MainFormOpacity)
        Exit Sub
        On Error GoTo a
        If HScrollBar1.Value > 100 Then HScrollBar1.Value = 100 'Prevents an error if cursor is lost
        WifiOpacity = HScrollBar1.Value / 100

        'Display the pourcentage
        If WifiOpacity * 100 <= 100 Then Label14.Text = Trim(Str(HScrollBar1.Value + 1)) & "%"
        If WifiOpacity * 100 > 100 Then Label14.Text = "100%"

        SaveSetting("WiFiSiStr", "Options", "WifiOpacity", CStr(HScrollBar1.Value / 100))
        ActualOpaque = CInt(WifiOpacity)

        'Change of opacity value
        MeOpacityChanged = True
a:
    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        CheckSoundTime()
        If WrongSoundTime Then Exit Sub

        On Error Resume Next
        'Display help icon as if alt F1
        Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y + SimpleButton5.Height)

        StartHelpFile()
    End Sub

    Private Sub frmSettings_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        On Error Resume Next

        'Display help if F1
        If e.KeyCode = Keys.F1 Then StartHelpFile()

        'Hide the settings if escape is keyed
        If e.KeyCode = Keys.Escape Then
            ' AppClosing is set before hiding, so the Move handler stops saving positions.
            AppClosing = True
            Me.Hide()
        End If

        'Display About box
        If e.KeyCode = Keys.A AndAlso e.Modifiers = Keys.Control Then
            On Error Resume Next

            Dim Box As New frmAbout
            ' While this flag is True, a click on PictureEdit1 does not open a second About box.
            AboutScreenDisplayed = True
            Box.ShowDialog()
            ' The box is disposed as soon as ShowDialog returns, because a form shown with
            ' ShowDialog is not disposed when it closes.
            Box.Dispose()

            AboutScreenDisplayed = False
        End If
    End Sub

    Private Sub PictureEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureEdit1.EditValueChanged

    End Sub

    Private Sub PictureEdit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureEdit1.Click
        'Ignore Click if the About box is displayed
        If AboutScreenDisplayed Then Exit Sub

        On Error Resume Next
        ' AboutandBalloonColors runs before the About box is created.
        AboutandBalloonColors()
        Dim Box As New frmAbout
        Box.ShowDialog()
        Box.Dispose()
    End Sub

    Private Sub ComboBoxEdit2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ThemeSelectorTip()
    End Sub

    Private Sub SimpleButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton11.Click
        CheckSoundTime()
        If WrongSoundTime Then Exit Sub

        On Error Resume Next

        ' Each click moves one step around a cycle: no panel, then 14 (statistics), 22 (sound
        ' alerts), 11 (user themes), 20 (news), and back to no panel. The button text names the
        ' next step. If the panels are in any other combination, no branch matches and the click
        ' does nothing.
        If Not PanelControl11.Visible And Not PanelControl14.Visible And Not PanelControl20.Visible And Not PanelControl22.Visible Then
            PanelControl14.Visible = True 'Statistics and log files (Retractable)
            PanelControl11.Visible = False 'User Theme Settings
            PanelControl20.Visible = False  'News
            PanelControl22.Visible = False
            SimpleButton11.Text = "Advanced #2"
            SimpleButton11.ToolTip = "Launch the Advanced Settings #2 (in English only)"
            ' Each panel's data is loaded when the panel is shown: DisplayLimits for statistics,
            ' AffSoundsStats for sounds, ThemesTotal for themes.
            DisplayLimits()
            ' DoEvents lets the form draw the newly shown panel before the handler returns.
            Application.DoEvents()
        Else
            If Not PanelControl11.Visible And PanelControl14.Visible And Not PanelControl20.Visible And Not PanelControl22.Visible Then
                PanelControl22.Visible = True 'Sound alerts (Retractable)
                PanelControl11.Visible = False
                PanelControl14.Visible = False
                PanelControl20.Visible = False
                SimpleButton11.Text = "Advanced #3"
                SimpleButton11.ToolTip = "Launch the Advanced Settings #3 (in English only)"
                AffSoundsStats()
                Application.DoEvents()
            Else
                If Not PanelControl11.Visible And Not PanelControl14.Visible And Not PanelControl20.Visible And PanelControl22.Visible Then
                    PanelControl11.Visible = True  'User Themes Retractable (in English only)
                    PanelControl14.Visible = False
                    PanelControl20.Visible = False
                    PanelControl22.Visible = False
                    SimpleButton11.Text = "Advanced #4"
                    ThemesTotal()
                    SimpleButton11.ToolTip = "Launch the Advanced Settings #4 (in English only)"
                    Application.DoEvents()
                Else
                    If PanelControl11.Visible And Not PanelControl14.Visible And Not PanelControl20.Visible And Not PanelControl22.Visible Then
                        PanelControl20.Visible = True 'News (Retractable)
                        PanelControl14.Visible = False
                        PanelControl11.Visible = False
                        PanelControl22.Visible = False
                        SimpleButton11.Text = "Main Settings"
                        SimpleButton11.ToolTip = "Close the Advanced Settings"
                        Application.DoEvents()
                    Else
                        If Not PanelControl11.Visible And Not PanelControl14.Visible And PanelControl20.Visible And Not PanelControl22.Visible Then
                            PanelControl14.Visible = False
                            PanelControl11.Visible = False
                            PanelControl20.Visible = False
                            PanelControl22.Visible = False
                            SimpleButton11.Text = "Advanced #1"
                            SimpleButton11.ToolTip = "Launch the Advanced Settings #1 (in English only)"
                            Application.DoEvents()
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub SpinEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As _
System.EventArgs) Handles SpinEdit1.EditValueChanged

        'Exit if the program is starting
        If AppStarting Then Exit Sub

        On Error Resume Next
        ' Values above 100 are brought down to 100. CInt then rounds to a whole percent, which is
        ' written to the scroll bar and saved.
        If SpinEdit1.Value > 100 Then SpinEdit1.Value = 100
        MainFormOpacity = CInt(SpinEdit1.Value)
        HScrollBar1.Value = MainFormOpacity
        SaveSetting("WiFiSiStr", "Options", "MainFormOpacity", MainFormOpacity)
    End Sub

    'Enable/disable Mouse Opacity
    Private Sub CheckEdit17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit17.CheckedChanged

        'Exit if the program is starting
        If AppStarting Then Exit Sub

        On Error Resume Next
        UseTransparency = CheckEdit17.Checked
        ' The choice is saved first, and the If below reads it back from the saved settings.
        SaveSetting("WiFiSiStr", "Options", "UseTransparency", UseTransparency)
        SpinEdit1.Enabled = UseTransparency

        ' SpinEdit2 is only enabled when both transparency and opaque-on-hover are on; a missing
        ' opaque-on-hover key counts as True.
        If CBool(GetSetting("WiFiSiStr", "Options", "UseTransparency", False)) And CBool(GetSetting("WiFiSiStr", "Options", "UseOpaqueonHover", True)) Then
            SpinEdit2.Enabled = True
        Else
            SpinEdit2.Enabled = False
        End If


        HScrollBar1.Enabled = UseTransparency

        ' Any hover opacity in effect is cleared when transparency is toggled.
        OpaqueonHoverActive = False

    End Sub

    Private Sub CheckEdit16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit16.CheckedChanged
        'Exit if the program is starting
        If AppStarting Then Exit Sub

        On Error Resume Next
        UseSlider = CheckEdit16.Checked
        ' The check box only shows or hides the scroll bar; SpinEdit1 keeps working either way.
        HScrollBar1.Visible = UseSlider
        SaveSetting("WiFiSiStr", "Options", "UseSlider", UseSlider) 'false for original - true for slider
    End Sub


End Class
