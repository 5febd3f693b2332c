''' <summary>The EULA, the single instance and dragging with magnets.</summary>
Public Class StartTests

    Public Sub New()
        Store.FirstStart()
    End Sub

    <Fact>
    Public Sub EulaListsTheLanguagesAndAgreeRecordsAcceptance()
        ' The size, the button position and the count of 17 languages are checked as the form lays
        ' them out. The list index is the language's place in LangListEng minus one.
        Using f As New Eula
            f.Show()
            Assert.Equal(New Drawing.Size(476, 421), f.ClientSize)
            Assert.Equal(New Drawing.Point(342, 396), f.Button1.Location)
            Assert.Equal(17, f.ComboBoxEdit1.Properties.Items.Count)
            f.ComboBoxEdit1.SelectedIndex = Array.IndexOf(LangListEng, "French") - 1
            ' Picking a language stores DefaultLang at once and relabels Button1 with
            ' LangStrings(54).
            Assert.Equal("French", Store.Setting("DefaultLang"))
            Assert.Equal(LangStrings(54), f.Button1.Text)
            f.Button1.PerformClick()
        End Using
        ' Agreeing sets the global, stores "True", and stores the program version as OldVersion.
        Assert.True(UserAcceptEula)
        Assert.Equal("True", Store.Setting("UserAcceptEula"))
        Assert.Equal(Store.ProgramVersion(), Store.Setting("OldVersion"))
    End Sub

    <Fact>
    Public Sub EulaDeclineRecordsNothing()
        Using f As New Eula
            f.Show()
            ' Button2 declines, so neither the global nor the store records acceptance.
            f.Button2.PerformClick()
        End Using
        Assert.False(UserAcceptEula)
        Assert.Equal("", Store.Setting("UserAcceptEula"))
    End Sub

    ''' <summary>Starts the program as the README does, as a process of its own with this test's settings store.</summary>
    Private Shared Function StartCopy() As Process
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        ' Runs the file named "WiFi SiStr" in the test's base directory, with the quoted path of
        ' the exe as its argument. UseShellExecute is False, so the file is started directly.
        Return Process.Start(New ProcessStartInfo(Path.Combine(dir, "WiFi SiStr"), """" & Path.Combine(dir, "WiFi SiStr.exe") & """") With {.UseShellExecute = False})
    End Function

    ''' <summary>The X windows whose name matches, as xdotool finds them.</summary>
    Private Shared Function Windows(name As String) As String()
        ' The name is a pattern that xdotool matches, hence the ^ and $ anchors used by callers.
        ' xdotool prints one id per line, and dropping empty entries gives an empty array when
        ' nothing matches.
        Dim p As Process = Process.Start(New ProcessStartInfo("xdotool", "search --name """ & name & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim ids As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return ids.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub ASecondCopyEndsUnlessMultiInstance()
        ' The EULA is accepted first so neither copy stops at the dialog. The six-second sleep
        ' lets the first copy start before the second one tries.
        Store.AcceptEula()
        Dim first As Process = StartCopy()
        Dim second As Process = Nothing
        Try
            Threading.Thread.Sleep(6000)
            second = StartCopy()
            Assert.True(Store.WaitFor(Function() Windows("^WiFi SiStr - v" & Store.ProgramVersion() & "$").Length > 0, 20000))
            ' Clicking inside the second copy's OK message, 5 pixels in, must make that copy exit
            ' within 5 s while the first keeps running.
            Process.Start("xdotool", "mousemove --window " & Windows("^OK$")(0) & " 5 5 click 1").WaitForExit()
            Assert.True(second.WaitForExit(5000))
            Assert.False(first.HasExited)

            ' With ChMultiInstance stored as True, a new copy must still be running after 8 s.
            SaveSetting("WiFiSiStr", "Options", "ChMultiInstance", True)
            second = StartCopy()
            Assert.False(second.WaitForExit(8000))
        Finally
            ' Any copy still running is killed, whether or not an assertion failed.
            For Each p As Process In {first, second}
                If p IsNot Nothing AndAlso Not p.HasExited Then p.Kill()
            Next
        End Try
    End Sub

    <Fact>
    Public Sub GaugeSnapsToTheBordersAndSavesItsPlace()
        Using f As frmMain = Store.NewGauge()
            ' DockScale is 5. Pressing at (10,10) and moving to (30,20) shifts the form by
            ' (20,10), to (120,110).
            Assert.Equal(5, DockScale)
            f.Left = 100 : f.Top = 100
            f.DownWiFi(10, 10)
            f.MoveWiFi(30, 20)
            Assert.Equal(New Drawing.Point(120, 110), f.Location)
            ' Left 6 moved by -3 gives 3, which is within 5 of the border and snaps to 0. The top
            ' is moved to 4 the same way and also snaps to 0.
            f.Left = 6
            f.MoveWiFi(7, 10)
            Assert.Equal(0, f.Left)
            f.Left = 100
            f.MoveWiFi(10, 10 - f.Top + 4)
            Assert.Equal(0, f.Top)
            Dim area As Drawing.Rectangle = Screen.PrimaryScreen.WorkingArea
            ' Ending 8 pixels short of the right edge, a move of +4 leaves a gap of 4, which snaps
            ' flush to the edge. The final place is stored as WiFiLeft and WiFiTop.
            f.Top = 100 : f.Left = area.Width - f.Width - 8
            f.MoveWiFi(14, 10)
            Assert.Equal(area.Width - f.Width, f.Left)
            Assert.Equal(CStr(f.Left), Store.Setting("WiFiLeft"))
            Assert.Equal(CStr(f.Top), Store.Setting("WiFiTop"))
        End Using
    End Sub

End Class
