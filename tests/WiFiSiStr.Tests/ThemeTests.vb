''' <summary>The themes editor (Form3) and the export and import in the settings window.</summary>
Public Class ThemeTests

    Public Sub New()
        Store.FirstStart()
        ' Both change flags are shared globals that the tests read after edits, so they start
        ' False.
        UserThemeChanged = False
        UserThemeBisChanged = False
    End Sub

    Private Function NewEditor() As Form3
        ' Show followed by one DoEvents lets Form3 finish loading before the test reads it.
        Dim f As New Form3
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Theme(name As String, key As String) As String
        ' Each theme is its own section in the WiFiSiStr_User_Themes store, and "Options" there
        ' holds shared values such as the total; a missing key reads as "".
        Return GetSetting("WiFiSiStr_User_Themes", name, key, "")
    End Function

    ''' <summary>The themes Form3 lists.</summary>
    Private Shared Function Listed(f As Form3) As String()
        ' The items of ComboBoxEdit9, in list order, as strings.
        Return Enumerable.Range(0, f.ComboBoxEdit9.Properties.Items.Count).Select(Function(i) CStr(f.ComboBoxEdit9.Properties.Items(i))).ToArray()
    End Function

    Private Shared Sub SaveAs(f As Form3, name As String)
        ' The name typed in TextEdit1 is saved with SimpleButton4; exactly one confirmation must
        ' appear, and Dialogs answers it with OK.
        f.TextEdit1.Text = name
        Using box As New Dialogs("OK")
            f.SimpleButton4.PerformClick()
            Assert.Equal("WiFi SiStr - User Themes: [" & name & "] has been saved as user theme.", box.Seen.Single())
        End Using
    End Sub

    <Fact>
    Public Sub EditorSavesAppliesAndDeletesThemes()
        ' UserColor(1) is set before the editor opens, so ColorEdit1 can be seen loading from it.
        UserColor(1) = Color.Red
        Using f As Form3 = NewEditor()
            Assert.Equal(Color.Red.ToArgb, f.ColorEdit1.Color.ToArgb)
            ' Changing a ColorEdit writes the global at once, previews the color as
            ' PanelControl1's BackColor2, and sets both change flags.
            f.ColorEdit2.Color = Color.Blue
            Assert.Equal(Color.Blue.ToArgb, UserColor(2).ToArgb)
            Assert.Equal(Color.Blue.ToArgb, f.PanelControl1.Appearance.BackColor2.ToArgb)
            Assert.True(UserThemeChanged And UserThemeBisChanged)
            SaveAs(f, "My Theme")
            ' Colors are stored as the text of ToArgb under UserColor1, UserColor2 and so on.
            Assert.Equal(CStr(Color.Blue.ToArgb), Theme("My Theme", "UserColor2"))
            Assert.Equal(CStr(Color.Red.ToArgb), Theme("My Theme", "UserColor1"))

            ' The second theme differs only in ColorEdit1, so selecting "My Theme" afterwards must
            ' bring red back.
            f.ColorEdit1.Color = Color.Green
            SaveAs(f, "Other")
            Assert.Equal({"My Theme", "Other"}, Listed(f))
            ' Selecting a saved theme loads it into the editor and the global, and records it as
            ' the theme in use; the total counts 2.
            f.ComboBoxEdit9.SelectedItem = "My Theme"
            Assert.Equal(Color.Red.ToArgb, f.ColorEdit1.Color.ToArgb)
            Assert.Equal(Color.Red.ToArgb, UserColor(1).ToArgb)
            Assert.Equal("My Theme", Theme("Options", "UserThemeInUseName"))
            Assert.Equal("2", Theme("Options", "UserThemesTotal"))

            ' Deleting asks first: No keeps both themes.
            Using box As New Dialogs("No")
                f.SimpleButton5.PerformClick()
            End Using
            Assert.Equal(2, f.ComboBoxEdit9.Properties.Items.Count)
            ' Yes shows the theme's name, removes it from the list and the store, and stores
            ' UserThemeInUse as False.
            Using box As New Dialogs("Yes")
                f.SimpleButton5.PerformClick()
                Assert.StartsWith("WiFi SiStr - User Themes: This action will delete the following theme: " & vbNewLine & "[My Theme]", box.Seen.Single())
            End Using
            Assert.Equal({"Other"}, Listed(f))
            Assert.Equal("", Theme("My Theme", "UserColor1"))
            Assert.Equal("False", Theme("Options", "UserThemeInUse"))
        End Using
    End Sub

    <Fact>
    Public Sub EditorKeepsTheStyleAndResets()
        ' SelectedStyle "0" shows as Solid. CheckEdit3 enables the style box, and index 1 previews
        ' Broken.
        SelectedStyle = "0"
        Using f As Form3 = NewEditor()
            Assert.Equal(New Size(434, 537), f.ClientSize)
            Assert.Equal(New Point(290, 506), f.SimpleButton1.Location)
            Assert.Equal("Solid", f.ComboBoxEdit10.Text)
            Assert.Equal(DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid, f.ProgressBarControl1.Properties.ProgressViewStyle)
            f.CheckEdit3.Checked = True
            Assert.True(f.ComboBoxEdit10.Enabled)
            f.ComboBoxEdit10.SelectedIndex = 1
            Assert.Equal("Broken", f.ComboBoxEdit10.Text)
            Assert.Equal(DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken, f.ProgressBarControl1.Properties.ProgressViewStyle)
            f.ComboBoxEdit10.SelectedIndex = 0
            ' Saved with the style included, the theme stores Include_User_Style True and
            ' SelectedStyle 0.
            SaveAs(f, "Styled")
            Assert.Equal("True", Theme("Styled", "Include_User_Style"))
            Assert.Equal("0", Theme("Styled", "SelectedStyle"))

            f.ColorEdit1.Color = Color.Green
            ' With ComboBoxEdit8 at 0, SimpleButton3 moves it to 1 and leaves ColorEdit1 green.
            f.ComboBoxEdit8.SelectedIndex = 0
            f.SimpleButton3.PerformClick()
            Assert.Equal(1, f.ComboBoxEdit8.SelectedIndex)
            Assert.Equal(Color.Green.ToArgb, f.ColorEdit1.Color.ToArgb)

            ' SimpleButton6, confirmed with Yes, empties the list. It resets ColorEdit1 to
            ' LightCyan, unchecks the style, and erases the saved theme.
            Using box As New Dialogs("Yes")
                f.SimpleButton6.PerformClick()
            End Using
            Assert.Equal(0, f.ComboBoxEdit9.Properties.Items.Count)
            Assert.Equal(Color.LightCyan.ToArgb, f.ColorEdit1.Color.ToArgb)
            Assert.False(f.CheckEdit3.Checked)
            Assert.Equal("", Theme("Styled", "UserColor1"))
        End Using
    End Sub

    <Fact>
    Public Sub EditorRefusesInvalidCharacters()
        Using f As Form3 = NewEditor()
            ' The caret is placed after "Ab" so the typed character would land at the end.
            f.TextEdit1.Text = "Ab"
            f.TextEdit1.SelectionStart = 2
            Using box As New Dialogs("OK")
                ' A typed "!": the key press, then the text change it brings.
                GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TextEdit1, {New KeyPressEventArgs("!"c)})
                ' The refused "!" leaves the text at "Ab" and shows one warning.
                f.TextEdit1.SelectedText = "!"
                Assert.Equal("Ab", f.TextEdit1.Text)
                Assert.StartsWith("WiFi SiStr - Save option: Invalid character.", box.Seen.Single())
            End Using
            ' A "/" set as the whole text passes the key check and is only caught on save, where
            ' nothing is listed or stored.
            f.TextEdit1.Text = "Bad/Name"
            Using box As New Dialogs("OK")
                f.SimpleButton4.PerformClick()
                Assert.StartsWith("WiFi SiStr - Save option: There is (are) invalid character(s)", box.Seen.Single())
            End Using
            Assert.Equal(0, f.ComboBoxEdit9.Properties.Items.Count)
            Assert.Equal("", Theme("Bad/Name", "UserColor1"))
        End Using
    End Sub

