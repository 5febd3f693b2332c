' Lets the user change the advanced settings in this partial form: the user theme list, the signal
' log export options, the signal statistics reset, the online news check and the sound alerts.
' Most handlers copy a control's value into a shared variable such as WExport_Delay or SA_Use.
' They then persist it with SaveSetting under the "WiFiSiStr" / "Options" registry keys, so the
' change applies at once and is read back on the next start. Most handlers return at once while
' AppStarting is True, so filling the controls from saved values at load does not save them again
' or set off side effects. The three export interval boxes are kept mutually exclusive through
' CheckLogTime and CheckLogTime2. Each sound alert box runs CheckSoundsChanges and then
' AffSoundsStats, so the enabled controls and the summary text stay in step with the flags.
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.LookAndFeel
Imports Microsoft.Win32
Imports DevExpress.Skins
Imports System.Management
Imports Microsoft.VisualBasic.Logging
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Runtime.InteropServices




Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read from the registry when the form is built; an empty value means no logs folder has been
    ''' chosen yet. Later GetSetting calls pass this field as the default, so a path chosen in this
    ''' session still counts if the key is missing.
    ''' </summary>
    Dim strSelPathLogs As String = GetSetting("WiFiSiStr", "Options", "strSelPathLogs", "") ' Last Selected Logs Path.
    ''' <summary>
    ''' Counts clicks on CheckEdit19 while no logs path is saved; it is reset to 0 after each
    ''' warning, so the warning appears on every second click.
    ''' </summary>
    Dim ClicksOnAppend As Integer ' Clicks on the export box while no logs path is saved.

    ''' <summary>
    ''' Checks every theme in the list; the ItemCount guard makes an empty list a no-op.
    ''' </summary>
    Public Sub SelAll()

        On Error Resume Next ' Ignorer les erreurs

        If CheckedListBoxControl1.ItemCount <> 0 Then
            For i As Integer = 0 To CheckedListBoxControl1.ItemCount - 1
                CheckedListBoxControl1.Items(i).CheckState = CheckState.Checked
            Next
        End If

    End Sub
    ''' <summary>
    ''' Unchecks every theme; it is the counterpart of SelAll and uses the same empty-list guard.
    ''' </summary>
    Public Sub SelNone()

        On Error Resume Next ' Ignorer les erreurs

        If CheckedListBoxControl1.ItemCount <> 0 Then
            For i As Integer = 0 To CheckedListBoxControl1.ItemCount - 1
                CheckedListBoxControl1.Items(i).CheckState = CheckState.Unchecked
            Next
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the theme list from the registry, then enables or disables the invert (13), select
    ''' all (10) and select none (12) buttons, which only make sense when the list has items.
    ''' </summary>
    Public Sub Load_Themes()

        On Error Resume Next ' Ignorer les erreurs
        ' BeginUpdate/EndUpdate batch the clear and the adds into a single redraw instead of one
        ' per item.
        CheckedListBoxControl1.Items.BeginUpdate()
        CheckedListBoxControl1.Items.Clear()

        CheckedListBoxControl1.ResetText()
        CheckedListBoxControl1.Refresh()

        Dim iTemp As Integer
        ' GetAllSettings returns a two-column array of (key, value) rows; only column 0, the saved
        ' theme name, becomes a list item, added unchecked and enabled.
        Dim ThemeNames As String(,) = GetAllSettings("WiFiSiStr_User_Themes", "Names")
        For iTemp = LBound(ThemeNames, 1) To UBound(ThemeNames, 1)
            CheckedListBoxControl1.Items.Add(ThemeNames(iTemp, 0), CheckState.Unchecked, True)

        Next iTemp
        CheckedListBoxControl1.Items.EndUpdate()
        CheckedListBoxControl1.Refresh()

        ' Lets the list repaint before ItemCount is tested for the button states.
        Application.DoEvents()

        If CheckedListBoxControl1.ItemCount <> 0 Then

            SimpleButton13.Enabled = True
            SimpleButton10.Enabled = True
            SimpleButton12.Enabled = True

        Else

            SimpleButton13.Enabled = False
            SimpleButton10.Enabled = False
            SimpleButton12.Enabled = False

        End If

    End Sub
    ''' <summary>
    ''' Click, DoubleClick, ItemCheck and MouseUp all route to SelectExportEnabled, so the export
    ''' state is refreshed however the user changes a check.
    ''' </summary>
    Private Sub CheckedListBoxControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBoxControl1.Click
        SelectExportEnabled()
    End Sub

    Private Sub CheckedListBoxControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBoxControl1.DoubleClick
        SelectExportEnabled()
    End Sub

    Private Sub CheckedListBoxControl1_ItemCheck(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles CheckedListBoxControl1.ItemCheck
        SelectExportEnabled()
    End Sub

    Private Sub CheckedListBoxControl1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckedListBoxControl1.MouseUp
        SelectExportEnabled()
    End Sub

    Private Sub SimpleButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton10.Click
        SelAll()
    End Sub
    Private Sub SimpleButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton12.Click
        SelNone()
    End Sub
    ''' <summary>
    ''' Rebuilt on each mouse move, so the tooltip always shows the current path text, or just the
    ''' caption when the box is empty.
    ''' </summary>
    Private Sub TextEdit2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextEdit2.MouseMove
        If TextEdit2.Text = "" Then
            TextEdit2.ToolTip = "Selected path and folder..."
        Else
            TextEdit2.ToolTip = "Selected path and folder..." & vbNewLine & _
            TextEdit2.Text
        End If
    End Sub
    ''' <summary>
    ''' Asks for the theme author name and stores it. The form is hidden while the InputBox is up
    ''' and shown again afterwards, and the cursor is first moved down by one button height.
    ''' </summary>
    Private Sub SimpleButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton14.Click
        Dim NewTAuthor As Object
        Dim Auth_Name As String
        Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y + SimpleButton14.Height)

        On Error Resume Next ' Ignorer les erreurs
        Auth_Name = GetSetting("WiFiSiStr", "Options", "ThemeAuthor", "")

        Visible = False
        NewTAuthor = InputBox("You can add your name here as user theme's author to the exported theme(s)." & vbNewLine & vbNewLine & _
                           "To remove your name as theme(s) author..." & vbNewLine & _
                           "- ...Clear the text box and click on [OK]" & vbNewLine & _
                           "- ...Click on the [Cancel] button", "WiFi SiStr - User Themes", Auth_Name)
        ' InputBox returns an empty string on Cancel, so Cancel saves an empty author. This
        ' matches the prompt: clearing the box or cancelling both remove the name.
        SaveSetting("WiFiSiStr", "Options", "ThemeAuthor", CStr(NewTAuthor))
        Visible = True


    End Sub

    Private Sub SimpleButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton13.Click
        SelInvert()
    End Sub
    ''' <summary>
    ''' One-shot timer: it turns itself off before clearing Label21, so the label is cleared once
    ''' per start.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        Label21.Text = ""
    End Sub
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

    End Sub

    ''' <summary>
    ''' Saves the opaque-on-hover choice and clears OpaqueonHoverActive, so any current hover state
    ''' is dropped.
    ''' </summary>
    Private Sub CheckEdit18_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit18.CheckedChanged
        If AppStarting Then Exit Sub
        On Error Resume Next ' Ignorer les erreurs
        UseOpaqueonHover = CheckEdit18.Checked
        SaveSetting("WiFiSiStr", "Options", "UseOpaqueonHover", CStr(UseOpaqueonHover))

        OpaqueonHoverActive = False

        ' The delay spin box is enabled only when both saved flags are True. Both are read back
        ' from the registry, so with UseTransparency never saved (default False) the spin box
        ' stays disabled.
        If CBool(GetSetting("WiFiSiStr", "Options", "UseTransparency", CStr(False))) = True And CBool(GetSetting("WiFiSiStr", "Options", "UseOpaqueonHover", CStr(True))) = True Then
            SpinEdit2.Enabled = True
        Else
            SpinEdit2.Enabled = False
        End If


    End Sub
    ''' <summary>
    ''' Saves the hover delay, capped at 30.
    ''' </summary>
    Private Sub SpinEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpinEdit2.EditValueChanged
        If AppStarting Then Exit Sub
        On Error Resume Next ' Ignorer les erreurs
        ' Writing the capped value back raises this event again. For example, typing 45 sets 30,
        ' and the second pass saves "30".
        If SpinEdit2.Value > 30 Then SpinEdit2.Value = 30
        OpaqueonHoverDelay = CInt(SpinEdit2.Value)
        SaveSetting("WiFiSiStr", "Options", "OpaqueonHoverDelay", CStr(OpaqueonHoverDelay))
    End Sub

    Private Sub ProgressBarControl4_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBarControl4.EditValueChanged

    End Sub

    Private Sub ProgressBarControl3_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBarControl3.EditValueChanged

    End Sub

    Private Sub ProgressBarControl2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBarControl2.EditValueChanged

    End Sub

    ''' <summary>
    ''' Resets the signal statistics: it saves zeros and empty dates, clears the in-memory values
    ''' and TempVal, then calls AffStats to redisplay them.
    ''' </summary>
    Private Sub SimpleButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton15.Click
        On Error Resume Next ' Ignorer les erreurs
        SaveSetting("WiFiSiStr", "Options", "StatValMin", CStr(0))
        SaveSetting("WiFiSiStr", "Options", "StatValMax", CStr(0))
        SaveSetting("WiFiSiStr", "Options", "StatAvValMin", CStr(0))
        SaveSetting("WiFiSiStr", "Options", "StatAvValMax", CStr(0))
        SaveSetting("WiFiSiStr", "Options", "StatValAverage", CStr(0))
        StatValMin = 0
        StatValMax = 0
        StatAvValMin = 0
        StatAvValMax = 0
        StatValAverage = 0
        TempVal = 0

        SaveSetting("WiFiSiStr", "Options", "StatValMinDate", "")
        SaveSetting("WiFiSiStr", "Options", "StatValMaxDate", "")
        SaveSetting("WiFiSiStr", "Options", "StatAvValMinDate", "")
        SaveSetting("WiFiSiStr", "Options", "StatAvValMaxDate", "")
        AffStats()
    End Sub
    Public Sub CheckLogPath()


        If GetSetting("WiFiSiStr", "Options", "strSelPathLogs", strSelPathLogs) = "" Then

        End If


    End Sub

    ''' <summary>
    ''' Lets the user pick the logs folder; the cursor is first moved up by one button height.
    ''' </summary>
    Private Sub SimpleButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton18.Click
        If AppStarting Then Exit Sub
        On Error Resume Next ' Ignorer les erreurs
        Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y - SimpleButton18.Height)
        ' vbOK has the same value as DialogResult.OK. On Cancel, or with an empty selection, the
        ' previous path is kept.
        If FolderBrowserDialog2.ShowDialog() = vbOK Then
            If FolderBrowserDialog2.SelectedPath <> "" Then
                strSelPathLogs = FolderBrowserDialog2.SelectedPath
                SaveSetting("WiFiSiStr", "Options", "strSelPathLogs", strSelPathLogs)
                ' The tooltip is updated at once so hovering shows the newly saved path.
                SimpleButton18.ToolTip = "Select or create the path and folder where you want to save your logs..." & Chr(13) & Chr(10) & _
                                        "Actual Path: " & strSelPathLogs
            End If
        End If
        CheckLogPath()



    End Sub
    ''' <summary>
    ''' Re-checks the box that matches WExport_Delay (1 is CheckEdit20, 2 is CheckEdit21, 3 is
    ''' CheckEdit24). It is used when the user unchecks all three, so one always stays ticked; any
    ''' other value leaves them all unchecked.
    ''' </summary>
    Public Sub CheckLogTime()
        On Error Resume Next ' Ignorer les erreurs
        Select Case WExport_Delay
            Case Is = 1
                CheckEdit20.Checked = True
            Case Is = 2
                CheckEdit21.Checked = True
            Case Is = 3
                CheckEdit24.Checked = True
        End Select
    End Sub
    ''' <summary>
    ''' Makes the interval boxes behave like radio buttons: it checks the one for WExport_Delay,
    ''' clears the other two and saves the delay.
    ''' </summary>
    Public Sub CheckLogTime2()
        On Error Resume Next ' Ignorer les erreurs
        If WExport_Delay = 1 Then
            CheckEdit20.Checked = True
            ' Clearing a sibling raises that sibling's CheckedChanged. There the selected box is
            ' still checked and the sibling is not, so neither branch runs and nothing recurses.
            If CheckEdit21.Checked = True Then CheckEdit21.Checked = False
            If CheckEdit24.Checked = True Then CheckEdit24.Checked = False
        End If
        If WExport_Delay = 2 Then
            CheckEdit21.Checked = True
            If CheckEdit20.Checked = True Then CheckEdit20.Checked = False
            If CheckEdit24.Checked = True Then CheckEdit24.Checked = False
        End If
        If WExport_Delay = 3 Then
            CheckEdit24.Checked = True
            If CheckEdit20.Checked = True Then CheckEdit20.Checked = False
            If CheckEdit21.Checked = True Then CheckEdit21.Checked = False
        End If
        SaveSetting("WiFiSiStr", "Options", "WExport_Delay", CStr(WExport_Delay))

    End Sub
    Private Sub CheckEdit20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit20.CheckedChanged


    End Sub



    ''' <summary>
    ''' Example: ticking CheckEdit24 while CheckEdit21 is ticked raises CheckEdit24's handler, not
    ''' this one. That handler sets the delay to 3 and calls CheckLogTime2, which unchecks 21 and
    ''' saves "3". It then ticks CheckEdit22, which saves WExport_Average as True because the delay
    ''' is not 1.
    ''' </summary>
    Private Sub CheckEdit21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit21.CheckedChanged
        On Error Resume Next ' Ignorer les erreurs
        ' Unchecking the only ticked box leaves all three clear, so the current delay's box is
        ' ticked again.
        If CheckEdit20.Checked = False And CheckEdit21.Checked = False And CheckEdit24.Checked = False Then
            CheckLogTime()
        ElseIf CheckEdit21.Checked Then
            WExport_Delay = 2
            CheckLogTime2()
            ' Choosing interval 2 or 3 turns averaging on; CheckEdit22's handler keeps it off only
            ' for interval 1.
            CheckEdit22.Checked = True
        End If
    End Sub

    Private Sub CheckEdit24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit24.CheckedChanged
        On Error Resume Next ' Ignorer les erreurs
        ' Same rule as CheckEdit21, for interval 3.
        If CheckEdit20.Checked = False And CheckEdit21.Checked = False And CheckEdit24.Checked = False Then
            CheckLogTime()
        ElseIf CheckEdit24.Checked Then
            WExport_Delay = 3
            CheckLogTime2()
            CheckEdit22.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Turns log export on or off; without a saved logs path the box is forced back off and False
    ''' is saved.
    ''' </summary>
    Private Sub CheckEdit19_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit19.CheckedChanged
        If AppStarting Then Exit Sub
        On Error Resume Next ' Ignorer les erreurs
        If GetSetting("WiFiSiStr", "Options", "strSelPathLogs", strSelPathLogs) = "" Then
            CheckEdit19.Checked = False
            WExport_Use = CheckEdit19.Checked
            SaveSetting("WiFiSiStr", "Options", "WExport_Use", CStr(WExport_Use))

        Else
            WExport_Use = CheckEdit19.Checked
            ' The in-memory flag follows the box, but while WExport_AutoStop is on the saved
            ' WExport_Use is always False, whatever the box shows.
            If WExport_AutoStop = True Then SaveSetting("WiFiSiStr", "Options", "WExport_Use", CStr(False))
            If WExport_AutoStop = False Then SaveSetting("WiFiSiStr", "Options", "WExport_Use", CStr(WExport_Use))
        End If


    End Sub

    ''' <summary>
    ''' Saves the averaging option; with interval 1 it is forced off.
    ''' </summary>
    Private Sub CheckEdit22_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit22.CheckedChanged
        If AppStarting Then Exit Sub
        On Error Resume Next ' Ignorer les erreurs
        If WExport_Delay = 1 Then
            ' Unchecking inside its own handler raises the event once more. The second pass sets
            ' False again with no change, so it ends there.
            CheckEdit22.Checked = False
            WExport_Average = CheckEdit22.Checked
            SaveSetting("WiFiSiStr", "Options", "WExport_Average", CStr(WExport_Average))
        Else
            WExport_Average = CheckEdit22.Checked
            SaveSetting("WiFiSiStr", "Options", "WExport_Average", CStr(WExport_Average))
        End If


    End Sub

    Private Sub CheckEdit25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit25.CheckedChanged
        Exit Sub
        On Error Resume Next ' Ignorer les erreurs
        If AppStarting Then Exit Sub
        If WExport_Delay = 1 Then
            CheckEdit25.Checked = True
            WExport_Separate = CheckEdit25.Checked
            SaveSetting("WiFiSiStr", "Options", "WExport_Separate", CStr(WExport_Separate))
        Else
            WExport_Separate = CheckEdit25.Checked
            SaveSetting("WiFiSiStr", "Options", "WExport_Separate", CStr(WExport_Separate))
        End If
    End Sub

    ''' <summary>
    ''' Saves the auto-stop option; with interval 1 it is forced on.
    ''' </summary>
    Private Sub CheckEdit23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit23.CheckedChanged
        If AppStarting Then Exit Sub
        On Error Resume Next ' Ignorer les erreurs

        If WExport_Delay = 1 Then
            CheckEdit23.Checked = True
            WExport_AutoStop = CheckEdit23.Checked
            SaveSetting("WiFiSiStr", "Options", "WExport_AutoStop", CStr(WExport_AutoStop))
        Else
            WExport_AutoStop = CheckEdit23.Checked

            ' Keeps the same rule as CheckEdit19: with auto-stop on, the saved WExport_Use is
            ' False; otherwise the current flag is saved.
            If WExport_AutoStop = True Then
                SaveSetting("WiFiSiStr", "Options", "WExport_Use", CStr(False))
            Else
                SaveSetting("WiFiSiStr", "Options", "WExport_Use", CStr(WExport_Use))
            End If
            SaveSetting("WiFiSiStr", "Options", "WExport_AutoStop", CStr(WExport_AutoStop))
        End If


    End Sub

    ''' <summary>
    ''' Opens a file dialog in the logs folder and hands the chosen file to Process.Start, which
    ''' opens it with its default shell application. The cursor is first moved down by two button
    ''' heights.
    ''' </summary>
    Private Sub SimpleButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton16.Click
        Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y + SimpleButton16.Height * 2)

        OpenFileDialog2.InitialDirectory = GetSetting("WiFiSiStr", "Options", "strSelPathLogs", strSelPathLogs)
        OpenFileDialog2.RestoreDirectory = True
        If OpenFileDialog2.ShowDialog() = vbOK Then
            Process.Start(OpenFileDialog2.FileName)

        End If
    End Sub

    ''' <summary>
    ''' Runs alongside CheckEdit19_CheckedChanged, which unchecks the box when no path is saved.
    ''' Here only the clicks are counted, so the warning shows on the second click rather than every
    ''' click.
    ''' </summary>
    Private Sub CheckEdit19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit19.Click
        If GetSetting("WiFiSiStr", "Options", "strSelPathLogs", strSelPathLogs) = "" Then
            ClicksOnAppend = ClicksOnAppend + 1
            If ClicksOnAppend >= 2 Then
                MessageBox.Show("You must define the path first in order to use this option.", "WiFi SiStr - Log Files", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
                ClicksOnAppend = 0
            End If

        End If
    End Sub
    ''' <summary>
    ''' Opens a fixed web page through Process.Start, so it goes to the default browser; errors are
    ''' ignored.
    ''' </summary>
    Private Sub SimpleButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton19.Click
        On Error Resume Next ' Ignorer les erreurs
        Dim WFURL As String
        Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y - SimpleButton19.Height)
        WFURL = "http://www.vendor.example/apps/wifisis/utv/index.htm"

        Process.Start(WFURL)
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        ViewHistory()
    End Sub

    ''' <summary>
    ''' Fetches the online news into MemoEdit1. DoEvents paints the "Please wait..." text before
    ''' ReadNews runs.
    ''' </summary>
    Private Sub SimpleButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton20.Click
        On Error Resume Next ' Ignorer les erreurs
        MemoEdit1.Text = vbNewLine & vbNewLine & _
                         "Please wait..."
        Label36.Text = "Connecting..."

        Application.DoEvents()

        Call ReadNews()

        ' ReadNews leaves its result in ChckNewsResult. "0" means no connection and "" means the
        ' server was not reached; any other text is the news, saved with the current time as the
        ' last check.
        If ChckNewsResult <> "" And ChckNewsResult <> "0" Then
            SaveSetting("WiFiSiStr", "Options", "LastOnlineNewsCheck", CStr(Now))
            SaveSetting("WiFiSiStr", "Options", "LastOnlineNews", ChckNewsResult)
            ChckNewsResult = vbNewLine & ChckNewsResult
        ElseIf ChckNewsResult = "0" Then
            ChckNewsResult = vbNewLine & vbNewLine & "There is no connection available..."
        ElseIf ChckNewsResult = "" Then
            ChckNewsResult = vbNewLine & vbNewLine & "WiFi SiStr couldn't reach the server." & vbNewLine & vbNewLine & "Check your Internet connection, your security settings or try again later..."
        End If
        ' Shows the saved last check time when there is one; otherwise the label falls back to
        ' what GetSetting returns for the empty key.
        If GetSetting("WiFiSiStr", "Options", "LastOnlineNewsCheck", "") <> "" Then
            Label36.Text = "Last Online Check " & GetSetting("WiFiSiStr", "Options", "LastOnlineNewsCheck", "---")
        End If
        If GetSetting("WiFiSiStr", "Options", "LastOnlineNewsCheck", "") = "" Then
            Label36.Text = GetSetting("WiFiSiStr", "Options", "LastOnlineNewsCheck", "---")
        End If
        MemoEdit1.Text = ChckNewsResult
    End Sub

    Private Sub SimpleButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton23.Click
        PlayLowSound()
    End Sub
    Private Sub SimpleButton24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton24.Click
        PlayUpSound()
    End Sub
    ''' <summary>
    ''' Sets WrongSoundTime and warns when the daytime start is not strictly earlier than the end.
    ''' For example, 08:00 to 08:00 counts as wrong.
    ''' </summary>
    Public Sub CheckSoundTime()

        If TimeEdit1.Time >= TimeEdit2.Time Then
            WrongSoundTime = True
            MessageBox.Show("The values you specified as daytime are wrong." & vbNewLine & vbNewLine & _
                            "The start value is 12:00 AM" & vbNewLine & _
                            "The end value is 12:59 PM" & vbNewLine & vbNewLine & _
                            "The end value may not be lower than the start value." & vbNewLine & _
                            "Please change your settings...", "WiFi SiStr - Sounds Alerts Daytime Settings", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.ServiceNotification)
        Else
            WrongSoundTime = False
            Exit Sub
        End If

    End Sub

    Private Sub PanelControl22_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelControl22.Paint


    End Sub

    ''' <summary>
    ''' Validates the daytime range when the sound panel loses focus.
    ''' </summary>
    Private Sub PanelControl22_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelControl22.LostFocus

        CheckSoundTime()
        If WrongSoundTime = True Then Exit Sub

    End Sub
    Private Sub TimeEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeEdit1.EditValueChanged
        If AppStarting Then Exit Sub
        Call VerifTime()
    End Sub
    Private Sub TimeEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeEdit2.EditValueChanged
        If AppStarting Then Exit Sub
        Call VerifTime()
    End Sub

    ''' <summary>
    ''' Builds the sound alert summary for Label45 from the SA_ flags. With SA_Use on, the first
    ''' pair of lines is set, then the mode and daytime lines are appended.
    ''' </summary>
    Public Sub AffSoundsStats()
        Dim strText As String = ""
        If SA_Use = False Then
            strText = "Sounds Turned Off"

        ElseIf SA_Use = True Then


            If SA_Use_Up = False Then
                strText = "- Low Limit Alert is On" & vbNewLine & _
                          "- End Low Limit Alert is Off"
            End If
            If SA_Use_Up = True Then
                strText = "- Low Limit Alert is On" & vbNewLine & _
                          "- End Low Limit Alert is On"
            End If

            If SA_Use_Average = False Then
                strText = strText & vbNewLine & "- Limits based on signal values"
            End If
            If SA_Use_Average = True Then
                strText = strText & vbNewLine & "- Limits based on averages"
            End If

            If SA_DayOnly = False Then
                strText = strText & vbNewLine & "- Sounds enabled 24/24"
            End If
            If SA_DayOnly = True Then
                strText = strText & vbNewLine & "- Sounds enabled during daytime only"
            End If




        End If
        ' Turning Timer3 off and back on restarts its 7000 ms countdown, so every refresh gets the
        ' full interval.
        Timer3.Enabled = False
        Label45.Text = strText
        Timer3.Interval = 7000
        Timer3.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the daytime range only when the start is strictly earlier than the end. An invalid
    ''' range shows an error in Label45 and keeps the previously saved times.
    ''' </summary>
    Public Sub VerifTime()
        If AppStarting Then Exit Sub
        On Error Resume Next ' Ignorer les erreurs
        If TimeEdit1.Time >= TimeEdit2.Time Then
            Label45.Text = "Daytime Error" & vbNewLine & vbNewLine & _
            "Start Daytime must be earlier than End Daytime..."
        Else
            SA_DayStart = TimeEdit1.Time
            SaveSetting("WiFiSiStr", "Options", "SA_DayStart", CStr(SA_DayStart))
            SA_DayEnd = TimeEdit2.Time
            SaveSetting("WiFiSiStr", "Options", "SA_DayEnd", CStr(SA_DayEnd))
            Label45.Text = ""
            ' Runs after the label is cleared, so the summary replaces any earlier error text.
            AffSoundsStats()
        End If

    End Sub
    ''' <summary>
    ''' The four sound checkboxes follow the same order: set the flag, save it, update the dependent
    ''' controls, then refresh the summary.
    ''' </summary>
    Private Sub CheckEdit28_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit28.CheckedChanged
        If AppStarting Then Exit Sub
        SA_DayOnly = CheckEdit28.Checked
        SaveSetting("WiFiSiStr", "Options", "SA_DayOnly", CStr(SA_DayOnly))
        Call CheckSoundsChanges()
        AffSoundsStats()

    End Sub
    Private Sub CheckEdit26_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit26.CheckedChanged
        If AppStarting Then Exit Sub
        SA_Use = CheckEdit26.Checked
        SaveSetting("WiFiSiStr", "Options", "SA_Use", CStr(SA_Use))
        Call CheckSoundsChanges()
        AffSoundsStats()

    End Sub
    Private Sub CheckEdit27_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit27.CheckedChanged
        If AppStarting Then Exit Sub
        SA_Use_Up = CheckEdit27.Checked
        SaveSetting("WiFiSiStr", "Options", "SA_Use_Up", CStr(SA_Use_Up))
        Call CheckSoundsChanges()
        AffSoundsStats()


    End Sub

    Private Sub CheckEdit29_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit29.CheckedChanged
        If AppStarting Then Exit Sub
        SA_Use_Average = CheckEdit29.Checked
        SaveSetting("WiFiSiStr", "Options", "SA_Use_Average", CStr(SA_Use_Average))
        Call CheckSoundsChanges()
        AffSoundsStats()


    End Sub
    Public Sub CheckSoundsChanges()
        On Error Resume Next ' Ignorer les erreurs

        SpinEdit3.Enabled = SA_Use
        SpinEdit4.Enabled = SA_Use
        TimeEdit1.Enabled = SA_Use
        TimeEdit2.Enabled = SA_Use

        If SA_Use = False Then
            TimeEdit1.Enabled = False
            TimeEdit2.Enabled = False
            ' The dependent checkboxes become read-only rather than disabled, so they keep showing
            ' their saved state.
            CheckEdit27.Properties.ReadOnly = True
            CheckEdit28.Properties.ReadOnly = True
            CheckEdit29.Properties.ReadOnly = True

        End If
        If SA_Use = True Then
            TimeEdit1.Enabled = SA_DayOnly
            TimeEdit2.Enabled = SA_DayOnly
            CheckEdit27.Properties.ReadOnly = False
            CheckEdit28.Properties.ReadOnly = False
            CheckEdit29.Properties.ReadOnly = False

        End If
        ' Each change to the sound options resets SA_SignalDown to False.
        SA_SignalDown = False


    End Sub
End Class
