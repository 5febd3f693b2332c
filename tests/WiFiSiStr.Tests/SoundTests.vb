''' <summary>Sound alerts, heard through the PlaySound stand-in's report on standard error.</summary>
Public Class SoundTests
    Implements IDisposable

    ''' <summary>
    ''' dup, dup2 and close come from libc. They let the test point file descriptor 2, standard
    ''' error, of the whole process at a file and then restore it.
    ''' </summary>
    Private Declare Function dup Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (ByVal fd As Integer, ByVal fd2 As Integer) As Integer
    Private Declare Function close Lib "libc" (ByVal fd As Integer) As Integer

    ''' <summary>
    ''' One temp file serves every capture; FileMode.Create empties it each time, so each capture
    ''' sees only its own output.
    ''' </summary>
    Private ReadOnly heardFile As String = IO.Path.GetTempFileName()

    ''' <summary>
    ''' Every test starts with the same alerts: alerts on with the up sound enabled, raw readings
    ''' rather than the average, and no day window. The limits are -80 low and -70 up, the signal is
    ''' not marked down, and both user sound paths are empty, so the bundled sounds apply.
    ''' </summary>
    Public Sub New()
        Store.FirstStart()
        MainWiFiSiStrScreenVisible = True
        WExport_Use = False
        TempVal = 0
        SA_Use = True : SA_Use_Up = True : SA_Use_Average = False : SA_DayOnly = False
        SA_Limit_Low = -80 : SA_Limit_Up = -70
        SA_SignalDown = False
        SA_UserSound_Low = "" : SA_UserSound_Up = ""
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' SA_Use is a shared global, so alerts are switched off again for whichever test runs
        ' next.
        SA_Use = False
        Environment.SetEnvironmentVariable("WIFISISTR_SIGNAL_FILE", Nothing)
    End Sub

    ''' <summary>Runs act and returns the file PlaySound reported meanwhile ("" for none).</summary>
    Private Function Played(act As Action) As String
        Using fs As New IO.FileStream(heardFile, IO.FileMode.Create)
            ' Keeping a duplicate of fd 2 before dup2 redirects it is what lets the Finally block
            ' put standard error back. close then frees the duplicate. Without this, all later
            ' error output would keep going into the capture file.
            Dim saved As Integer = dup(2)
            dup2(fs.SafeFileHandle.DangerousGetHandle().ToInt32(), 2)
            Try
                act()
            Finally
                dup2(saved, 2)
                close(saved)
            End Try
        End Using
        ' Only the last "PlaySound: " report counts; 11 is the length of that marker. What follows
        ' it is cut down to a file name, so "PlaySound: /x/SignalLow.wav" yields "SignalLow.wav".
        ' No output yields "".
        Dim text As String = IO.File.ReadAllText(heardFile).Trim()
        Return If(text = "", "", IO.Path.GetFileName(text.Substring(text.LastIndexOf("PlaySound: ") + 11)))
    End Function

    ''' <summary>Feeds each reading to one Timer2 tick and returns what PlaySound reported per tick.</summary>
    Private Function Heard(f As frmMain, readings As Integer()) As String()
        ' The signal file starts empty. Each reading is written inside the capture, just before
        ' its tick, so a sound is charged to the tick that caused it.
        Dim signal As String = Store.SignalFile("")
        Return readings.Select(Function(r) Played(Sub()
                                                      IO.File.WriteAllText(signal, CStr(r))
                                                      Store.Tick(f)
                                                  End Sub)).ToArray()
    End Function

    <Fact>
    Public Sub LowThenUpThenLowAtTheRightTicks()
        Using f As frmMain = Store.NewGauge()
            f.Timer2.Enabled = False
            ' With limits -80 and -70: -75 lies between them and stays silent, -82 goes below -80
            ' and plays the low sound, and -85 is still low and is not repeated. Then -75 is
            ' silent, -69 goes above -70 and plays the up sound, and -82 plays the low sound
            ' again.
            Assert.Equal({"", "SignalLow.wav", "", "", "SignalUp.wav", "SignalLow.wav"}, Heard(f, {-75, -82, -85, -75, -69, -82}))
        End Using
    End Sub

    <Fact>
    Public Sub NothingOutsideTheDayWindow()
        SA_DayOnly = True
        ' The window is one hour in the other half of the day: 1 PM to 2 PM before noon, otherwise
        ' 1 AM to 2 AM, so the current time is never inside it. Formatting with "t" and converting
        ' back keeps only the short time.
        Dim start As DateTime = If(Now.Hour < 12, #1:00:00 PM#, #1:00:00 AM#)
        SA_DayStart = CDate(Format(start, "t"))
        SA_DayEnd = CDate(Format(start.AddHours(1), "t"))
        Using f As frmMain = Store.NewGauge()
            f.Timer2.Enabled = False
            ' Outside the window, both a low crossing and an up crossing stay silent.
            Assert.Equal({"", "", ""}, Heard(f, {-82, -69, -82}))
        End Using
    End Sub

    <Fact>
    Public Sub AverageModeWaitsForTheFullWindow()
        ' In average mode the first 59 ticks are silent. The 60th tick, when the window first
        ' fills, plays the low sound for an average of -90.
        SA_Use_Average = True
        Using f As frmMain = Store.NewGauge()
            f.Timer2.Enabled = False
            Dim heardNow As String() = Heard(f, Enumerable.Repeat(-90, 60).ToArray())
            Assert.Equal(Enumerable.Repeat("", 59).Concat({"SignalLow.wav"}).ToArray(), heardNow)
        End Using
    End Sub

    <Fact>
    Public Sub AUserWavIsPlayedInsteadOfTheBundledOne()
        ' The user file is a copy of the bundled SignalLow.wav under a random name, so a match
        ' proves the user path was played rather than the bundled file.
        SA_UserSound_Low = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".wav")
        IO.File.Copy(IO.Path.Combine(Application.StartupPath, "Resource", "Sounds", "SignalLow.wav"), SA_UserSound_Low)
        Using f As frmMain = Store.NewGauge()
            f.Timer2.Enabled = False
            Assert.Equal({"", IO.Path.GetFileName(SA_UserSound_Low)}, Heard(f, {-75, -82}))
        End Using
    End Sub

    ''' <summary>The settings window, loaded from the alert settings above.</summary>
    Private Shared Function NewSettings() As frmSettings
        ' Show followed by one DoEvents lets the form finish loading before a test sets its
        ' controls.
        Dim s As New frmSettings
        s.Show()
        Application.DoEvents()
        Return s
    End Function

    <Fact>
    Public Sub SettingsKeepTheLowLimitBelowTheUpOne()
        Using s As frmSettings = NewSettings()
            ' SpinEdit4 is the up limit and SpinEdit3 the low one. A low limit of -75, equal to
            ' the up limit, is pushed down to -76 with a Limits Error. An up limit of -78, below
            ' the low one, is put back to -75. The globals and the store both end at -76 and -75.
            s.SpinEdit4.Value = -75
            s.SpinEdit3.Value = -75
            Assert.Equal(-76D, s.SpinEdit3.Value)
            Assert.StartsWith("Limits Error", s.Label45.Text)
            s.SpinEdit4.Value = -78
            Assert.Equal(-75D, s.SpinEdit4.Value)
            Assert.Equal({-76.0, -75.0}, {SA_Limit_Low, SA_Limit_Up})
            Assert.Equal({"-76", "-75"}, {Store.Setting("SA_Limit_Low"), Store.Setting("SA_Limit_Up")})
            s.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SettingsDayWindowAndDefaults()
        ' Non-default values, including a stored user sound, are set first so the reset can be
        ' seen to change them.
        SA_Use_Average = True : SA_Use_Themes = True : SA_Limit_Low = -85
        SA_DayStart = #9:00:00 AM# : SA_DayEnd = #7:00:00 PM#
        SaveSetting("WiFiSiStr", "Options", "SA_UserSound_Low", "mine.wav")
        Using s As frmSettings = NewSettings()
            ' Valid start and end times are stored at once, as CStr of each time.
            s.TimeEdit1.Time = #8:00:00 AM#
            s.TimeEdit2.Time = #10:00:00 PM#
            Assert.Equal({CStr(#8:00:00 AM#), CStr(#10:00:00 PM#)}, {Store.Setting("SA_DayStart"), Store.Setting("SA_DayEnd")})
            ' A start of 10 PM, equal to the end, is refused with a Daytime Error, and 8 AM stays
            ' in both the global and the store.
            s.TimeEdit1.Time = #10:00:00 PM#
            Assert.StartsWith("Daytime Error", s.Label45.Text)
            Assert.Equal(#8:00:00 AM#, SA_DayStart)
            Assert.Equal(CStr(#8:00:00 AM#), Store.Setting("SA_DayStart"))

            ' Store.Handle calls the handler by reflection because the button sits on a panel that
            ' is not shown. The reset leaves only CheckEdit28 checked. It stores -80 and -75, 9 AM
            ' and 7 PM, and clears the user sound.
            Store.Handle(s, "SimpleButton25_Click")
            Assert.Equal("Sounds Turned Off", s.Label45.Text)
            Assert.Equal({False, False, False, True, False}, {s.CheckEdit26.Checked, s.CheckEdit27.Checked, s.CheckEdit29.Checked, s.CheckEdit28.Checked, s.CheckEdit31.Checked})
            Dim keys As String() = {"SA_Use", "SA_Use_Up", "SA_Use_Average", "SA_DayOnly", "SA_Use_Themes", "SA_Limit_Low", "SA_Limit_Up", "SA_DayStart", "SA_DayEnd", "SA_UserSound_Low"}
            Assert.Equal({"False", "False", "False", "True", "False", "-80", "-75", CStr(#9:00:00 AM#), CStr(#7:00:00 PM#), ""}, keys.Select(AddressOf Store.Setting))
            s.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SettingsChooseASoundTestBothAndRestoreTheBundledOne()
        ' The low sound is chosen as a copy of SignalUp.wav, with Dialogs answering the file
        ' dialog with Open and that path.
        Dim wav As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".wav")
        IO.File.Copy(IO.Path.Combine(Application.StartupPath, "Resource", "Sounds", "SignalUp.wav"), wav)
        Using s As frmSettings = NewSettings()
            Using box As New Dialogs("Open", wav)
                Store.Handle(s, "SimpleButton21_Click")
            End Using
            Assert.Equal(wav, Store.Setting("SA_UserSound_Low"))
            ' SimpleButton23 tests the low sound and plays the chosen file; SimpleButton24 tests
            ' the up sound and plays the bundled SignalUp.wav.
            Assert.Equal(IO.Path.GetFileName(wav), Played(Sub() Store.Handle(s, "SimpleButton23_Click")))
            Assert.Equal("SignalUp.wav", Played(Sub() Store.Handle(s, "SimpleButton24_Click")))
            ' Cancelling the dialog clears the user low sound, so the low test falls back to the
            ' bundled SignalLow.wav.
            Using box As New Dialogs("Cancel")
                Store.Handle(s, "SimpleButton21_Click")
            End Using
            Assert.Equal("", Store.Setting("SA_UserSound_Low"))
            Assert.Equal("SignalLow.wav", Played(Sub() Store.Handle(s, "SimpleButton23_Click")))
            s.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ASoundThatCannotBePlayedShowsTheWarning()
        ' A lone surrogate cannot be passed to PlaySound as text, so the call itself fails.
        SA_UserSound_Up = ChrW(&HD800) & ".wav"
        ' Dialogs answers the message box with OK and records its text; exactly one warning must
        ' be seen.
        Using box As New Dialogs("OK")
            PlayUpSound()
            Assert.Equal("WiFi SiStr: There was an error - Unable to play the sound alert", box.Seen.Single())
        End Using
    End Sub

End Class
