''' <summary>Job 7, sound alerts, heard through the PlaySound stand-in's report on standard error.</summary>
Public Class SoundTests
    Implements IDisposable

    Private Declare Function dup Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (ByVal fd As Integer, ByVal fd2 As Integer) As Integer

    Private ReadOnly heardFile As String = IO.Path.GetTempFileName()

    Public Sub New()
        Store.Clear()
        DefaultLang = "English"
        IniLanguages()
        SelLanguage()
        MainWiFiSiStrScreenVisible = True
        WExport_Use = False
        TempVal = 0
        SA_Use = True : SA_Use_Up = True : SA_Use_Average = False : SA_DayOnly = False
        SA_Limit_Low = -80 : SA_Limit_Up = -70
        SA_SignalDown = False
        SA_UserSound_Low = "" : SA_UserSound_Up = ""
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SA_Use = False
        Environment.SetEnvironmentVariable("WIFISISTR_SIGNAL_FILE", Nothing)
    End Sub

    ''' <summary>Feeds each reading to one Timer2 tick and returns what PlaySound reported per tick.</summary>
    Private Function Heard(f As frmMain, readings As Integer()) As String()
        Dim signal As String = Store.SignalFile("")
        Dim result As New List(Of String)
        Using fs As New IO.FileStream(heardFile, IO.FileMode.Create)
            Dim saved As Integer = dup(2)
            dup2(fs.SafeFileHandle.DangerousGetHandle().ToInt32(), 2)
            Try
                For Each r As Integer In readings
                    Dim before As Long = fs.Length
                    IO.File.WriteAllText(signal, CStr(r))
                    Store.Tick(f)
                    Using rd As New IO.FileStream(heardFile, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                        rd.Position = before
                        Dim text As String = New IO.StreamReader(rd).ReadToEnd().Trim()
                        result.Add(If(text = "", "", IO.Path.GetFileName(text.Substring(text.LastIndexOf("PlaySound: ") + 11))))
                    End Using
                Next
            Finally
                dup2(saved, 2)
            End Try
        End Using
        Return result.ToArray()
    End Function

    <Fact>
    Public Sub LowThenUpThenLowAtTheRightTicks()
        Using f As frmMain = Store.NewGauge()
            f.Timer2.Enabled = False
            Assert.Equal({"", "SignalLow.wav", "", "", "SignalUp.wav", "SignalLow.wav"}, Heard(f, {-75, -82, -85, -75, -69, -82}))
        End Using
    End Sub

    <Fact>
    Public Sub NothingOutsideTheDayWindow()
        SA_DayOnly = True
        Dim start As DateTime = If(Now.Hour < 12, #1:00:00 PM#, #1:00:00 AM#)
        SA_DayStart = CDate(Format(start, "t"))
        SA_DayEnd = CDate(Format(start.AddHours(1), "t"))
        Using f As frmMain = Store.NewGauge()
            f.Timer2.Enabled = False
            Assert.Equal({"", "", ""}, Heard(f, {-82, -69, -82}))
        End Using
    End Sub

    <Fact>
    Public Sub AverageModeWaitsForTheFullWindow()
        SA_Use_Average = True
        Using f As frmMain = Store.NewGauge()
            f.Timer2.Enabled = False
            Dim heardNow As String() = Heard(f, Enumerable.Repeat(-90, 60).ToArray())
            Assert.Equal(Enumerable.Repeat("", 59).Concat({"SignalLow.wav"}).ToArray(), heardNow)
        End Using
    End Sub

    <Fact>
    Public Sub AUserWavIsPlayedInsteadOfTheBundledOne()
        SA_UserSound_Low = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".wav")
        IO.File.Copy(IO.Path.Combine(Application.StartupPath, "Resource", "Sounds", "SignalLow.wav"), SA_UserSound_Low)
        Using f As frmMain = Store.NewGauge()
            f.Timer2.Enabled = False
            Assert.Equal({"", IO.Path.GetFileName(SA_UserSound_Low)}, Heard(f, {-75, -82}))
        End Using
    End Sub

End Class
