' Manages the sound-alert part of the settings form: choosing custom wav files for the low and end
' limits, restoring default alert options, editing the two dBm limits and drawing animated limit
' markers beside the signal bar. Each handler that changes an option first updates the shared
' global (SA_*, DispAveragesStats, MainPB_MinimalValue), then persists it with SaveSetting under
' WiFiSiStr/Options, then refreshes the display through DisplayLimits or AffAvStats with AffStats.
' The limit-spin, SpinEdit5 and CheckEdit30/31 handlers return at once while AppStarting is True,
' so values loaded into those controls then are neither validated nor saved. DisplayLimits writes
' target marker positions into LowPos and UpPos, parks both markers at the bottom and starts
' Timer4, which moves them up one pixel per tick. Timer3 clears the limits error label 2.5 seconds
' after a spin handler sets it.
Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

#Region " declarations "

    ''' <summary>
    ''' Target Top, in pixels inside PanelControl24, for the low-limit marker PanelControl19, set by
    ''' DisplayLimits and clamped to 2..Height-3; UpPos is the same for PanelControl23.
    ''' </summary>
    Dim LowPos As Integer
    Dim UpPos As Integer
    ''' <summary>
    ''' Current animated Top of each marker; DisplayLimits starts these at Height-3 and Timer4_Tick
    ''' decrements them toward LowPos and UpPos.
    ''' </summary>
    Dim LowPosTemp As Integer
    Dim UpPosTemp As Integer

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl

#End Region

