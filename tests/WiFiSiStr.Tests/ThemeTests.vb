''' <summary>Job 11 (the themes editor, Form3) and job 12 (export and import in the settings window).</summary>
Public Class ThemeTests

    Public Sub New()
        Store.Clear()
        DefaultLang = "English"
        IniLanguages()
        SelLanguage()
        UserThemeChanged = False
        UserThemeBisChanged = False
    End Sub

    Private Function NewEditor() As Form3
        Dim f As New Form3
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Function Theme(name As String, key As String) As String
        Return GetSetting("WiFiSiStr_User_Themes", name, key, "")
    End Function

    ''' <summary>The themes Form3 lists.</summary>
    Private Shared Function Listed(f As Form3) As String()
        Return Enumerable.Range(0, f.ComboBoxEdit9.Properties.Items.Count).Select(Function(i) CStr(f.ComboBoxEdit9.Properties.Items(i))).ToArray()
    End Function

    Private Shared Sub SaveAs(f As Form3, name As String)
        f.TextEdit1.Text = name
        Using box As New Dialogs("OK")
            f.SimpleButton4.PerformClick()
            Assert.Equal("WiFi SiStr - User Themes: [" & name & "] has been saved as user theme.", box.Seen.Single())
        End Using
    End Sub

    <Fact>
    Public Sub EditorSavesAppliesAndDeletesThemes()
        UserColor(1) = Color.Red
        Using f As Form3 = NewEditor()
            Assert.Equal(Color.Red.ToArgb, f.ColorEdit1.Color.ToArgb)
            f.ColorEdit2.Color = Color.Blue
            Assert.Equal(Color.Blue.ToArgb, UserColor(2).ToArgb)
            Assert.Equal(Color.Blue.ToArgb, f.PanelControl1.Appearance.BackColor2.ToArgb)
            Assert.True(UserThemeChanged And UserThemeBisChanged)
            SaveAs(f, "My Theme")
            Assert.Equal(CStr(Color.Blue.ToArgb), Theme("My Theme", "UserColor2"))
            Assert.Equal(CStr(Color.Red.ToArgb), Theme("My Theme", "UserColor1"))

            f.ColorEdit1.Color = Color.Green
            SaveAs(f, "Other")
            Assert.Equal({"My Theme", "Other"}, Listed(f))
            f.ComboBoxEdit9.SelectedItem = "My Theme"
            Assert.Equal(Color.Red.ToArgb, f.ColorEdit1.Color.ToArgb)
            Assert.Equal(Color.Red.ToArgb, UserColor(1).ToArgb)
            Assert.Equal("My Theme", Theme("Options", "UserThemeInUseName"))
            Assert.Equal("2", Theme("Options", "UserThemesTotal"))

            Using box As New Dialogs("No")
                f.SimpleButton5.PerformClick()
            End Using
            Assert.Equal(2, f.ComboBoxEdit9.Properties.Items.Count)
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
        Using f As Form3 = NewEditor()
            f.CheckEdit3.Checked = True
            Assert.True(f.ComboBoxEdit10.Enabled)
            f.ComboBoxEdit10.SelectedIndex = 0
            SaveAs(f, "Styled")
            Assert.Equal("True", Theme("Styled", "Include_User_Style"))
            Assert.Equal("0", Theme("Styled", "SelectedStyle"))

            f.ColorEdit1.Color = Color.Green
            f.ComboBoxEdit8.SelectedIndex = 0
            f.SimpleButton3.PerformClick()
            Assert.Equal(1, f.ComboBoxEdit8.SelectedIndex)
            Assert.Equal(Color.Green.ToArgb, f.ColorEdit1.Color.ToArgb)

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
            f.TextEdit1.Text = "Ab"
            f.TextEdit1.SelectionStart = 2
            Using box As New Dialogs("OK")
                ' A typed "!": the key press, then the text change it brings.
                GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TextEdit1, {New KeyPressEventArgs("!"c)})
                f.TextEdit1.SelectedText = "!"
                Assert.Equal("Ab", f.TextEdit1.Text)
                Assert.StartsWith("WiFi SiStr - Save option: Invalid character.", box.Seen.Single())
            End Using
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
