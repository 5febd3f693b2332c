' Stores, lists, applies and removes named colour-and-layout themes in the Visual Basic per-user
' settings store, under the application name WiFiSiStr_User_Themes. Each theme has its own section
' holding colour ARGB values and alignment numbers. Its name is a key in the Names section, and
' the Options section records which theme is in use and how many exist. A save runs from the save
' button through name checks, SaveUserTheme, AddUserTheme, LoadUserThemes and SelectUserTheme, in
' that order. ApplyUserThemes reads a section back into the UserColor array and the alignment
' fields, and both it and SaveUserTheme end by calling AboutandBalloonColors.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    Sub SaveUserTheme(ByVal UserThemeName As String)

        ' Str gives a positive number a leading space, so Trim(Str(1)) turns " 1" into "1" and the
        ' key becomes UserColor1. Each colour is stored as the integer from ToArgb. Editors 1 to
        ' 12, 14 and 15 are written, the same keys ApplyUserThemes reads back.
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(1)), ColorEdit1.Color.ToArgb)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(2)), ColorEdit2.Color.ToArgb)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(3)), ColorEdit3.Color.ToArgb)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(4)), ColorEdit4.Color.ToArgb)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(5)), ColorEdit5.Color.ToArgb)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(6)), ColorEdit6.Color.ToArgb)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(7)), ColorEdit7.Color.ToArgb)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(8)), ColorEdit8.Color.ToArgb)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(9)), ColorEdit9.Color.ToArgb)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(10)), ColorEdit10.Color.ToArgb)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(11)), ColorEdit11.Color.ToArgb)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(12)), ColorEdit12.Color.ToArgb)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(14)), ColorEdit14.Color.ToArgb)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(15)), ColorEdit15.Color.ToArgb)

        ' The alignment fields are written as they stand now, and ApplyUserThemes restores them
        ' with its own default for any key a theme lacks.
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Main0", Align_Main0)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Main1", Align_Main1)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Main2", Align_Main2)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Main3", Align_Main3)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Sub1", Align_Sub1)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Sub2", Align_Sub2)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Buttons", Align_Buttons)
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Tips", Align_Tips)

        ' The flag is always written, so a theme saved again without it no longer applies its old
        ' style. The style is written only when the flag is True.
        SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "Include_User_Style", Include_User_Style)
        If Include_User_Style Then
            SaveSetting("WiFiSiStr_User_Themes", UserThemeName, "SelectedStyle", ComboBoxEdit10.SelectedIndex)
        End If

        ' For a new theme this count is taken before AddUserTheme registers the name, so it stays
        ' one short until LoadUserThemes writes it again.
        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemesTotal", ComboBoxEdit9.Properties.Items.Count)

        UserThemeChanged = True
        UserThemeBisChanged = True
        AboutandBalloonColors()

    End Sub

    Sub ApplyUserThemes(ByVal UserThemeName As String)

        ' GetSetting returns text, which is converted to the Integer that Color.FromArgb needs.
        ' When a key is missing, the named colour's ARGB value is used instead, so a theme without
        ' UserColor14 gets Lavender.
        UserColor(9) = Color.FromArgb(GetSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(9)), Color.SlateGray.ToArgb))
        UserColor(1) = Color.FromArgb(GetSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(1)), Color.LightCyan.ToArgb))
        UserColor(2) = Color.FromArgb(GetSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(2)), Color.SlateGray.ToArgb))
        UserColor(3) = Color.FromArgb(GetSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(3)), Color.Black.ToArgb))
        UserColor(4) = Color.FromArgb(GetSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(4)), Color.Black.ToArgb))
        UserColor(5) = Color.FromArgb(GetSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(5)), Color.SlateGray.ToArgb))
        UserColor(6) = Color.FromArgb(GetSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(6)), Color.SlateGray.ToArgb))
        UserColor(7) = Color.FromArgb(GetSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(7)), Color.SlateGray.ToArgb))
        UserColor(8) = Color.FromArgb(GetSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(8)), Color.LightCyan.ToArgb))
        UserColor(10) = Color.FromArgb(GetSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(10)), Color.SlateGray.ToArgb))
        UserColor(11) = Color.FromArgb(GetSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(11)), Color.Black.ToArgb))
        UserColor(12) = Color.FromArgb(GetSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(12)), Color.SlateGray.ToArgb))
        UserColor(14) = Color.FromArgb(GetSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(14)), Color.Lavender.ToArgb))
        UserColor(15) = Color.FromArgb(GetSetting("WiFiSiStr_User_Themes", UserThemeName, "UserColor" & Trim(Str(15)), Color.LightCyan.ToArgb))

        ' A missing alignment key falls back to the number given here, such as 2 for Align_Main1
        ' and 0 for Align_Sub1.
        Align_Main0 = GetSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Main0", 1)
        Align_Main1 = GetSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Main1", 2)
        Align_Main2 = GetSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Main2", 3)
        Align_Main3 = GetSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Main3", 1)
        Align_Sub1 = GetSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Sub1", 0)
        Align_Sub2 = GetSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Sub2", 1)
        Align_Buttons = GetSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Buttons", 1)
        Align_Tips = GetSetting("WiFiSiStr_User_Themes", UserThemeName, "Align_Tips", 1)

        ' SelectedStyle changes only for themes saved with the style flag set; otherwise it keeps
        ' the value it had before this call.
        If GetSetting("WiFiSiStr_User_Themes", UserThemeName, "Include_User_Style", False) Then
            SelectedStyle = GetSetting("WiFiSiStr_User_Themes", UserThemeName, "SelectedStyle", "1")
        End If
        AboutandBalloonColors()

    End Sub

    Sub LoadUserThemes()

        ' Any statement that raises an error is skipped, and execution goes on with the following
        ' statement.
        On Error Resume Next
        Dim Index As Integer
        Dim ThemeNames(,) As String

        ' The list is cleared and rebuilt from scratch, with BeginUpdate and EndUpdate grouping
        ' the additions into one update.
        ComboBoxEdit9.Properties.Items.BeginUpdate()
        ComboBoxEdit9.Properties.Items.Clear()
        ComboBoxEdit9.Reset()
        ComboBoxEdit9.ResetText()
        ComboBoxEdit9.Refresh()
        ' GetAllSettings returns a two-column array of key and value pairs. Column 0 holds the
        ' theme names, which AddUserTheme registers as keys with empty values.
        ThemeNames = GetAllSettings("WiFiSiStr_User_Themes", "Names")
        For Index = LBound(ThemeNames, 1) To UBound(ThemeNames, 1)
            ComboBoxEdit9.Properties.Items.Add(ThemeNames(Index, 0))
        Next Index
        ComboBoxEdit9.Properties.Items.EndUpdate()
        ComboBoxEdit9.Refresh()
        System.Windows.Forms.Application.DoEvents()
        ' This is written after the rebuild, so the count matches the names now listed and
        ' replaces the counts written earlier by AddUserTheme or ResetUserTheme in the same save
        ' or delete.
        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemesTotal", ComboBoxEdit9.Properties.Items.Count)

    End Sub

    Sub DeleteUserTheme(ByVal UserThemeName As String)

        ' Both the name entry and the theme's own section are removed. Any exception, such as one
        ' for a setting that is not there, is caught and ignored, so the reset and the list
        ' refresh below still run.
        Try
            DeleteSetting("WiFiSiStr_User_Themes", "Names", UserThemeName)
            DeleteSetting("WiFiSiStr_User_Themes", UserThemeName)
        Catch Excep As Exception
        End Try
        ' ResetUserTheme clears the in-use record, and then LoadUserThemes rebuilds the list
        ' without the deleted name.
        ResetUserTheme()
        LoadUserThemes()

    End Sub

    Sub AddUserTheme(ByVal UserThemeName As String)

        ' Marks the theme as the one in use and registers its name as a key in Names.
        ' LoadUserThemes takes only the keys, so the empty value plays no part there.
        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUse", True)
        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUseName", UserThemeName)
        SaveSetting("WiFiSiStr_User_Themes", "Names", UserThemeName, "")
        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemesTotal", ComboBoxEdit9.Properties.Items.Count)

    End Sub

    Sub ResetUserTheme()

        ' Clears the in-use record and disables SimpleButton5. CheckUserTheme enables it again
        ' only when the in-use flag is True and a non-empty name is stored.
        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUse", False)
        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUseName", "")
        SimpleButton5.Enabled = False
        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemesTotal", ComboBoxEdit9.Properties.Items.Count)

    End Sub

    Sub SelectUserTheme(ByVal UserThemeName As String)

        ' Errors are ignored here, so a name that cannot be selected does not raise from this
        ' method.
        On Error Resume Next
        ComboBoxEdit9.SelectedItem = UserThemeName
        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemesTotal", ComboBoxEdit9.Properties.Items.Count)

    End Sub

    Sub CheckUserTheme()

        ' Both conditions must hold: the in-use flag is True and a name is stored. ResetUserTheme
        ' writes False and an empty name, so after a reset nothing is selected here.
        If GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUse", False) Then
            If GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUseName", "") <> "" Then
                SelectUserTheme(GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUseName", ""))
                SimpleButton5.Enabled = True
            End If
        End If

    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click

        ' The pointer keeps its horizontal position and moves down by the button's height before
        ' the save runs.
        Dim pt As Point = Cursor.Position
        pt = New Point(pt.X, Cursor.Position.Y + SimpleButton4.Height)
        Cursor.Position = pt
        ClickedTheSaveButton()

    End Sub

    Sub ClickedTheSaveButton()

        Dim i As Object
        Dim UserThemeName As Object
        Dim UserThemeCheck As Char
        Dim UserMessageBoxSave As Object

        UserThemeName = TextEdit1.Text

        ' Each character must be a letter, digit, whitespace or control character. For example,
        ' "Dark Blue 2" passes, while "Dark-Blue" stops at the hyphen and nothing is saved.
        For i = 1 To Len(UserThemeName)
            UserThemeCheck = Mid(UserThemeName, i, 1)
            If Not Char.IsLetterOrDigit(UserThemeCheck) And Not Char.IsWhiteSpace(UserThemeCheck) And Not Char.IsControl(UserThemeCheck) Then
                MessageBox.Show("There is (are) invalid character(s) in the name you typed." & vbCrLf & _
                                "You can only use letters, digits and spaces in the theme's names." & vbCrLf & vbCrLf & _
                                "You must first modify the name in order to save your theme.", _
                                "WiFi SiStr - Save option", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        Next i
        ' Items are zero-based while i counts from 1, hence Items(i - 1). MessageBox.Show returns
        ' DialogResult.Yes, which has the same value as vbYes. Answering No leaves without saving,
        ' and Yes lets the save overwrite the existing section.
        If ComboBoxEdit9.Properties.Items.Count > 0 Then
            For i = 1 To ComboBoxEdit9.Properties.Items.Count
                If UserThemeName = ComboBoxEdit9.Properties.Items(i - 1) Then
                    UserMessageBoxSave = MessageBox.Show("The theme [" & UserThemeName & "] already exists." & vbCrLf & vbCrLf & _
                                                         "Do you want to overwrite it ?", "WiFi SiStr - User Themes", _
                                                         MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    If UserMessageBoxSave <> vbYes Then
                        Exit Sub
                    End If
                End If
            Next i
        End If
        ' ResetUserTheme runs before AddUserTheme, so the in-use record ends up naming this theme.
        ' LoadUserThemes must rebuild the list before SelectUserTheme, so the new name is there to
        ' select.
        TextEdit1.Text = ""
        ResetUserTheme()
        SaveUserTheme(UserThemeName)
        AddUserTheme(UserThemeName)
        LoadUserThemes()
        SelectUserTheme(UserThemeName)
        MessageBox.Show("[" & UserThemeName & "] has been saved as user theme.", _
                        "WiFi SiStr - User Themes", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        ComboBoxEdit9.Focus()

    End Sub

End Class
