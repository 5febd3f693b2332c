''' <summary>The tray, the balloon and About.</summary>
Public Class TrayTests

    ''' <summary>
    ''' Each test starts from the first-start settings, then forces the balloon flag, the
    ''' signal-check flag and the visible flag on, so the hide and toggle assertions do not rest on
    ''' defaults.
    ''' </summary>
    Public Sub New()
        Store.FirstStart()
        ShowTrayMessage = True
        TrayIconAnimate = True
        MainWiFiSiStrScreenVisible = True
    End Sub

    ''' <summary>
    ''' Runs the gauge's fade to the tray to its end. A timer answers each balloon LaunchBalloon
    ''' opens (modal): it ticks "do not show again" when asked, then clicks Close. Returns how many
    ''' balloons opened.
    ''' </summary>
    Private Function HideToTray(f As frmMain, doNotShowAgain As Boolean) As Integer
        ' The Tick lambda captures this counter, so increments made on the timer's ticks are read
        ' back after the loop.
        Dim seen As Integer = 0
        ' The balloon is shown modally from inside ExitEffect, so the timer's ticks are pumped by
        ' that modal loop while the fade call is blocked.
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   Dim b As frmBalloon = Nothing
                                   For Each o As Form In Application.OpenForms
                                       If TypeOf o Is frmBalloon Then b = o
                                   Next
                                   ' No balloon yet, or one not yet visible, means there is
                                   ' nothing to answer; the tick returns and the next tick, 50 ms
                                   ' later, tries again.
                                   If b Is Nothing OrElse Not b.Visible Then Exit Sub
                                   seen += 1
                                   b.CheckEdit1.Checked = doNotShowAgain
                                   b.SimpleButton1.PerformClick()
                               End Sub
            t.Start()
            ' Each ExitEffect call advances the fade until the gauge hides. The cap of 200 calls
            ' ends the loop if the form never hides, instead of hanging the test.
            For i As Integer = 1 To 200
                If Not f.Visible Then Exit For
                f.ExitEffect()
            Next
        End Using
        Return seen
    End Function

    ''' <summary>The icon frmMain loaded for a band (its WiFiSignal_ field); the shipped .ico files are all alike.</summary>
    Private Function BandIcon(f As frmMain, name As String) As Drawing.Icon
        ' Reflection reads the private instance field, so Assert.Same can compare against the
        ' exact Icon object the form loaded for that band.
        Return GetType(frmMain).GetField("WiFiSignal_" & name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
    End Function

    <Fact>
    Public Sub HidingToTheTrayShowsTheIconAndTheBalloonUntilItIsDeclined()
        Using f As frmMain = Store.NewGauge()
            ' The first hide has "do not show again" ticked, so exactly one balloon opens. The
            ' hidden state and ShowTrayMessage are then both saved as False.
            Assert.Equal(1, HideToTray(f, True))
            Assert.False(f.Visible)
            Assert.True(f.NotifyIcon1.Visible)
            Assert.Equal("False", Store.Setting("MainWiFiSiStrScreenVisible"))
            Assert.False(ShowTrayMessage)
            Assert.Equal("False", Store.Setting("ShowTrayMessage"))

            ' After showing the form again, ShowTrayMessage is now False, so the second hide opens
            ' no balloon and the counter stays 0. The tray icon still appears.
            f.Show()
            Assert.Equal(0, HideToTray(f, False))
            Assert.False(f.Visible)
            Assert.True(f.NotifyIcon1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TrayIconFollowsTheBandOfTheReading()
        Using f As frmMain = Store.NewGauge()
            ' A reading of -63 maps to band 06 and -95 to band 01. A reading of 0 takes the Off
            ' icon and the "No Signal" tooltip.
            f.DisplayTrayIcons(-63)
            Assert.Same(BandIcon(f, "06"), f.NotifyIcon1.Icon)
            Assert.Equal("WiFi SiStr" & vbCrLf & "Signal Strength: -63dBm", f.NotifyIcon1.Text)
            f.DisplayTrayIcons(-95)
            Assert.Same(BandIcon(f, "01"), f.NotifyIcon1.Icon)
            f.DisplayTrayIcons(0)
            Assert.Same(BandIcon(f, "Off"), f.NotifyIcon1.Icon)
            Assert.Equal("WiFi SiStr" & vbCrLf & "Signal Strength: No Signal", f.NotifyIcon1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EnableSignalCheckTogglesAndSaves()
        Using f As frmMain = Store.NewGauge()
            ' Two clicks test both directions of the toggle. Each click writes the setting. While
            ' checking is off, the tooltip says so.
            f.MenuItem10.PerformClick()
            Assert.False(TrayIconAnimate)
            Assert.False(f.MenuItem10.Checked)
            Assert.Equal("False", Store.Setting("TrayIconAnimate"))
            Assert.Equal("WiFi SiStr" & vbCrLf & "Signal strength checking turned off", f.NotifyIcon1.Text)
            f.MenuItem10.PerformClick()
            Assert.True(TrayIconAnimate)
            Assert.Equal("True", Store.Setting("TrayIconAnimate"))
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionInTheColoursItIsGiven()
        ' These calls fill the globals that frmAbout reads. The three colours set after them
        ' overwrite the theme values, so the assertions show the form takes the globals as they
        ' stand when it opens.
        ExtractVersion()
        SelectedTheme = "0"
        AboutandBalloonColors()
        About_PC1_BckCol1 = Drawing.Color.Khaki
        About_PC1_BckCol2 = Drawing.Color.DimGray
        TTabFont = Drawing.Color.Crimson
        Using a As New frmAbout
            a.Show()
            ' Label3 is checked against a literal version string. Label1 is built from the program
            ' version, the edition and the code ID.
            Assert.Equal("v2.5.3.1", a.Label3.Text)
            Assert.Contains("Version: " & Store.ProgramVersion(), a.Label1.Text)
            Assert.Contains(ChEdition, a.Label1.Text)
            Assert.Contains(CodeID, a.Label1.Text)
            Assert.Equal(Drawing.Color.Khaki, a.PanelControl1.Appearance.BackColor)
            Assert.Equal(Drawing.Color.DimGray, a.PanelControl1.Appearance.BackColor2)
            Assert.Equal(Drawing.Color.Crimson, a.Label1.ForeColor)
            ' The button colour is not set in this test, so it comes from theme "0" through
            ' AboutandBalloonColors.
            Assert.Equal(Drawing.Color.LightCyan, a.SimpleButton1.Appearance.BackColor)
            Assert.Equal(LangStrings(26), a.SimpleButton1.Text)
            a.SimpleButton1.PerformClick()
            Assert.False(a.Visible)
        End Using
    End Sub

End Class
