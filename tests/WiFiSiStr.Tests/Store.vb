''' <summary>Helpers for the tests: the settings store and the gauge as the program starts it.</summary>
Module Store
    ''' <summary>Removes every WiFi SiStr setting, so a test starts from an empty store.</summary>
    Sub Clear()
        For Each app As String In {"WiFiSiStr", "WiFiSiStr_User_Themes"}
            Try
                DeleteSetting(app)
            Catch ex As ArgumentException
            End Try
        Next
    End Sub

    ''' <summary>An empty store and the English texts, as at a first start.</summary>
    Sub FirstStart()
        Clear()
        DefaultLang = "English"
        IniLanguages()
        SelLanguage()
    End Sub

    ''' <summary>Records the EULA as accepted for this version, so frmMain starts without the dialog.</summary>
    Sub AcceptEula()
        EulaAgree(True)
    End Sub

    ''' <summary>The program's version as its own code reads Application.ProductVersion.</summary>
    Function ProgramVersion() As String
        Return Diagnostics.FileVersionInfo.GetVersionInfo(GetType(frmMain).Assembly.Location).ProductVersion
    End Function

    ''' <summary>A shown gauge, as My.Application starts it.</summary>
    Function NewGauge() As frmMain
        AcceptEula()
        Dim f As New frmMain
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Runs one tick of the gauge's Timer2, as its timer does.</summary>
    Sub Tick(f As frmMain)
        Handle(f, "Timer2_Tick")
    End Sub

    ''' <summary>Runs a form's private event handler, as its event does (for controls on hidden panels).</summary>
    Sub Handle(form As Form, handler As String)
        form.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {form, EventArgs.Empty})
    End Sub

    Function Setting(key As String) As String
        Return GetSetting("WiFiSiStr", "Options", key, "")
    End Function

    ''' <summary>Points the signal stand-in at a new file holding reading (Nothing: no adapter).</summary>
    Function SignalFile(reading As String) As String
        Dim path As String = IO.Path.GetTempFileName()
        If reading IsNot Nothing Then File.WriteAllText(path, reading) Else File.Delete(path)
        Environment.SetEnvironmentVariable("WIFISISTR_SIGNAL_FILE", path)
        Return path
    End Function

    ''' <summary>Pumps messages until done() holds or ms milliseconds pass.</summary>
    Function WaitFor(done As Func(Of Boolean), ms As Integer) As Boolean
        Dim sw As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        While Not done()
            If sw.ElapsedMilliseconds > ms Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return True
    End Function
End Module
