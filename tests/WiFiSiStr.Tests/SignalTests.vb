''' <summary>The gauge, the statistics and the log export.</summary>
Public Class SignalTests
    Implements IDisposable

    ''' <summary>
    ''' Each test starts from an empty settings store with English texts. The shared globals are
    ''' reset too: screen visible, bar minimum -100, refresh speed 2, sound alerts and log export
    ''' off, and every statistic at 0. Without this, a value left by one test would carry into the
    ''' next.
    ''' </summary>
    Public Sub New()
        Store.FirstStart()
        MainWiFiSiStrScreenVisible = True
        MainPB_MinimalValue = -100
        RefreshSpeed = 2
        SA_Use = False
        WExport_Use = False
        TempVal = 0
        StatValAverage = 0 : StatValMin = 0 : StatValMax = 0 : StatAvValMin = 0 : StatAvValMax = 0
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Store.SignalFile points this variable at a temp file, so clearing it keeps a later test
        ' from reading this test's reading.
        Environment.SetEnvironmentVariable("WIFISISTR_SIGNAL_FILE", Nothing)
    End Sub

    <Fact>
    Public Sub WFsReadsTheAdapterAndZeroWithoutOne()
        ' The same file is reused: first it holds "-45", then it is emptied, and an empty file
        ' must read as 0.0.
        Dim file As String = Store.SignalFile("-45")
        Assert.Equal(-45.0, New WFs().GetSignalStrength())
        IO.File.WriteAllText(file, "")
        Assert.Equal(0.0, New WFs().GetSignalStrength())
    End Sub

    <Fact>
    Public Sub GaugeFollowsTheReadingOnEachTick()
        ' The gauge's own timer is running here, so WaitFor pumps messages until a real tick
        ' changes the label, allowing up to 3000 ms for each of the three states. An empty file
        ' shows "---" and drops the bar to MainPB_MinimalValue, which is -100 from the
        ' constructor.
        Dim file As String = Store.SignalFile("-45")
        Using f As frmMain = Store.NewGauge()
            Assert.True(Store.WaitFor(Function() f.Label2.Text = "-45 dBm", 3000))
            Assert.Equal(-45, f.ProgressBarControl1.Position)
            IO.File.WriteAllText(file, "-72")
            Assert.True(Store.WaitFor(Function() f.Label2.Text = "-72 dBm", 3000))
            Assert.Equal(-72, f.ProgressBarControl1.Position)
            IO.File.WriteAllText(file, "")
            Assert.True(Store.WaitFor(Function() f.Label2.Text = "---", 3000))
            Assert.Equal(MainPB_MinimalValue, f.ProgressBarControl1.Position)
        End Using
    End Sub

    <Fact>
    Public Sub MinusOneIsNoSignalAndMinusTwoAReading()
        Dim file As String = Store.SignalFile("-1")
        Using f As frmMain = Store.NewGauge()
            ' The timer is stopped so only Store.Tick drives the gauge and each step is exact.
            ' Only -1 counts as no signal; -2 is shown as a normal reading.
            f.Timer2.Enabled = False
            Store.Tick(f)
            Assert.Equal("---", f.Label2.Text)
            Assert.Equal(MainPB_MinimalValue, f.ProgressBarControl1.Position)
            IO.File.WriteAllText(file, "-2")
            Store.Tick(f)
            Assert.Equal("-2 dBm", f.Label2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RefreshSpeedSetsThePollingIntervalOnTheNextTick()
        Store.SignalFile("-50")
        Using f As frmMain = Store.NewGauge()
            ' With RefreshSpeed 2 the interval starts at 500 ms. Setting the global changes
            ' nothing until the next tick: speed 1 then gives 1000 ms and speed 3 gives 100 ms.
            f.Timer2.Enabled = False
            Assert.Equal(500, f.Timer2.Interval)
            For Each pair As Integer() In {New Integer() {1, 1000}, New Integer() {3, 100}}
                RefreshSpeed = pair(0)
                Store.Tick(f)
                Assert.Equal(pair(1), f.Timer2.Interval)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AverageAndRecordsStartAfterSixtySamples()
        Using f As frmMain = Store.NewGauge()
            f.Timer2.Enabled = False
            For k As Integer = 1 To 59
                ' CalcAverages is fed directly: odd k gives -70 and even k gives -50, so 59 calls
                ' give 30 of -70 and 29 of -50.
                f.CalcAverages(If(k Mod 2 = 0, -50, -70))
            Next
            ' With only 59 samples the average stays at 1000 and no average record is stored, so
            ' averaging waits until 60 samples exist.
            Assert.Equal(1000, StatValAverage)
            Assert.Equal("", Store.Setting("StatAvValMin"))
            f.CalcAverages(-50)
            ' 30 readings of -70 and 30 of -50.
            Assert.Equal(-60, StatValAverage)
            ' The first full average, -60, becomes both the lowest and the highest average, and
            ' each record gets its date.
            Assert.Equal(-60, StatAvValMin)
            Assert.Equal("-60", Store.Setting("StatAvValMax"))
            Assert.NotEqual("", Store.Setting("StatAvValMinDate"))
            Assert.NotEqual("", Store.Setting("StatAvValMaxDate"))
            ' Raw records only from the 61st reading on.
            Assert.Equal("", Store.Setting("StatValMin"))
            ' The 61st pushes out the first (-70): (29 * -70 + 30 * -50 - 110) / 60 = -60.7, stored as -61.
            f.CalcAverages(-110)
            Assert.Equal(-61, StatValAverage)
            Assert.Equal("-61", Store.Setting("StatAvValMin"))
            Assert.Equal("-60", Store.Setting("StatAvValMax"))
            ' The first raw reading recorded, -110, sets both the raw minimum and the raw maximum.
            Assert.Equal("-110", Store.Setting("StatValMin"))
            Assert.Equal("-110", Store.Setting("StatValMax"))
            Assert.NotEqual("", Store.Setting("StatValMinDate"))
            ' -30 raises only the raw maximum; the minimum stays at -110.
            f.CalcAverages(-30)
            Assert.Equal("-110", Store.Setting("StatValMin"))
            Assert.Equal("-30", Store.Setting("StatValMax"))
            Assert.NotEqual("", Store.Setting("StatValMaxDate"))
        End Using
    End Sub

    <Fact>
    Public Sub ExportLogsAppendsTheDailyLine()
        ' A fresh temp folder is stored as strSelPathLogs so the log lands in a place the test can
        ' read back.
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        SaveSetting("WiFiSiStr", "Options", "strSelPathLogs", folder)
        Using f As frmMain = Store.NewGauge()
            f.Timer2.Enabled = False
            ' The second argument picks the line: False writes "Signal strength" and True writes
            ' "Signal average", and -61.5 keeps its decimal.
            f.ExportLogs(-45, False)
            f.ExportLogs(-61.5, True)
        End Using
        ' Both calls append to the same file, named WiFiSiStr_ plus today's date as yyyy_MM_dd.
        ' Each line is a bracketed prefix, the text, and " dBm " with a trailing space.
        Dim lines As String() = IO.File.ReadAllLines(IO.Path.Combine(folder, "WiFiSiStr_" & Format(Now, "yyyy_MM_dd") & ".log"))
        Assert.Equal(2, lines.Length)
        Assert.Matches("^\[.+\] Signal strength: -45 dBm $", lines(0))
        Assert.Matches("^\[.+\] Signal average: -61.5 dBm $", lines(1))
    End Sub

End Class
