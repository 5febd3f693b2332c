' Sets up and runs the options window. On load it fixes the form size, applies the translated
' texts, copies global option values and stored registry settings into the controls, and finally
' clears AppStarting. The check-box handlers here write each change straight back to its global
' and to the WiFiSiStr/Options registry section through SaveSetting, with no separate apply step.
' Three groups of check boxes act as single-choice groups over DisplaySize, RefreshSpeed and
' DockScale: a CheckReset routine re-checks the box for the current value, and a CheckSelect
' routine checks one box, unchecks the others and saves. Picking a language reruns MAJaffichage,
' which rebuilds every caption and tooltip from LangStrings.
Imports System.IO

Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

#Region "Fenetre: Affichage"
    ''' <summary>
    ''' Pushes the current LangStrings entries into captions and tooltips and refreshes the opacity
    ''' controls from the registry. Load calls it, and so does the language selector, so it must be
    ''' safe to run again: the style list is cleared and rebuilt each time rather than appended to.
    ''' </summary>
    Public Sub MAJaffichage()

        Me.Text = LangStrings(31)
        Label1.Text = LangStrings(4)
        Label9.Text = LangStrings(57)
        Label2.Text = LangStrings(5)
        Label16.Text = LangStrings(67)

        CheckEdit17.Text = LangStrings(68)
        CheckEdit18.Text = LangStrings(73)
        CheckEdit16.Text = LangStrings(69)


        CheckEdit3.Text = LangStrings(6)
        CheckEdit4.Text = LangStrings(7)
        CheckEdit5.Text = LangStrings(8)
        CheckEdit6.Text = LangStrings(9)
        CheckEdit7.Text = LangStrings(10)
        CheckEdit8.Text = LangStrings(11)
        CheckEdit2.Text = LangStrings(12)
        CheckEdit10.Text = LangStrings(13)
        CheckEdit9.Text = LangStrings(14)
        CheckEdit1.Text = LangStrings(15)

        Label5.Text = LangStrings(16)
        HyperLinkEdit1.Properties.Caption = LangStrings(17)
        HyperLinkEdit2.Properties.Caption = LangStrings(18)
        Label3.Text = LangStrings(19)

        CheckEdit11.Text = LangStrings(20)
        CheckEdit12.Text = LangStrings(21)
        CheckEdit13.Text = LangStrings(22)
        CheckEdit14.Text = LangStrings(23)
        CheckEdit15.Text = LangStrings(24)

        ' SimpleButton3 reuses index 24, the same caption as CheckEdit15, and later tooltip index
        ' 48, the same as CheckEdit15's tooltip.
        SimpleButton3.Text = LangStrings(24)
        SimpleButton2.Text = LangStrings(25)
        SimpleButton1.Text = LangStrings(26)

        CheckEdit3.ToolTip = LangStrings(33)
        CheckEdit4.ToolTip = LangStrings(34)
        CheckEdit5.ToolTip = LangStrings(35)
        CheckEdit2.ToolTip = LangStrings(36)
        CheckEdit6.ToolTip = LangStrings(37)
        CheckEdit7.ToolTip = LangStrings(38)
        CheckEdit8.ToolTip = LangStrings(39)
        CheckEdit10.ToolTip = LangStrings(40)
        CheckEdit9.ToolTip = LangStrings(41)
        CheckEdit1.ToolTip = LangStrings(42)
        CheckEdit11.ToolTip = LangStrings(43)
        CheckEdit12.ToolTip = LangStrings(44)
        CheckEdit13.ToolTip = LangStrings(45)
        CheckEdit14.ToolTip = LangStrings(46)

        CheckEdit15.ToolTip = LangStrings(48)

        CheckEdit17.ToolTip = LangStrings(70)
        CheckEdit18.ToolTip = LangStrings(74)
        CheckEdit16.ToolTip = LangStrings(71)
        ToolTipController1.SetToolTip(HScrollBar1, LangStrings(72))
        SpinEdit1.ToolTip = LangStrings(72)
        SpinEdit2.ToolTip = LangStrings(75)

        Label8.Text = LangStrings(56)
        ComboBoxEdit1.ToolTip = LangStrings(47)

        Label10.Text = LangStrings(58)

        SimpleButton3.ToolTip = LangStrings(48)
        SimpleButton2.ToolTip = LangStrings(49)
        SimpleButton1.ToolTip = LangStrings(50)

        ' Chr(13) & Chr(10) puts the rest of the tooltip on a second line.
        SimpleButton4.ToolTip = "WiFi SiStr User - " & LangStrings(56) & Chr(13) & Chr(10) & "English language only"
        SimpleButton4.Text = LangStrings(56)

        SimpleButton5.Text = LangStrings(61)

        HyperLinkEdit1.ToolTip = LangStrings(51)
        HyperLinkEdit2.ToolTip = LangStrings(52)

        '-- Style selector
        ComboBoxEdit3.Properties.Items.Clear()
        ComboBoxEdit3.Properties.Items.BeginUpdate()
        ' Item 0 takes index 60 and item 1 takes index 59, so a stored style of "0" selects the
        ' text of LangStrings(60).
        ComboBoxEdit3.Properties.Items.Add(LangStrings(60))
        ComboBoxEdit3.Properties.Items.Add(LangStrings(59))
        ComboBoxEdit3.Properties.Items.EndUpdate()
        ' Clearing the items dropped the selection, so it is restored here from SelectedStyle; Val
        ' reads the leading number of the stored string.
        ComboBoxEdit3.SelectedIndex = Val(SelectedStyle)

        ' GetSetting returns strings such as "True" or "70", which VB converts to the Boolean or
        ' numeric property types on assignment.
        CheckEdit17.Checked = GetSetting("WiFiSiStr", "Options", "UseTransparency", False)
        CheckEdit16.Checked = GetSetting("WiFiSiStr", "Options", "UseSlider", False)
        ' SpinEdit1 and HScrollBar1 show the same stored opacity, with 70 used when none is saved
        ' yet.
        SpinEdit1.Value = GetSetting("WiFiSiStr", "Options", "MainFormOpacity", 70)
        HScrollBar1.Value = GetSetting("WiFiSiStr", "Options", "MainFormOpacity", 70)
        SpinEdit1.Enabled = GetSetting("WiFiSiStr", "Options", "UseTransparency", False)

        ' The hover-delay spinner is enabled only when the registry has both transparency and
        ' opaque-on-hover switched on; opaque-on-hover defaults to True, so a missing value counts
        ' as on.
        If GetSetting("WiFiSiStr", "Options", "UseTransparency", False) = True And GetSetting("WiFiSiStr", "Options", "UseOpaqueonHover", True) = True Then
            SpinEdit2.Enabled = True
        Else
            SpinEdit2.Enabled = False
        End If

        HScrollBar1.Enabled = GetSetting("WiFiSiStr", "Options", "UseTransparency", False)
        ' UseSlider follows the box just read, so the scroll bar shows only when the slider option
        ' is stored as on.
        UseSlider = CheckEdit16.Checked
        HScrollBar1.Visible = UseSlider

        ' These two come from in-memory globals, not from the registry reads above.
        CheckEdit18.Checked = UseOpaqueonHover
        SpinEdit2.Value = OpaqueonHoverDelay

        SpinEdit5.Value = MainPB_MinimalValue


        SimpleButton9.ToolTip = "Select or create the path and folder" & Chr(13) & Chr(10) & "where you want to export your themes..."
        Label17.Text = "Import - Export" & Chr(13) & Chr(10) & "User Themes"

        Label20.Text = "Statistics" & Chr(13) & Chr(10) & "and Log Files"


    End Sub
#End Region

#Region "Fenetre: Click Boutons"
    ''' <summary>
    ''' Manual update check. Like the other buttons here, it first calls CheckSoundTime and does
    ''' nothing further when that leaves WrongSoundTime True.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click

        CheckSoundTime()
        If WrongSoundTime = True Then Exit Sub
        ' Moves the mouse pointer down by one button height, off the button, before the update
        ' check runs.
        Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y + SimpleButton3.Height)
        ' ChkUpdatesByUser is True only for the length of the ChckUpdate call, so code that reads
        ' it during that call sees a check started from this button.
        ChkUpdatesByUser = True
        ChckUpdate()
        ChkUpdatesByUser = False

    End Sub
    ''' <summary>
    ''' Sets AppClosing before hiding, closing and disposing the form. The button beside it sets
    ''' RequestToClose instead.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        CheckSoundTime()
        If WrongSoundTime = True Then Exit Sub
        AppClosing = True
        Me.Hide()
        Me.Close()
        Me.Dispose()

    End Sub
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click

        CheckSoundTime()
        If WrongSoundTime = True Then Exit Sub
        RequestToClose = True
        Me.Close()
        Me.Dispose()

    End Sub
#End Region

#Region "CheckEdit1: Afficher les infobulles?"
    ''' <summary>
    ''' Mirrors the box into WShowTips, stores it, and switches ToolTipController1 as a whole, so
    ''' its tooltips turn on or off together.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked = True Then
            WShowTips = True
        ElseIf CheckEdit1.Checked = False Then
            WShowTips = False
        End If

        SaveSetting("WiFiSiStr", "Options", "WShowTips", WShowTips)

        ToolTipController1.Active = WShowTips

    End Sub