End Class

''' <summary>The export and import in the settings window, and the OBLELIN program.</summary>
Public Class ThemeFileTests
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own random folder, which the
    ''' constructor creates.
    ''' </summary>
    Private ReadOnly _dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Store.Clear()
        Directory.CreateDirectory(_dir)
    End Sub

    Private Shared Function Theme(name As String, key As String) As String
        Return GetSetting("WiFiSiStr_User_Themes", name, key, "")
    End Function

    ''' <summary>A theme stored as Form3 stores one, with the author of the global options.</summary>
    Private Shared Sub MakeTheme(name As String)
        ' Colors UserColor1 to UserColor15, without 13, hold -1001 to -1015. Eight alignment keys
        ' hold 2, and the style is included with SelectedStyle 0. UserThemesTotal is written as 1
        ' on every call.
        SaveSetting("WiFiSiStr", "Options", "ThemeAuthor", "Ann")
        SaveSetting("WiFiSiStr_User_Themes", "Names", name, "")
        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemesTotal", "1")
        For p As Integer = 1 To 15
            If p <> 13 Then SaveSetting("WiFiSiStr_User_Themes", name, "UserColor" & p, CStr(-1000 - p))
        Next
        For Each k As String In {"Align_Buttons", "Align_Main0", "Align_Main1", "Align_Main2", "Align_Main3", "Align_Sub1", "Align_Sub2", "Align_Tips"}
            SaveSetting("WiFiSiStr_User_Themes", name, k, "2")
        Next
        SaveSetting("WiFiSiStr_User_Themes", name, "Include_User_Style", "True")
        SaveSetting("WiFiSiStr_User_Themes", name, "SelectedStyle", "0")
    End Sub

    ''' <summary>The settings window with its theme list loaded and an export folder chosen.</summary>
    Private Function NewSettings(folder As String) As frmSettings
        ' Load_Themes fills CheckedListBoxControl1 with the stored themes, and TextEdit2 holds the
        ' folder the export checks.
        Dim s As New frmSettings
        s.Show()
        s.Load_Themes()
        s.TextEdit2.Text = folder
        ' strSelPath is set by the folder dialog (SimpleButton9), which a test cannot drive.
        GetType(frmSettings).GetField("strSelPath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(s, folder)
        Return s
    End Function

    ''' <summary>A click on a button of a tab page that is not shown (PerformClick needs it shown).</summary>
    Private Shared Sub Click(b As Control)
        ' Control.OnClick runs the button's Click handlers even though the control is not visible.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, {EventArgs.Empty})
    End Sub

    Private Shared Function Lines(name As String) As String()
        ' Expected file lines, in order: auth, thna, uc01 to uc15 without 13 and with two-digit
        ' numbers, the eight alignment keys, wius=1 and wsse=0. This order matches MakeTheme's
        ' values, so uc01=-1001.
        Dim l As New List(Of String) From {"auth=Ann", "thna=" & name}
        For p As Integer = 1 To 15
            If p <> 13 Then l.Add("uc" & Format(p, "00") & "=" & (-1000 - p))
        Next
        l.AddRange({"wwab=2", "wam0=2", "wam1=2", "wam2=2", "wam3=2", "was1=2", "was2=2", "wwat=2", "wius=1", "wsse=0"})
        Return l.ToArray()
    End Function

    <Fact>
    Public Sub ExportWritesOneFilePerCheckedTheme()
        MakeTheme("Sunset")
        MakeTheme("Dawn")
        Using s As frmSettings = NewSettings(_dir)
            Assert.Equal(2, s.CheckedListBoxControl1.ItemCount)
            Using box As New Dialogs("OK")
                ' With nothing checked, the export warns and writes no file.
                Click(s.SimpleButton8)
                Assert.Equal("WiFi SiStr - Export User Themes: You must select one or more themes in the list in order to use this option.", box.Seen.Single())
            End Using
            Assert.Empty(Directory.GetFiles(_dir))
            ' SimpleButton10 checks both themes, as Label47 reports. After SimpleButton12, only
            ' Sunset is checked.
            Click(s.SimpleButton10)
            Assert.Equal("2 themes on 2 selected", s.Label47.Text)
            Click(s.SimpleButton12)
            For i As Integer = 0 To 1
                If CStr(s.CheckedListBoxControl1.Items(i).Value) = "Sunset" Then s.CheckedListBoxControl1.Items(i).CheckState = CheckState.Checked
            Next
            ' An empty path warns and writes nothing.
            s.TextEdit2.Text = ""
            Using box As New Dialogs("OK")
                Click(s.SimpleButton8)
                Assert.Equal("WiFi SiStr - Export User Themes: You must define the path first in order to use this option.", box.Seen.Single())
            End Using
            Assert.Empty(Directory.GetFiles(_dir))
            s.TextEdit2.Text = _dir
            Click(s.SimpleButton8)
            Assert.Equal("Theme successfully Exported", s.Label21.Text)
            s.Close()
        End Using
        ' Only the checked theme is written, as its name plus .oblelin.
        Assert.Equal({Path.Combine(_dir, "Sunset.oblelin")}, Directory.GetFiles(_dir))
        Assert.Equal(Lines("Sunset"), File.ReadAllLines(Path.Combine(_dir, "Sunset.oblelin")))
    End Sub

    <Fact>
    Public Sub ImportStoresTheThemeAndReimportReplacesIt()
        Dim file As String = Path.Combine(_dir, "Sea.oblelin")
        IO.File.WriteAllLines(file, Lines("Sea"))
        MakeTheme("Other")
        Using s As frmSettings = NewSettings(_dir)
            Using box As New Dialogs("Open", file)
                ' Importing Sea next to the stored Other lists both themes and raises the total to
                ' 2. auth is stored as UserThemeAuthor, uc14 as UserColor14, and wius=1 as
                ' Include_User_Style True.
                s.ImportThemesNow()
            End Using
            Assert.Equal("Theme successfully Imported", s.Label21.Text)
            Assert.Equal({"Other", "Sea"}, Enumerable.Range(0, s.CheckedListBoxControl1.ItemCount).Select(Function(i) CStr(s.CheckedListBoxControl1.Items(i).Value)))
            s.Close()
        End Using
        Assert.Equal("2", Theme("Options", "UserThemesTotal"))
        Assert.Equal("Ann", Theme("Sea", "UserThemeAuthor"))
        Assert.Equal("-1014", Theme("Sea", "UserColor14"))
        Assert.Equal("True", Theme("Sea", "Include_User_Style"))

        ' A key absent from the file is added, then the same file is imported again. The key
        ' vanishes and the total stays 2, so the section is replaced, not added a second time.
        SaveSetting("WiFiSiStr_User_Themes", "Sea", "Leftover", "x")
        Using s As frmSettings = NewSettings(_dir)
            Using box As New Dialogs("Open", file)
                s.ImportThemesNow()
            End Using
            s.Close()
        End Using
        Assert.Equal("2", Theme("Options", "UserThemesTotal"))
        Assert.Equal("", Theme("Sea", "Leftover"))
        Assert.Equal("-1001", Theme("Sea", "UserColor1"))

        ' A file without a name, and one that cannot be opened (locked here), store nothing and say so.
        Dim before As String = Dump()
        Dim noName As String = Path.Combine(_dir, "Noname.oblelin")
        IO.File.WriteAllLines(noName, Lines("Sea").Where(Function(l) Not l.StartsWith("thna=")))
        ' FileShare.None on the open stream keeps the import from opening the file. Both the
        ' nameless file and the locked one must fail with a message and leave the store as it was.
        Using s As frmSettings = NewSettings(_dir), locked As New FileStream(file, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            For Each name As String In {noName, file}
                Using box As New Dialogs("Open", name)
                    s.ImportThemesNow()
                End Using
                Assert.StartsWith("There was an error during import.", s.Label21.Text)
            Next
            s.Close()
        End Using
        Assert.Equal(before, Dump())
    End Sub

    ''' <summary>Form1 as the OBLELIN program starts it with a file name.</summary>
    Private Shared Function Oblelin(fileName As String) As WiFi_SiStr_OBLELIN.Form1
        ' Form1 reads the file name from modMain.wifisistrFileName, so it is set before the form
        ' is created and shown.
        WiFi_SiStr_OBLELIN.modMain.wifisistrFileName = fileName
        Dim f As New WiFi_SiStr_OBLELIN.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Dump() As String
        Dim all As New Text.StringBuilder
        For Each section As String In {"Options", "Names", "Sea"}
            ' GetAllSettings returns Nothing for a missing section, which is skipped, so an empty
            ' store dumps as "".
            Dim values(,) As String = GetAllSettings("WiFiSiStr_User_Themes", section)
            If values Is Nothing Then Continue For
            For i As Integer = 0 To values.GetUpperBound(0)
                all.AppendLine(section & "/" & values(i, 0) & "=" & values(i, 1))
            Next
        Next
        Return all.ToString()
    End Function

    <Fact>
    Public Sub OblelinImportsTheFileAsTheSettingsWindowDoes()
        Dim file As String = Path.Combine(_dir, "Sea.oblelin")
        IO.File.WriteAllLines(file, Lines("Sea"))
        Using s As frmSettings = NewSettings(_dir)
            Using box As New Dialogs("Open", file)
                s.ImportThemesNow()
            End Using
            s.Close()
        End Using
        ' The store is dumped after the settings-window import, then cleared and filled again by
        ' Form1 from the same file. Both dumps must match.
        Dim bySettings As String = Dump()
        Store.Clear()
        Using f As WiFi_SiStr_OBLELIN.Form1 = Oblelin(file)
            Assert.Equal("Theme: Sea", f.Label1.Text)
            Assert.Equal("Author: Ann", f.Label2.Text)
            Assert.Equal("Theme successfully Imported", f.Label3.Text)
            ' Button1 closes Form1, which disposes it.
            f.Button1.PerformClick()
            Assert.True(f.IsDisposed)
        End Using
        Assert.Equal(bySettings, Dump())
        Assert.Contains("Sea/UserColor15=-1015", bySettings)
        ' Form3 lists the imported theme from the store.
        Using f As Form3 = New Form3
            f.Show()
            Assert.Equal(1, f.ComboBoxEdit9.Properties.Items.Count)
            Assert.Equal("Sea", f.ComboBoxEdit9.Properties.Items(0))
        End Using
    End Sub

    <Fact>
    Public Sub OblelinRefusesNoFileAndAFileWithoutName()
        ' An empty name, a missing file and a file without thna each give their message, and the
        ' final dump shows nothing was stored.
        Using f As WiFi_SiStr_OBLELIN.Form1 = Oblelin("")
            Assert.StartsWith("No theme file was given.", f.Label3.Text)
        End Using
        Using f As WiFi_SiStr_OBLELIN.Form1 = Oblelin(Path.Combine(_dir, "missing.oblelin"))
            Assert.StartsWith("The file was not found:", f.Label3.Text)
        End Using
        Dim file As String = Path.Combine(_dir, "Noname.oblelin")
        IO.File.WriteAllLines(file, Lines("Sea").Where(Function(l) Not l.StartsWith("thna=")))
        Using f As WiFi_SiStr_OBLELIN.Form1 = Oblelin(file)
            Assert.StartsWith("The file holds no theme name (thna=).", f.Label3.Text)
        End Using
        Assert.Equal("", Dump())
    End Sub

End Class
