''' <summary>The update checks and the news, through the update-server stand-in.</summary>
Public Class UpdateTests
    Implements IDisposable

    ''' <summary>
    ''' A random temp folder per test instance holds the files the server process serves; xUnit
    ''' builds a fresh instance for each test.
    ''' </summary>
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private server As Diagnostics.Process
    Private port As Integer

    Public Sub New()
        Store.FirstStart()
        ' Served versions are compared against this fixed local version. The tests serve one above
        ' it, one equal and one below.
        LocalVersionID = "2.5.3421.19765"
        IO.Directory.CreateDirectory(folder)
        ' A free port, then the stand-in on it, reached the way the program's WebClient goes out.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        ' Binding to port 0 lets the system pick a free port. The listener is stopped at once so
        ' the server process can bind the same port.
        probe.Start()
        port = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        ' CodeBase is a URI, so LocalPath turns it into the folder that holds UpdateServer.exe
        ' next to the test assembly.
        Dim exe As String = IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(UpdateTests).Assembly.CodeBase).LocalPath), "UpdateServer.exe")
        Dim psi As New Diagnostics.ProcessStartInfo("mono", """" & exe & """ " & port & " """ & folder & """")
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        server = Diagnostics.Process.Start(psi)
        ' Reading the server's first output line blocks until it is ready, so no request is sent
        ' before it listens.
        server.StandardOutput.ReadLine()
        ' The default proxy sends WebRequest-based traffic, including WebClient's, to the local
        ' server whatever host the program asks for.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & port)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopServer()
        ' ChkUpdatesByUser is shared state; resetting it keeps one test's user check from carrying
        ' into the next.
        ChkUpdatesByUser = False
    End Sub

    Private Sub StopServer()
        ' Kill is only called on a running process. Waiting for exit makes later "unreachable"
        ' assertions see the server fully gone.
        If Not server.HasExited Then server.Kill() : server.WaitForExit()
    End Sub

    Private Sub Serve(name As String, text As String)
        IO.File.WriteAllText(IO.Path.Combine(folder, name), text)
    End Sub

    <Fact>
    Public Sub ChckUpdtComparesPartByPart()
        ' The comparison goes part by part. A last part of 19766 against 19765 gives "new" and
        ' stores the found version. "2.6" is newer despite having fewer parts. Equal or lower
        ' gives "uptodate" and clears the found version. Empty input gives "na".
        Assert.Equal("new", ChckUpdt(True, "2.5.3421.19766"))
        Assert.Equal("2.5.3421.19766", UpdateVersionFound)
        Assert.Equal("new", ChckUpdt(True, "2.6"))
        Assert.Equal("uptodate", ChckUpdt(True, "2.5.3421.19765"))
        Assert.Equal("", UpdateVersionFound)
        Assert.Equal("uptodate", ChckUpdt(True, "2.5.3421.19764"))
        Assert.Equal("na", ChckUpdt(True, ""))
    End Sub

    <Fact>
    Public Sub UserCheckShowsTheNewVersionAndCloses()
        Serve("version.log", "2.5.3421.19766" & vbCrLf)
        ChkUpdatesByUser = True
        Dim f As New frmUpdt
        f.Show()
        Assert.Equal(LangStrings(66), f.Label1.Text)
        ' A close while the window fades in and checks is refused, and the window stays.
        f.Close()
        Assert.False(f.IsDisposed)
        Dim expected As String = LangStrings(28) & vbNewLine & vbNewLine & "2.5.3421.19766"
        ' The check finishes after Show returns, so WaitFor polls for up to 10 s until the label
        ' holds the new-version text and the version.
        Assert.True(Store.WaitFor(Function() f.Label1.Text = expected, 10000))
        Assert.True(f.HyperLinkEdit1.Visible)
        f.SimpleButton4.PerformClick()
        ' Closing may either dispose or only hide the window, so either counts.
        Assert.True(Store.WaitFor(Function() f.IsDisposed OrElse Not f.Visible, 5000))
    End Sub

    <Fact>
    Public Sub UserCheckUpToDateAndUnreachable()
        ChkUpdatesByUser = True
        Using f As New frmUpdt
            f.Show()
            ' Calling StartUpdChecking and DisplayResults directly makes each case synchronous. An
            ' equal version shows the up-to-date text with no link. A missing file and a stopped
            ' server both show the same error text.
            Serve("version.log", "2.5.3421.19765")
            f.StartUpdChecking()
            f.DisplayResults()
            Assert.Equal(LangStrings(29), f.Label1.Text)
            Assert.False(f.HyperLinkEdit1.Visible)
            IO.File.Delete(IO.Path.Combine(folder, "version.log"))
            f.StartUpdChecking()
            f.DisplayResults()
            Assert.Equal(LangStrings(27), f.Label1.Text)
            StopServer()
            f.StartUpdChecking()
            f.DisplayResults()
            Assert.Equal(LangStrings(27), f.Label1.Text)
            Assert.False(UpdateMessageReached)
        End Using
    End Sub

    <Fact>
    Public Sub AutomaticCheckRecordsTheTimeAndOpensNothingWhenUpToDate()
        Serve("version.log", "2.5.3421.19765")
        AutoChckUpdates = True
        ' The last-check time is set far in the past; after the call it must have moved to the
        ' present.
        AutoChckUpdatesLast = #1/1/2000#
        ChckUpdateAtStart()
        Assert.Equal("uptodate", ChckUpdateResult)
        Assert.True(AutoChckUpdates)
        Assert.True(AutoChckUpdatesLast > Now.AddMinutes(-1))
        ' An up-to-date result leaves no update window open.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(x) TypeOf x Is frmUpdt)
    End Sub

    <Fact>
    Public Sub ReadNewsReturnsTheServedTextOrNothing()
        Serve("news.txt", "Some news")
        Assert.Equal("Some news", ReadNews())
        StopServer()
        ' With the server stopped, ReadNews returns an empty string instead of throwing.
        Assert.Equal("", ReadNews())
    End Sub

    <Fact>
    Public Sub AutomaticCheckShowsANewVersionAtOnce()
        Serve("version.log", "2.5.3421.19766" & vbCrLf)
        AutoChckUpdates = True
        Dim before As DateTime = Now
        Dim shown As String = Nothing
        ' frmUpdt is shown modally: a timer notes its text and closes it once it has faded in.
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        Dim f As frmUpdt = Application.OpenForms.OfType(Of frmUpdt)().FirstOrDefault()
                                        If f Is Nothing Then Return
                                        If shown Is Nothing Then shown = f.Label1.Text
                                        ' The first sighting captures Label1. The click waits
                                        ' until SimpleButton4 is enabled, that is until the
                                        ' fade-in has ended.
                                        If f.SimpleButton4.Enabled Then f.SimpleButton4.PerformClick()
                                    End Sub
            closer.Start()
            ' ChckUpdateAtStart blocks in the modal window until the timer closes it.
            ChckUpdateAtStart()
        End Using
        Assert.Equal(LangStrings(30) & vbNewLine & vbNewLine & "2.5.3421.19766", shown)
        ' Finding a new version turns automatic checks off and still records the check time.
        Assert.False(AutoChckUpdates)
        Assert.True(AutoChckUpdatesLast >= before)
    End Sub

    <Fact>
    Public Sub SettingsNewsButtonShowsSavesAndKeepsTheNews()
        Serve("news.txt", "Some news")
        Using s As New frmSettings
            s.Show()
            Store.Handle(s, "SimpleButton20_Click")
            ' The memo shows the news after a leading newline. The raw text is saved as
            ' LastOnlineNews, and Label36 repeats the saved check time.
            Assert.Equal(vbNewLine & "Some news", s.MemoEdit1.Text)
            Assert.Equal("Some news", Store.Setting("LastOnlineNews"))
            Assert.True(CDate(Store.Setting("LastOnlineNewsCheck")) > Now.AddMinutes(-1))
            Assert.Equal("Last Online Check " & Store.Setting("LastOnlineNewsCheck"), s.Label36.Text)
            s.Close()
        End Using
        StopServer()
        Using s As New frmSettings
            s.Show()
            ' A new settings window loads the saved news. A failed fetch replaces only the memo
            ' text, and the saved news stays.
            Assert.Equal(vbNewLine & "Some news", s.MemoEdit1.Text)
            Store.Handle(s, "SimpleButton20_Click")
            Assert.Equal(vbNewLine & vbNewLine & "WiFi SiStr couldn't reach the server." & vbNewLine & vbNewLine & "Check your Internet connection, your security settings or try again later...", s.MemoEdit1.Text)
            Assert.Equal("Some news", Store.Setting("LastOnlineNews"))
            s.Close()
        End Using
    End Sub

End Class