#End Region

#Region "CheckEdit3, CheckEdit4, CheckEdit5: Taille affichage"

    ''' <summary>
    ''' Handlers for the three display-size boxes. When the last checked box is unchecked, all three
    ''' are clear, and CheckReset re-checks the box for the current DisplaySize, so the group can
    ''' never be left empty. Example: with DisplaySize 1, unchecking CheckEdit3 calls CheckReset,
    ''' which checks CheckEdit3 again; that re-enters this handler, sets DisplaySize to 1 and saves
    ''' it.
    ''' </summary>
    Private Sub CheckEdit3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit3.CheckedChanged
        If CheckEdit3.Checked = False And CheckEdit4.Checked = False And CheckEdit5.Checked = False Then
            Call CheckReset()
        ElseIf CheckEdit3.Checked = True Then
            DisplaySize = 1
            CheckSelect()
        End If
    End Sub
    Private Sub CheckEdit4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit4.CheckedChanged
        If CheckEdit3.Checked = False And CheckEdit4.Checked = False And CheckEdit5.Checked = False Then
            Call CheckReset()
        ElseIf CheckEdit4.Checked = True Then
            DisplaySize = 2
            CheckSelect()
        End If
    End Sub
    Private Sub CheckEdit5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit5.CheckedChanged
        If CheckEdit3.Checked = False And CheckEdit4.Checked = False And CheckEdit5.Checked = False Then
            Call CheckReset()
        ElseIf CheckEdit5.Checked = True Then
            DisplaySize = 3
            CheckSelect()
        End If
    End Sub
    ''' <summary>
    ''' Checks the box that matches DisplaySize (1 to 3). Any other value leaves every box as it is.
    ''' </summary>
    Public Sub CheckReset()
        Select Case DisplaySize
            Case 1
                CheckEdit3.Checked = True
            Case 2
                CheckEdit4.Checked = True
            Case 3
                CheckEdit5.Checked = True
        End Select
    End Sub
    ''' <summary>
    ''' Checks the box for DisplaySize and unchecks the other two, then saves the value. Each
    ''' uncheck fires that box's handler, which finds another box checked and changes nothing.
    ''' Example: clicking CheckEdit4 while CheckEdit3 is on sets DisplaySize to 2, CheckEdit3 goes
    ''' off, and "2" is stored.
    ''' </summary>
    Public Sub CheckSelect()
        If DisplaySize = 1 Then
            CheckEdit3.Checked = True
            If CheckEdit4.Checked = True Then CheckEdit4.Checked = False
            If CheckEdit5.Checked = True Then CheckEdit5.Checked = False
        End If
        If DisplaySize = 2 Then
            CheckEdit4.Checked = True
            If CheckEdit3.Checked = True Then CheckEdit3.Checked = False
            If CheckEdit5.Checked = True Then CheckEdit5.Checked = False
        End If
        If DisplaySize = 3 Then
            CheckEdit5.Checked = True
            If CheckEdit3.Checked = True Then CheckEdit3.Checked = False
            If CheckEdit4.Checked = True Then CheckEdit4.Checked = False
        End If
        SaveSetting("WiFiSiStr", "Options", "DisplaySize", DisplaySize)

    End Sub