#Region " SigAdvisor settings "

    Private Sub SimpleButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton21.Click
        'Move Mouse Cursor at COS Button position
        Cursor.Position = New Point((Cursor.Position.X - SimpleButton21.Width), Cursor.Position.Y) 'horizontal +
        ' From here on, any runtime error skips its statement and execution continues with the
        ' next one.
        On Error Resume Next

        OpenFileDialog3.InitialDirectory = Application.StartupPath & "\Resource\Sounds\"

        ' With FileName emptied, pressing Cancel leaves it empty, and that empty string is what
        ' gets saved below.
        OpenFileDialog3.FileName = "" 'because propertie kept path after init dir

        ' The dialog result is not checked: OK stores the chosen path, Cancel stores "" and so
        ' falls back to the default sound, as the tooltip tells the user.
        OpenFileDialog3.ShowDialog()

        'Save user settings
        SaveSetting("WiFiSiStr", "Options", "SA_UserSound_Low", OpenFileDialog3.FileName)
        ' Reading the value back makes SA_UserSound_Low hold exactly what was stored in the
        ' registry.
        SA_UserSound_Low = GetSetting("WiFiSiStr", "Options", "SA_UserSound_Low", "")

        'Tooltip
        If SA_UserSound_Low = "" Then
            SimpleButton21.ToolTip = "Select another wav file as alert sound..."
        End If
        ' Example: after picking a file, the tooltip shows its full path in brackets plus the hint
        ' that Cancel restores the default.
        If SA_UserSound_Low <> "" Then
            SimpleButton21.ToolTip = "Select another wav file as alert sound..." & vbCrLf & vbCrLf _
                                     & "Actually selected sound: [" & SA_UserSound_Low & "]" & vbCrLf _
                                     & "Select [Cancel] button in file dialog to restore the default sound alert"
        End If

    End Sub

    ''' <summary>
    ''' Same flow as SimpleButton21_Click, but for the end-limit sound, kept in SA_UserSound_Up and
    ''' its own registry value.
    ''' </summary>
    Private Sub SimpleButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton22.Click
        'Move Mouse Cursor at COS Button position
        Cursor.Position = New Point((Cursor.Position.X - SimpleButton22.Width), Cursor.Position.Y) 'horizontal +
        On Error Resume Next

        OpenFileDialog3.InitialDirectory = Application.StartupPath & "\Resource\Sounds\"

        OpenFileDialog3.FileName = "" 'because propertie kept path after init dir

        OpenFileDialog3.ShowDialog()

        'Save user settings
        SaveSetting("WiFiSiStr", "Options", "SA_UserSound_Up", OpenFileDialog3.FileName)
        SA_UserSound_Up = GetSetting("WiFiSiStr", "Options", "SA_UserSound_Up", "")

        'Tooltip
        If SA_UserSound_Up = "" Then
            SimpleButton22.ToolTip = "Select another wav file as alert sound..."
        End If
        If SA_UserSound_Up <> "" Then
            SimpleButton22.ToolTip = "Select another wav file as alert sound..." & vbCrLf & vbCrLf _
                                    & "Actually selected sound: [" & SA_UserSound_Up & "]" & vbCrLf _
                                    & "Select [Cancel] button in file dialog to restore the default sound alert"
        End If

    End Sub

    ''' <summary>
    ''' Restores default alert options: alerts off, day-only from 9:00 AM to 7:00 PM, low limit -80
    ''' dBm and end limit -75 dBm, which keeps Low below Up as the spin handlers require.
    ''' </summary>
    Private Sub SimpleButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton25.Click
        On Error Resume Next

        SA_Use = False
        SA_Use_Up = False
        SA_Use_Average = False
        SA_DayOnly = True
        SA_DayStart = #9:00 AM#
        SA_DayEnd = #7:00 PM#
        SA_UserSound_Low = "" 'do not initialize COS sound here, needed for sa tooltip notice
        SA_UserSound_Up = "" 'do not initialize COS sound here, needed for sa tooltip notice
        SA_Limit_Low = -80
        SA_Limit_Up = -75
        SA_Use_Themes = False

        'Update controls to actual setting
        CheckEdit26.Checked = SA_Use 'limits use
        CheckEdit27.Checked = SA_Use_Up 'use end limit
        CheckEdit29.Checked = SA_Use_Average 'limits use on averages
        CheckEdit28.Checked = SA_DayOnly 'day only restriction
        CheckEdit31.Checked = SA_Use_Themes 'DisplayThemes

        TimeEdit1.Time = SA_DayStart
        TimeEdit2.Time = #7:00 PM# 'not SA_DayEnd: TimeEdit1's handler has just set it from TimeEdit2
        ' Both globals were assigned above before either spin is set, so any spin handler run here
        ' compares -80 with -75 and adjusts neither value.
        SpinEdit3.Value = SA_Limit_Low
        SpinEdit4.Value = SA_Limit_Up

        ' Clears the stored paths as well, so the registry matches the emptied variables.
        SaveSetting("WiFiSiStr", "Options", "SA_UserSound_Low", "") 'do not initialize COS sound here, needed for sa tooltip notice
        SaveSetting("WiFiSiStr", "Options", "SA_UserSound_Up", "") 'do not initialize COS sound here, needed for sa tooltip notice

        CheckSoundsChanges() 'Check for changes on sounds files names and delete potential invalid value file

        'COS Sound Alert
        If SA_UserSound_Low = "" Then
            SimpleButton21.ToolTip = "Select another wav file as alert sound..."
        End If
        If SA_UserSound_Low <> "" Then
            SimpleButton21.ToolTip = "Select another wav file as alert sound..." & vbCrLf & vbCrLf _
                                     & "Actually selected sound: [" & SA_UserSound_Low & "]" & vbCrLf _
                                     & "Select [Cancel] button in file dialog to restore the default sound alert"
        End If

        'UOS Sound Alert
        If SA_UserSound_Up = "" Then
            SimpleButton22.ToolTip = "Select another wav file as alert sound..."
        End If
        If SA_UserSound_Up <> "" Then
            SimpleButton22.ToolTip = "Select another wav file as alert sound..." & vbCrLf & vbCrLf _
                                     & "Actually selected sound: [" & SA_UserSound_Up & "]" & vbCrLf _
                                     & "Select [Cancel] button in file dialog to restore the default sound alert"
        End If

        'init limits for sa
        SA_SignalDown = False '= false, we init for both "signal down" and user is responsive.

        AffSoundsStats()

    End Sub

    Private Sub SpinEdit3_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpinEdit3.EditValueChanged

    End Sub

    Private Sub SpinEdit4_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpinEdit4.EditValueChanged

    End Sub

    ''' <summary>
    ''' Stores and saves the new low limit, then keeps it strictly below SA_Limit_Up. Example: with
    ''' Up at -75, entering -75 saves -75, shows the error, then sets the spin to -76. If that
    ''' assignment raises ValueChanged again, the handler re-runs and saves -76.
    ''' </summary>
    Private Sub SpinEdit3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpinEdit3.ValueChanged

        If AppStarting = True Then Exit Sub

        SA_Limit_Low = SpinEdit3.Value

        SaveSetting("WiFiSiStr", "Options", "SA_Limit_Low", SA_Limit_Low)

        ' The message names the low limit's partner "End Low Limit", which is the SA_Limit_Up
        ' value.
        If SA_Limit_Low >= SA_Limit_Up Then
            Label45.Text = "Limits Error" & vbCrLf & vbCrLf & _
                           "End Low Limit must be bigger than Low Limit..."
            ' Timer3 acts as a one-shot: its tick blanks Label45 and disables itself.
            Timer3.Interval = 2500
            Timer3.Enabled = True
        End If

        ' The step is only 1 dBm. When re-entered through ValueChanged, a value far above Up walks
        ' down one step per call (Up -75, input -70: -71, -72 … -76), saving each value.
        If SA_Limit_Low >= SA_Limit_Up Then SpinEdit3.Value = SA_Limit_Low - 1

        SA_SignalDown = False

    End Sub

    ''' <summary>
    ''' Mirror of SpinEdit3_ValueChanged for the end limit: it must stay strictly above
    ''' SA_Limit_Low, so Low -80 with input -80 is pushed to -79.
    ''' </summary>
    Private Sub SpinEdit4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpinEdit4.ValueChanged

        If AppStarting = True Then Exit Sub

        SA_Limit_Up = SpinEdit4.Value

        SaveSetting("WiFiSiStr", "Options", "SA_Limit_Up", SA_Limit_Up)

        If SA_Limit_Up <= SA_Limit_Low Then
            Label45.Text = "Limits Error" & vbCrLf & vbCrLf & _
                           "End Low Limit must be bigger than Low Limit..."
            Timer3.Interval = 2500
            Timer3.Enabled = True
        End If

        If SA_Limit_Up <= SA_Limit_Low Then SpinEdit4.Value = SA_Limit_Up + 1 'low limit must be < up limit... add 1 dbm

        SA_SignalDown = False

    End Sub

    ''' <summary>
    ''' Runs once per error: it hides the message and stops itself until a spin handler re-enables
    ''' it.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Enabled = False : Label45.Text = ""
    End Sub

    ''' <summary>
    ''' Toggling the limits display is persisted and applied at once through DisplayLimits.
    ''' </summary>
    Private Sub CheckEdit30_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit30.CheckedChanged

        If AppStarting = True Then Exit Sub

        SA_Limits_Levels_Display = CheckEdit30.Checked

        SaveSetting("WiFiSiStr", "Options", "SA_Limits_Levels_Display", SA_Limits_Levels_Display)

        DisplayLimits()

    End Sub

    ''' <summary>
    ''' Shows or hides the limit widgets, positions the markers and sets their colours. It reads
    ''' only globals (SA_Limits_Levels_Display, SA_Use, SA_Use_Average, SA_Use_Up, SA_Use_Themes,
    ''' both limits), so any handler can call it after changing one of them.
    ''' </summary>
    Public Sub DisplayLimits()

        Dim tmp As String = ""

        'display limits
        If SA_Limits_Levels_Display = True Then

            ' ProgressBarControl6 is shown for raw signal checks and ProgressBarControl7 for
            ' averages. At most one is visible, and only while SA_Use is True.
            If SA_Use_Average = False Then
                ProgressBarControl7.Visible = False
                ProgressBarControl6.Visible = SA_Use
            ElseIf SA_Use_Average = True Then
                ProgressBarControl6.Visible = False
                ProgressBarControl7.Visible = SA_Use
            End If

            Label46.Visible = SA_Use
            PanelControl24.Visible = SA_Use

            If SA_Use = True Then

                'position math
                LowPos = Math.Abs(SA_Limit_Low) * PanelControl24.Height / Math.Abs(ProgressBarControl5.Properties.Minimum)
                UpPos = Math.Abs(SA_Limit_Up) * PanelControl24.Height / Math.Abs(ProgressBarControl5.Properties.Minimum)

                'looks better
                If LowPos > PanelControl24.Height - 3 Then LowPos = PanelControl24.Height - 3
                If LowPos < 2 Then LowPos = 2
                If UpPos > PanelControl24.Height - 3 Then UpPos = PanelControl24.Height - 3
                If UpPos < 2 Then UpPos = 2

                'set to bottom
                Timer4.Enabled = False
                LowPosTemp = PanelControl24.Height - 3
                UpPosTemp = PanelControl24.Height - 3
                PanelControl19.Top = LowPosTemp
                PanelControl23.Top = UpPosTemp
                Timer4.Enabled = True

                ' The tooltip summarises both limits, whether they apply to raw checks or
                ' averages, and whether sounds play on one or both limits.
                tmp = vbCrLf & "Limits Current Status... " & vbCrLf & vbCrLf & _
                      "- Low Limit: " & SA_Limit_Low & " dBm" & vbCrLf & _
                      "- End Low Limit: " & SA_Limit_Up & " dBm"

                If SA_Use_Average = False Then
                    tmp = tmp & vbCrLf & vbCrLf & "- Limits applied on signal checks values."
                End If

                If SA_Use_Average = True Then
                    tmp = tmp & vbCrLf & vbCrLf & "- Limits applied on averages values."
                End If

                If SA_Use_Up = True Then
                    tmp = tmp & vbCrLf & "- Sounds enabled on both limits."
                End If

                If SA_Use_Up = False Then
                    tmp = tmp & vbCrLf & "- Sounds enabled on low limit only."
                End If

                ToolTipController2.SetToolTip(PanelControl24, tmp)

            End If

        ElseIf SA_Limits_Levels_Display = False Then
            ProgressBarControl6.Visible = False
            ProgressBarControl7.Visible = False
            Label46.Visible = False
            PanelControl24.Visible = False
        End If

        'colors
        If SA_Use_Themes = True Then
            PanelControl19.Appearance.BackColor = PanelControl1.Appearance.BackColor
            PanelControl19.Appearance.BackColor2 = PanelControl1.Appearance.BackColor2
            PanelControl23.Appearance.BackColor = PanelControl1.Appearance.BackColor
            PanelControl23.Appearance.BackColor2 = PanelControl1.Appearance.BackColor2
        ElseIf SA_Use_Themes = False Then
            PanelControl19.Appearance.BackColor = Color.Red
            PanelControl19.Appearance.BackColor2 = Color.Black
            PanelControl23.Appearance.BackColor = Color.Lime
            PanelControl23.Appearance.BackColor2 = Color.Black
        End If

    End Sub

    ''' <summary>
    ''' Switching themes is persisted, then DisplayLimits recolours the markers.
    ''' </summary>
    Private Sub CheckEdit31_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit31.CheckedChanged

        If AppStarting = True Then Exit Sub

        SA_Use_Themes = CheckEdit31.Checked

        SaveSetting("WiFiSiStr", "Options", "SA_Use_Themes", SA_Use_Themes)

        DisplayLimits()

    End Sub

    ''' <summary>
    ''' Moves each marker one pixel up per tick until it reaches its target. Example: Height 200
    ''' starts both at 197; Low reaches 160 after 37 ticks and waits while Up continues to 150, 47
    ''' ticks in all.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        If LowPosTemp > LowPos Then LowPosTemp -= 1
        If UpPosTemp > UpPos Then UpPosTemp -= 1

        ' The start point Height-3 is never below the clamped targets, so the counters land
        ' exactly on LowPos and UpPos. The timer stops only once both have arrived.
        If LowPosTemp <= LowPos And UpPosTemp <= UpPos Then Timer4.Enabled = False : PanelControl19.Top = LowPos : PanelControl23.Top = UpPos 'fixing bug (timer bug flash when obfuscated)

        PanelControl19.Top = LowPosTemp
        PanelControl23.Top = UpPosTemp

        'threaded
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Label30 and ProgressBarControl5 switch the statistics back to raw values; Label29 and
    ''' ProgressBarControl2 switch them to averages.
    ''' </summary>
    Private Sub Label30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.Click
        DispAveragesStats = False
        SaveSetting("WiFiSiStr", "Options", "DispAveragesStats", DispAveragesStats)
        AffAvStats()
        AffStats()
    End Sub

    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29.Click
        DispAveragesStats = True
        SaveSetting("WiFiSiStr", "Options", "DispAveragesStats", DispAveragesStats)
        AffAvStats()
        AffStats()
    End Sub

    ''' <summary>
    ''' Prefixes the min and max labels with "A" when averages are displayed, so the same two labels
    ''' serve both modes.
    ''' </summary>
    Public Sub AffAvStats()
        If DispAveragesStats = False Then
            Label28.Text = "-"
            Label27.Text = "+"
        ElseIf DispAveragesStats = True Then
            Label28.Text = "A -"
            Label27.Text = "A +"
        End If
    End Sub

    Private Sub ProgressBarControl5_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgressBarControl5.EditValueChanged

    End Sub

    Private Sub ProgressBarControl5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgressBarControl5.Click
        DispAveragesStats = False
        SaveSetting("WiFiSiStr", "Options", "DispAveragesStats", DispAveragesStats)
        AffAvStats()
        AffStats()
    End Sub

    Private Sub ProgressBarControl2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgressBarControl2.Click
        DispAveragesStats = True
        SaveSetting("WiFiSiStr", "Options", "DispAveragesStats", DispAveragesStats)
        AffAvStats()
        AffStats()
    End Sub

    Private Sub HyperLinkEdit2_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HyperLinkEdit2.OpenLink
    End Sub
    ''' <summary>
    ''' Hovering a link shows only its own picture: PictureEdit2 for HyperLinkEdit2, PictureEdit3
    ''' for HyperLinkEdit1. Leaving either link hides both pictures.
    ''' </summary>
    Private Sub HyperLinkEdit2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HyperLinkEdit2.MouseHover
        PictureEdit3.Visible = False
        PictureEdit2.Visible = True
    End Sub
    Private Sub HyperLinkEdit2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HyperLinkEdit2.MouseLeave
        PictureEdit3.Visible = False
        PictureEdit2.Visible = False
    End Sub
    Private Sub HyperLinkEdit1_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HyperLinkEdit1.OpenLink
    End Sub
    Private Sub HyperLinkEdit1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HyperLinkEdit1.MouseHover
        PictureEdit2.Visible = False
        PictureEdit3.Visible = True
    End Sub
    Private Sub HyperLinkEdit1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HyperLinkEdit1.MouseLeave
        PictureEdit3.Visible = False
        PictureEdit2.Visible = False
    End Sub

    Private Sub SpinEdit5_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpinEdit5.EditValueChanged

    End Sub

    ''' <summary>
    ''' Stores and saves the minimal value for the main progress bar; no range check is made here.
    ''' </summary>
    Private Sub SpinEdit5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpinEdit5.ValueChanged
        If AppStarting = True Then Exit Sub
        MainPB_MinimalValue = SpinEdit5.Value
        SaveSetting("WiFiSiStr", "Options", "MainPB_MinimalValue", MainPB_MinimalValue) 'registry write
    End Sub

#End Region

End Class