#End Region

#Region "Fenetre: Load Form"
    ''' <summary>
    ''' Fills the window in a fixed order. Texts come first, then the single-choice groups and
    ''' stored options, then panels, paths and statistics, and AppStarting is cleared only at the
    ''' very end.
    ''' </summary>
    Private Sub frmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SettingsScreenDisplayed = True
        ' The designer's client size again, with the controls where the designer put them: Mono
        ' shrinks a FixedSingle form without a control box by its caption and borders (Windows
        ' keeps it), which cut off the bottom row.
        Me.SuspendLayout()
        Me.ClientSize = New System.Drawing.Size(510, 433)
        Me.ResumeLayout(False)
        Call MAJaffichage()
        ' Each reset checks the box for the stored value, and that check fires its handler, which
        ' runs the matching CheckSelect and saves the value again.
        Call CheckReset()

        Call CheckReset2()
        Call CheckReset3()
        Call CheckLogTime()

        ' Assigning Checked fires these boxes' CheckedChanged handlers whenever the value changes,
        ' so they store the same value again. For CheckEdit10 that also rewrites the Run entry.
        CheckEdit9.Checked = AllOnTop
        CheckEdit1.Checked = WShowTips
        CheckEdit10.Checked = GetSetting("WiFiSiStr", "Options", "WRunAtStart", True)
        CheckEdit2.Checked = ValVisibl
        CheckEdit15.Checked = GetSetting("WiFiSiStr", "Options", "AutoChckUpdates", False)

        CheckEdit19.Checked = WExport_Use
        CheckEdit22.Checked = WExport_Average
        CheckEdit25.Checked = WExport_Separate
        CheckEdit23.Checked = WExport_AutoStop


        '-- Language selector
        Dim a As Integer
        ComboBoxEdit1.Properties.Items.Clear()
        ComboBoxEdit1.Properties.BeginUpdate()
        ' Items read "English name (native name)" for indexes 1 to NbrLangues, so the language
        ' arrays are used from index 1.
        For a = 1 To NbrLangues
            ComboBoxEdit1.Properties.Items.Add(LangListEng(a) & " (" & LangList(a) & ")")
        Next
        ComboBoxEdit1.Properties.EndUpdate()

        For a = 1 To NbrLangues
            ' Selects the entry whose English name equals DefaultLang. If none matches, the
            ' selection stays as it is; if several match, the last one wins.
            If LangListEng(a) = DefaultLang Then
                ComboBoxEdit1.SelectedItem = LangListEng(a) & " (" & LangList(a) & ")"
            End If
        Next

        ' Val turns the stored theme number into the list index.
        ComboBoxEdit2.SelectedIndex = Val(SelectedTheme)

        '-- Style selector
        ComboBoxEdit3.SelectedIndex = Val(SelectedStyle)

        '-- Sounds alerts parameters
        CheckEdit26.Checked = SA_Use
        CheckEdit27.Checked = SA_Use_Up
        CheckEdit29.Checked = SA_Use_Average
        CheckEdit28.Checked = SA_DayOnly
        CheckEdit30.Checked = SA_Limits_Levels_Display
        CheckEdit31.Checked = SA_Use_Themes
        TimeEdit1.Time = SA_DayStart
        TimeEdit2.Time = SA_DayEnd
        SpinEdit3.Value = SA_Limit_Low
        SpinEdit4.Value = SA_Limit_Up

        Call CheckSoundsChanges()

        '-- User selected wav file:
        If SA_UserSound_Low = "" Then
            SimpleButton21.ToolTip = "Select another wav file as alert sound..."
        End If
        If SA_UserSound_Low <> "" Then
            SimpleButton21.ToolTip = "Select another wav file as alert sound..." & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Actually selected sound: [" & SA_UserSound_Low & "]" & Chr(13) & Chr(10) & "Select [Cancel] button in file dialog to restore the default sound alert"
        End If
        If SA_UserSound_Up = "" Then
            SimpleButton22.ToolTip = "Select another wav file as alert sound..."
        End If
        If SA_UserSound_Up <> "" Then
            SimpleButton22.ToolTip = "Select another wav file as alert sound..." & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Actually selected sound: [" & SA_UserSound_Up & "]" & Chr(13) & Chr(10) & "Select [Cancel] button in file dialog to restore the default sound alert"
        End If

        '-- Themes stuff:
        Call ThemeDisplay()


        '-- Titre version etc :
        Me.Text = LangStrings(31)
        ' The version shown is the assembly's product version.
        Label4.Text = "Version " & Application.ProductVersion
        '-- Thank you:
        Call ThanksTo()

        ' Shows the current time in the long time pattern.
        Label11.Text = Format(Now, "T")


        SimpleButton5.ToolTip = "Launch the Help file (in English only)" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "You can also use the F1 control key from" & Chr(13) & Chr(10) & "any window of WiFi SiStr to launch the Help."
        Timer1.Enabled = True

        ' With no stored position the window is centred in the primary screen's working area.
        ' Example: a 1366-pixel-wide area and a 516-pixel-wide form give (1366 - 516) / 2 = 425.
        Me.Left = GetSetting("WiFiSiStr", "Options", "WiFiLeftSettings", (Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2)
        Me.Top = GetSetting("WiFiSiStr", "Options", "WiFiTopSettings", (Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2)

        ThemeSelectorTip()

        '-- Panel user themes import and export
        PanelControl11.Left = PanelControl7.Left
        PanelControl11.Top = PanelControl7.Top
        '-- Panel statistics and log files
        PanelControl14.Left = PanelControl7.Left
        PanelControl14.Top = PanelControl7.Top

        '-- Panel news
        PanelControl20.Left = PanelControl7.Left
        PanelControl20.Top = PanelControl7.Top

        '-- Panel sound alerts
        PanelControl22.Left = PanelControl7.Left
        PanelControl22.Top = PanelControl7.Top

        '-- Last check online text:
        If GetSetting("WiFiSiStr", "Options", "LastOnlineNewsCheck") <> "" Then Label36.Text = "Last Online Check " & GetSetting("WiFiSiStr", "Options", "LastOnlineNewsCheck", "---")
        If GetSetting("WiFiSiStr", "Options", "LastOnlineNewsCheck") = "" Then Label36.Text = GetSetting("WiFiSiStr", "Options", "LastOnlineNewsCheck", "---")

        '-- last news:
        ChckNewsResult = GetSetting("WiFiSiStr", "Options", "LastOnlineNews", "")
        ' With no stored news, the memo asks the user to go online. Otherwise it shows the stored
        ' text after one blank line.
        If ChckNewsResult = "" Then MemoEdit1.Text = Chr(13) & Chr(10) & Chr(13) & Chr(10) & "You must go online to check latest news..."
        If ChckNewsResult <> "" Then MemoEdit1.Text = Chr(13) & Chr(10) & ChckNewsResult

        ' The saved export folder is used only if it still exists. If not, the dialog's current
        ' path replaces it and is written back to strSelPath, so both stay in step.
        If Directory.Exists(strSelPath) Then
            TextEdit2.Text = strSelPath
            FolderBrowserDialog1.SelectedPath = strSelPath
        Else
            TextEdit2.Text = FolderBrowserDialog1.SelectedPath
            strSelPath = TextEdit2.Text
            FolderBrowserDialog1.SelectedPath = strSelPath
        End If


        Call Load_Themes()

        '-- Determination du Path pour Log Files
        Call CheckLogPath()
        Call DisplayLimits()

        Call AffAvStats()
        Call AffSoundsStats()

        ' Built after CheckLogPath has run, so it shows strSelPathLogs as it stands at that point.
        SimpleButton18.ToolTip = "Select or create the path and folder where you want to save your logs..." & Chr(13) & Chr(10) & "Actual Path: " & strSelPathLogs


        ' Cleared last, so every programmatic change made earlier in Load, including the language
        ' selection, reaches the language handler while this flag still has its incoming value.
        AppStarting = False

    End Sub

#End Region

#Region "CheckEdit6_7-8_CheckChanged"
    ''' <summary>
    ''' Same single-choice pattern as the display-size group, over RefreshSpeed values 1 to 3. An
    ''' empty group is refilled from the current value.
    ''' </summary>
    Private Sub CheckEdit6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit6.CheckedChanged
        If CheckEdit6.Checked = False And CheckEdit7.Checked = False And CheckEdit8.Checked = False Then
            Call CheckReset2()
        ElseIf CheckEdit6.Checked = True Then
            RefreshSpeed = 1
            CheckSelect2()
        End If
    End Sub
    Private Sub CheckEdit7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit7.CheckedChanged
        If CheckEdit6.Checked = False And CheckEdit7.Checked = False And CheckEdit8.Checked = False Then
            Call CheckReset2()
        ElseIf CheckEdit7.Checked = True Then
            RefreshSpeed = 2
            CheckSelect2()
        End If
    End Sub
    Private Sub CheckEdit8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit8.CheckedChanged
        If CheckEdit6.Checked = False And CheckEdit7.Checked = False And CheckEdit8.Checked = False Then
            Call CheckReset2()
        ElseIf CheckEdit8.Checked = True Then
            RefreshSpeed = 3
            CheckSelect2()
        End If
    End Sub
    ''' <summary>
    ''' Checks the box for RefreshSpeed; a value outside 1 to 3 changes nothing.
    ''' </summary>
    Public Sub CheckReset2()
        Select Case RefreshSpeed
            Case 1
                CheckEdit6.Checked = True
            Case 2
                CheckEdit7.Checked = True
            Case 3
                CheckEdit8.Checked = True
        End Select
    End Sub
    ''' <summary>
    ''' Checks the chosen box, unchecks the other two, and stores RefreshSpeed.
    ''' </summary>
    Public Sub CheckSelect2()
        If RefreshSpeed = 1 Then
            CheckEdit6.Checked = True
            If CheckEdit7.Checked = True Then CheckEdit7.Checked = False
            If CheckEdit8.Checked = True Then CheckEdit8.Checked = False
        End If
        If RefreshSpeed = 2 Then
            CheckEdit7.Checked = True
            If CheckEdit6.Checked = True Then CheckEdit6.Checked = False
            If CheckEdit8.Checked = True Then CheckEdit8.Checked = False
        End If
        If RefreshSpeed = 3 Then
            CheckEdit8.Checked = True
            If CheckEdit6.Checked = True Then CheckEdit6.Checked = False
            If CheckEdit7.Checked = True Then CheckEdit7.Checked = False
        End If
        SaveSetting("WiFiSiStr", "Options", "RefreshSpeed", RefreshSpeed)
    End Sub
#End Region

#Region "CheckEdit9: Toujours visible?"
    Private Sub CheckEdit9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit9.CheckedChanged
        If CheckEdit9.Checked = True Then
            AllOnTop = True
        ElseIf CheckEdit9.Checked = False Then
            AllOnTop = False
        End If
        SaveSetting("WiFiSiStr", "Options", "AllOnTop", AllOnTop)
    End Sub
#End Region

#Region "CheckEdit10: Run at Windows Start?"
    ''' <summary>
    ''' Unchecked writes an empty string to the WiFiSiStr value under the current user's Run key.
    ''' Checked writes the startup folder joined with the fixed file name "WiFi SiStr.exe". Both
    ''' branches also store the box state under WRunAtStart.
    ''' </summary>
    Private Sub CheckEdit10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit10.CheckedChanged
        If CheckEdit10.Checked = False Then
            fnSaveRegKey(enRegRoot.HKEY_CURRENT_USER, "Software\Microsoft\Windows\CurrentVersion\Run\", "WiFiSiStr", "")
            SaveSetting("WiFiSiStr", "Options", "WRunAtStart", CheckEdit10.Checked)
        ElseIf CheckEdit10.Checked = True Then
            fnSaveRegKey(enRegRoot.HKEY_CURRENT_USER, "Software\Microsoft\Windows\CurrentVersion\Run\", "WiFiSiStr", Application.StartupPath & "\" & "WiFi SiStr.exe")
            SaveSetting("WiFiSiStr", "Options", "WRunAtStart", CheckEdit10.Checked)
        End If

    End Sub
#End Region

#Region "CheckEdit2: Valeur visible"
    Private Sub CheckEdit2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit2.CheckedChanged
        If CheckEdit2.Checked = True Then
            ValVisibl = True
        ElseIf CheckEdit2.Checked = False Then
            ValVisibl = False
        End If
        SaveSetting("WiFiSiStr", "Options", "ValVisibl", ValVisibl)

    End Sub
#End Region

#Region "CheckEdit11-12-13-14"
    ''' <summary>
    ''' Same single-choice pattern over DockScale, but the four boxes stand for 0, 5, 10 and 15
    ''' rather than 1 to 4.
    ''' </summary>
    Private Sub CheckEdit11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit11.CheckedChanged
        If CheckEdit11.Checked = False And CheckEdit12.Checked = False And CheckEdit13.Checked = False And CheckEdit14.Checked = False Then
            Call CheckReset3()
        ElseIf CheckEdit11.Checked = True Then
            DockScale = 0
            CheckSelect3()
        End If
    End Sub
    Private Sub CheckEdit12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit12.CheckedChanged
        If CheckEdit11.Checked = False And CheckEdit12.Checked = False And CheckEdit13.Checked = False And CheckEdit14.Checked = False Then
            Call CheckReset3()
        ElseIf CheckEdit12.Checked = True Then
            DockScale = 5
            CheckSelect3()
        End If
    End Sub
    Private Sub CheckEdit13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit13.CheckedChanged
        If CheckEdit11.Checked = False And CheckEdit12.Checked = False And CheckEdit13.Checked = False And CheckEdit14.Checked = False Then
            Call CheckReset3()
        ElseIf CheckEdit13.Checked = True Then
            DockScale = 10
            CheckSelect3()
        End If
    End Sub
    Private Sub CheckEdit14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit14.CheckedChanged
        If CheckEdit11.Checked = False And CheckEdit12.Checked = False And CheckEdit13.Checked = False And CheckEdit14.Checked = False Then
            Call CheckReset3()
        ElseIf CheckEdit14.Checked = True Then
            DockScale = 15
            CheckSelect3()
        End If
    End Sub
    ''' <summary>
    ''' Only 0, 5, 10 and 15 check a box. Any other DockScale leaves the group unchanged.
    ''' </summary>
    Public Sub CheckReset3()
        Select Case DockScale
            Case 0
                CheckEdit11.Checked = True
            Case 5
                CheckEdit12.Checked = True
            Case 10
                CheckEdit13.Checked = True
            Case 15
                CheckEdit14.Checked = True
        End Select
    End Sub
    ''' <summary>
    ''' Checks the box for DockScale, unchecks the other three, and stores the value under the
    ''' WMagnets key. Example: clicking CheckEdit13 stores 10.
    ''' </summary>
    Public Sub CheckSelect3()
        If DockScale = 0 Then
            CheckEdit11.Checked = True
            If CheckEdit12.Checked = True Then CheckEdit12.Checked = False
            If CheckEdit13.Checked = True Then CheckEdit13.Checked = False
            If CheckEdit14.Checked = True Then CheckEdit14.Checked = False
        End If
        If DockScale = 5 Then
            CheckEdit12.Checked = True
            If CheckEdit11.Checked = True Then CheckEdit11.Checked = False
            If CheckEdit13.Checked = True Then CheckEdit13.Checked = False
            If CheckEdit14.Checked = True Then CheckEdit14.Checked = False
        End If
        If DockScale = 10 Then
            CheckEdit13.Checked = True
            If CheckEdit11.Checked = True Then CheckEdit11.Checked = False
            If CheckEdit12.Checked = True Then CheckEdit12.Checked = False
            If CheckEdit14.Checked = True Then CheckEdit14.Checked = False
        End If
        If DockScale = 15 Then
            CheckEdit14.Checked = True
            If CheckEdit11.Checked = True Then CheckEdit11.Checked = False
            If CheckEdit12.Checked = True Then CheckEdit12.Checked = False
            If CheckEdit13.Checked = True Then CheckEdit13.Checked = False
        End If
        SaveSetting("WiFiSiStr", "Options", "WMagnets", DockScale)
    End Sub

#End Region

#Region "Langue selector"
    ''' <summary>
    ''' Ignored while AppStarting is True. Otherwise it sets LanguageIsChanging only around
    ''' ChangeLang and MAJaffichage, and MAJaffichage rereads LangStrings so every caption reflects
    ''' whatever ChangeLang left there.
    ''' </summary>
    Private Sub ComboBoxEdit1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged

        If AppStarting = True Then Exit Sub

        LanguageIsChanging = True
        Call ChangeLang()
        Call MAJaffichage()
        LanguageIsChanging = False

    End Sub
#End Region

End Class
