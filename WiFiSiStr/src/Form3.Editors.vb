' Lets the user edit the colors, gradient directions and progress-bar style held in shared state
' (the UserColor array, the Align_* values and SelectedStyle), and manage named user themes.
' UserColorsIni copies that state into this form's editors and into its own buttons, labels,
' panel, tooltips and progress bar, which act as a live preview. Each editor handler writes one
' value back and calls UserColorsSave. Form3_Load runs while AppStarting is still set, so every
' handler that checks the flag ignores the events raised while controls are filled. Theme choice
' and deletion go through ApplyUserThemes and DeleteUserTheme, and the theme in use is recorded
' with SaveSetting.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form


#Region " Procedures "

    ''' <summary>
    ''' Pushes the shared values into the controls. Callers are Form3_Load and the two reset
    ''' buttons, and theme selection calls it again after applying a theme. UserColor index 13 is
    ''' not read here and has no editor on this form.
    ''' </summary>
    Public Sub UserColorsIni()
        '//////////////////////////////////
        ColorEdit1.Color = UserColor(1)
        ColorEdit2.Color = UserColor(2)
        ColorEdit3.Color = UserColor(3)
        ColorEdit4.Color = UserColor(4)
        ColorEdit5.Color = UserColor(5)
        ColorEdit6.Color = UserColor(6)
        ColorEdit7.Color = UserColor(7)
        ColorEdit8.Color = UserColor(8)
        ColorEdit9.Color = UserColor(9)
        ColorEdit10.Color = UserColor(10)
        ColorEdit11.Color = UserColor(11)
        ColorEdit12.Color = UserColor(12)
        ColorEdit14.Color = UserColor(14)
        ColorEdit15.Color = UserColor(15)
        '\\
        PanelControl1.Appearance.GradientMode = Align_Main3
        PanelControl1.Appearance.BackColor = UserColor(1)
        PanelControl1.Appearance.BackColor2 = UserColor(2)
        ' Only "0" and "1" change the view style; any other SelectedStyle leaves the progress bar
        ' as it was.
        If SelectedStyle = "0" Then ProgressBarControl1.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        If SelectedStyle = "1" Then ProgressBarControl1.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        '\\\
        ComboBoxEdit10.Enabled = CheckEdit3.Checked
        ' Val reads the leading number of the string, so "1" selects index 1 and text with no
        ' leading digits selects index 0.
        ComboBoxEdit10.SelectedIndex = Val(SelectedStyle)
        '////////////////////////////////
        SimpleButton1.Appearance.GradientMode = Align_Buttons
        SimpleButton2.Appearance.GradientMode = Align_Buttons
        SimpleButton3.Appearance.GradientMode = Align_Buttons
        SimpleButton6.Appearance.GradientMode = Align_Buttons
        SimpleButton4.Appearance.GradientMode = Align_Buttons
        SimpleButton5.Appearance.GradientMode = Align_Buttons
        ' The buttons preview the main pair of colors 1 and 2, with color 4 for their text.
        SimpleButton1.Appearance.BackColor = UserColor(1)
        SimpleButton1.Appearance.BackColor2 = UserColor(2)
        SimpleButton1.ForeColor = UserColor(4)
        SimpleButton2.Appearance.BackColor = UserColor(1)
        SimpleButton2.Appearance.BackColor2 = UserColor(2)
        SimpleButton2.ForeColor = UserColor(4)
        SimpleButton3.Appearance.BackColor = UserColor(1)
        SimpleButton3.Appearance.BackColor2 = UserColor(2)
        SimpleButton3.ForeColor = UserColor(4)
        SimpleButton6.Appearance.BackColor = UserColor(1)
        SimpleButton6.Appearance.BackColor2 = UserColor(2)
        SimpleButton6.ForeColor = UserColor(4)
        SimpleButton4.Appearance.BackColor = UserColor(1)
        SimpleButton4.Appearance.BackColor2 = UserColor(2)
        SimpleButton4.ForeColor = UserColor(4)
        SimpleButton5.Appearance.BackColor = UserColor(1)
        SimpleButton5.Appearance.BackColor2 = UserColor(2)
        SimpleButton5.ForeColor = UserColor(4)
        ' Labels use color 3 or color 4 depending on their role, so changing either editor
        ' restyles a different group once UserColorsIni runs again.
        Label1.ForeColor = UserColor(3)
        Label2.ForeColor = UserColor(3)
        Label3.ForeColor = UserColor(3)
        Label4.ForeColor = UserColor(4)
        Label5.ForeColor = UserColor(3)
        Label6.ForeColor = UserColor(4)
        CheckEdit3.ForeColor = UserColor(4)
        Label7.ForeColor = UserColor(3)
        Label8.ForeColor = UserColor(3)
        Label9.ForeColor = UserColor(3)
        Label14.ForeColor = UserColor(3)
        Label10.ForeColor = UserColor(3)
        Label11.ForeColor = UserColor(3)
        Label12.ForeColor = UserColor(4)
        Label13.ForeColor = UserColor(4)
        ' Each alignment combo shows its stored index; the matching handlers below write the index
        ' back when the user changes it.
        ComboBoxEdit5.SelectedIndex = Align_Main0
        ComboBoxEdit3.SelectedIndex = Align_Main1
        ComboBoxEdit1.SelectedIndex = Align_Main2
        ComboBoxEdit8.SelectedIndex = Align_Main3
        ComboBoxEdit4.SelectedIndex = Align_Sub1
        ComboBoxEdit2.SelectedIndex = Align_Sub2
        ComboBoxEdit6.SelectedIndex = Align_Buttons
        ComboBoxEdit7.SelectedIndex = Align_Tips
        '//////////////////////////////////
        ToolTipController1.Appearance.GradientMode = Align_Tips
        ToolTipController1.Appearance.BackColor = UserColor(10)
        ToolTipController1.Appearance.BackColor2 = UserColor(11)
        ToolTipController1.Appearance.BorderColor = UserColor(12)
        ToolTipController1.Appearance.ForeColor = UserColor(14)
        ToolTipController1.AppearanceTitle.ForeColor = UserColor(15)
        ProgressBarControl1.Properties.Appearance.BackColor = UserColor(6)
        ProgressBarControl1.Properties.StartColor = UserColor(7)
        ProgressBarControl1.Properties.EndColor = UserColor(8)
    End Sub

#End Region
#Region " Windows & Controls Handles "

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' Closing the form raises Form3_Closing, which sets the closing flags before the form is
        ' disposed.
        Me.Close()
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Stays True while this form is open; Form3_Closing clears it.
        UserThemesDisplayed = True
        ' The designer's client size again, with the controls where the designer put them: Mono
        ' shrinks a FixedSingle form without a control box by its caption and borders (Windows
        ' keeps it), which cut off the bottom row.
        Me.SuspendLayout()
        Me.ClientSize = New System.Drawing.Size(434, 537)
        Me.ResumeLayout(False)
        '\\\
        Me.Text = LangStrings(31)
        ' Label4 is the only label whose text is set in code, from the running assembly's product
        ' version.
        Label4.Text = "Version " & Application.ProductVersion
        '\\\
        UserColorsIni()
        LoadUserThemes()
        CheckUserTheme()
        '\\\
        CheckEdit3.Checked = Include_User_Style
        ComboBoxEdit10.Enabled = Include_User_Style
        '\\\
        '\\\
        Me.Left = CInt(GetSetting("WiFiSiStr", "Options", "WiFiLeftColors", CStr((Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2)))
        Me.Top = CInt(GetSetting("WiFiSiStr", "Options", "WiFiTopColors", CStr((Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2)))
        ' Clearing the flag last means that setting Left and Top above does not trigger a save in
        ' Form3_Move, and handlers respond only to user changes from here on.
        AppStarting = False
    End Sub

    Private Sub Form3_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Setting this first stops Form3_Move from saving a position while the form is torn down.
        AppClosing = True
        UserThemesDisplayed = False
        Me.Dispose()
    End Sub

    Private Sub Form3_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' The position is saved on every move, but only between the end of Load and the start of
        ' Closing; it is read back at the next Load.
        If AppStarting Then Exit Sub
        If AppClosing Then Exit Sub
        SaveSetting("WiFiSiStr", "Options", "WiFiLeftColors", Me.Left)
        SaveSetting("WiFiSiStr", "Options", "WiFiTopColors", Me.Top)
    End Sub

    Private Sub ColorEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorEdit1.EditValueChanged
        If AppStarting Then Exit Sub
        ' The test compares the colors' text, so only a color whose text matches Color.Transparent
        ' is skipped; other zero-alpha colors are still stored.
        If ColorEdit1.Color.ToString = Color.Transparent.ToString Then Exit Sub
        ' The editor number equals the UserColor index it writes, which matches the index
        ' UserColorsIni read into it.
        UserColor(1) = ColorEdit1.Color
        UserColorsSave()
    End Sub

    Private Sub ColorEdit2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorEdit2.EditValueChanged
        If AppStarting Then Exit Sub
        If ColorEdit2.Color.ToString = Color.Transparent.ToString Then Exit Sub
        UserColor(2) = ColorEdit2.Color
        UserColorsSave()
    End Sub

    Private Sub ColorEdit3_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorEdit3.EditValueChanged
        If AppStarting Then Exit Sub
        If ColorEdit3.Color.ToString = Color.Transparent.ToString Then Exit Sub
        UserColor(3) = ColorEdit3.Color
        UserColorsSave()
    End Sub

    Private Sub ColorEdit4_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorEdit4.EditValueChanged
        If AppStarting Then Exit Sub
        If ColorEdit4.Color.ToString = Color.Transparent.ToString Then Exit Sub
        UserColor(4) = ColorEdit4.Color
        UserColorsSave()
    End Sub

    Private Sub ColorEdit5_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorEdit5.EditValueChanged
        If AppStarting Then Exit Sub
        If ColorEdit5.Color.ToString = Color.Transparent.ToString Then Exit Sub
        UserColor(5) = ColorEdit5.Color
        UserColorsSave()
    End Sub

    Private Sub ColorEdit6_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorEdit6.EditValueChanged
        If AppStarting Then Exit Sub
        If ColorEdit6.Color.ToString = Color.Transparent.ToString Then Exit Sub
        UserColor(6) = ColorEdit6.Color
        UserColorsSave()
    End Sub

    Private Sub ColorEdit7_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorEdit7.EditValueChanged
        If AppStarting Then Exit Sub
        If ColorEdit7.Color.ToString = Color.Transparent.ToString Then Exit Sub
        UserColor(7) = ColorEdit7.Color
        UserColorsSave()
    End Sub

    Private Sub ColorEdit8_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorEdit8.EditValueChanged
        If AppStarting Then Exit Sub
        If ColorEdit8.Color.ToString = Color.Transparent.ToString Then Exit Sub
        UserColor(8) = ColorEdit8.Color
        UserColorsSave()
    End Sub

    Private Sub ColorEdit9_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorEdit9.EditValueChanged
        If AppStarting Then Exit Sub
        If ColorEdit9.Color.ToString = Color.Transparent.ToString Then Exit Sub
        UserColor(9) = ColorEdit9.Color
        UserColorsSave()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' Reset the colors first, then refresh every control from the new values. The two flags
        ' are set for code outside this form and are not read here.
        ResetColors()
        UserColorsIni()
        UserThemeChanged = True
        UserThemeBisChanged = True
    End Sub

    Private Sub ColorEdit10_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorEdit10.EditValueChanged
        If AppStarting Then Exit Sub
        If ColorEdit10.Color.ToString = Color.Transparent.ToString Then Exit Sub
        UserColor(10) = ColorEdit10.Color
        UserColorsSave()
    End Sub

    Private Sub ColorEdit11_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorEdit11.EditValueChanged
        If AppStarting Then Exit Sub
        If ColorEdit11.Color.ToString = Color.Transparent.ToString Then Exit Sub
        UserColor(11) = ColorEdit11.Color
        UserColorsSave()
    End Sub

    Private Sub ColorEdit12_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorEdit12.EditValueChanged
        If AppStarting Then Exit Sub
        If ColorEdit12.Color.ToString = Color.Transparent.ToString Then Exit Sub
        UserColor(12) = ColorEdit12.Color
        UserColorsSave()
    End Sub

    ''' <summary>
    ''' ColorEdit15 writes index 15 and feeds the tooltip title color in UserColorsIni.
    ''' </summary>
    Private Sub ColorEdit15_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorEdit15.EditValueChanged
        If AppStarting Then Exit Sub
        If ColorEdit15.Color.ToString = Color.Transparent.ToString Then Exit Sub
        UserColor(15) = ColorEdit15.Color
        UserColorsSave()
    End Sub

    ''' <summary>
    ''' ColorEdit14 writes index 14, the tooltip text color.
    ''' </summary>
    Private Sub ColorEdit14_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorEdit14.EditValueChanged
        If AppStarting Then Exit Sub
        If ColorEdit14.Color.ToString = Color.Transparent.ToString Then Exit Sub
        UserColor(14) = ColorEdit14.Color
        UserColorsSave()
    End Sub

    Private Sub PanelControl1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelControl1.Paint
    End Sub

    Private Sub ComboBoxEdit8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit8.SelectedIndexChanged
        If AppStarting Then Exit Sub
        ' Only Align_Main3 has a preview on this form, the panel background, so only it is applied
        ' at once.
        Align_Main3 = ComboBoxEdit8.SelectedIndex
        PanelControl1.Appearance.GradientMode = CType(Align_Main3, Drawing2D.LinearGradientMode)
        UserColorsSave()
    End Sub

    Private Sub ComboBoxEdit5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit5.SelectedIndexChanged
        If AppStarting Then Exit Sub
        ' Align_Main0, Main1, Main2, Sub1 and Sub2 have no preview here; they are only stored and
        ' saved.
        Align_Main0 = ComboBoxEdit5.SelectedIndex
        UserColorsSave()
    End Sub

    Private Sub ComboBoxEdit3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit3.SelectedIndexChanged
        If AppStarting Then Exit Sub
        Align_Main1 = ComboBoxEdit3.SelectedIndex
        UserColorsSave()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        If AppStarting Then Exit Sub
        Align_Main2 = ComboBoxEdit1.SelectedIndex
        UserColorsSave()
    End Sub

    Private Sub ComboBoxEdit4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit4.SelectedIndexChanged
        If AppStarting Then Exit Sub
        Align_Sub1 = ComboBoxEdit4.SelectedIndex
        UserColorsSave()
    End Sub

    Private Sub ComboBoxEdit2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit2.SelectedIndexChanged
        If AppStarting Then Exit Sub
        Align_Sub2 = ComboBoxEdit2.SelectedIndex
        UserColorsSave()
    End Sub

    Private Sub ComboBoxEdit6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit6.SelectedIndexChanged
        If AppStarting Then Exit Sub
        ' The new direction is applied at once to all six buttons, the same set UserColorsIni
        ' styles.
        Align_Buttons = ComboBoxEdit6.SelectedIndex
        '//////////////////////////////////
        SimpleButton1.Appearance.GradientMode = CType(Align_Buttons, Drawing2D.LinearGradientMode)
        SimpleButton2.Appearance.GradientMode = CType(Align_Buttons, Drawing2D.LinearGradientMode)
        SimpleButton3.Appearance.GradientMode = CType(Align_Buttons, Drawing2D.LinearGradientMode)
        SimpleButton6.Appearance.GradientMode = CType(Align_Buttons, Drawing2D.LinearGradientMode)
        SimpleButton4.Appearance.GradientMode = CType(Align_Buttons, Drawing2D.LinearGradientMode)
        SimpleButton5.Appearance.GradientMode = CType(Align_Buttons, Drawing2D.LinearGradientMode)
        UserColorsSave()
    End Sub

    Private Sub ComboBoxEdit7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit7.SelectedIndexChanged
        If AppStarting Then Exit Sub
        Align_Tips = ComboBoxEdit7.SelectedIndex
        '//////////////////////////////////
        ToolTipController1.Appearance.GradientMode = CType(Align_Tips, Drawing2D.LinearGradientMode)
        UserColorsSave()
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' Same sequence as the color reset button, but it resets the gradient directions instead
        ' of the colors.
        ResetGradient()
        UserColorsIni()
        UserThemeChanged = True
        UserThemeBisChanged = True
    End Sub

    Private Sub ComboBoxEdit9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit9.SelectedIndexChanged
        If AppStarting Then Exit Sub
        ' With On Error Resume Next, a failure in any step below is skipped and the remaining
        ' steps still run.
        On Error Resume Next
        Dim SelectedThemeName As Object
        '\\\
        SelectedThemeName = ComboBoxEdit9.SelectedItem
        ApplyUserThemes(ComboBoxEdit9.SelectedItem)
        UserColorsIni()
        '\\\
        ComboBoxEdit9.SelectedItem = SelectedThemeName
        ' ComboBoxEdit9_MouseMove reads these two settings back to decide whether its tooltip
        ' mentions an included style.
        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUse", CStr(True))
        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUseName", CStr(SelectedThemeName))
        ' A theme is now selected, so the delete button becomes usable and its tooltip names that
        ' theme.
        SimpleButton5.Enabled = True
        SimpleButton5.ToolTip = "Delete the selected theme [" & ComboBoxEdit9.SelectedItem & "]"
    End Sub

    Private Sub TextEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEdit1.EditValueChanged
        On Error Resume Next
        If AppStarting Then Exit Sub
        ' The save button is enabled only while a name is present; an empty box disables it.
        If TextEdit1.Text <> "" Then SimpleButton4.Enabled = True
        If TextEdit1.Text = "" Then SimpleButton4.Enabled = False
        SimpleButton4.ToolTip = "Save the actual theme as [" & TextEdit1.Text & "]"
        ' The remaining count is MaxLength minus the current length; for example, a limit of 20
        ' with the name "Home" shows 16.
        TextEdit1.ToolTip = "Enter the Theme's Name to create here." & vbCrLf & vbCrLf & "Max: " & TextEdit1.Properties.MaxLength & " chrs." & vbCrLf & "Remaining: " & TextEdit1.Properties.MaxLength - TextEdit1.Text.Length & " chrs."
    End Sub

    Private Sub TextEdit1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextEdit1.KeyPress
        If AppStarting Then Exit Sub
        SimpleButton4.ToolTip = "Save the actual theme as [" & TextEdit1.Text & "]"
        ' Letters, digits, white space and control keys such as Backspace are allowed. Any other
        ' key only sets WrongVal here, and the change is then refused in EditValueChanging.
        If Not Char.IsLetterOrDigit(e.KeyChar) And Not Char.IsWhiteSpace(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            On Error Resume Next
            WrongVal = True
        End If
    End Sub

    Private Sub TextEdit1_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles TextEdit1.EditValueChanging
        On Error Resume Next
        If AppStarting Then Exit Sub
        ' KeyPress runs before the edit value changes, so the flag set there is seen here. It is
        ' cleared before the message so that the next keystroke is checked afresh. For example,
        ' typing "-" shows the warning and the text stays as it was.
        If WrongVal Then
            WrongVal = False
            MessageBox.Show("Invalid character." & vbCrLf & "You can only use letters, digits and spaces in the theme's names.", "WiFi SiStr - Save option", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            e.Cancel = True
            Exit Sub
        End If
    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        On Error Resume Next
        Dim msg As Object
        '\\\
        Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y - SimpleButton5.Height)
        ' With no saved themes there is nothing to delete, so no confirmation is shown.
        If ComboBoxEdit9.Properties.Items.Count = 0 Then Exit Sub
        '\\\
        msg = MessageBox.Show("This action will delete the following theme: " & vbCrLf & "[" & ComboBoxEdit9.SelectedItem & "]" & vbCrLf & vbCrLf & "Do you want to continue ?", "WiFi SiStr - User Themes", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        If msg <> DialogResult.Yes Then Exit Sub
        DeleteUserTheme(ComboBoxEdit9.SelectedItem)
    End Sub

    Private Sub ComboBoxEdit9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBoxEdit9.MouseMove
        Dim theme_avail As String
        '\\\
        If ComboBoxEdit9.Properties.Items.Count = 0 Then
            ComboBoxEdit9.ToolTip = "Saved user defined themes." & vbCrLf & "No available user defined themes - Empty list."
            Exit Sub
        End If
        If ComboBoxEdit9.Properties.Items.Count > 0 Then
            ' The count decides between the singular and plural wording; for example, 3 items give
            ' "There are actually 3 themes available.".
            If ComboBoxEdit9.Properties.Items.Count = 1 Then theme_avail = "There is actually " & ComboBoxEdit9.Properties.Items.Count & " theme available."
            If ComboBoxEdit9.Properties.Items.Count > 1 Then theme_avail = "There are actually " & ComboBoxEdit9.Properties.Items.Count & " themes available."

            ' The style note is added only when three things hold: a theme is marked in use, its
            ' name is not empty, and that theme's own settings section has Include_User_Style
            ' True. Every other path gets the plain count text.
            If CBool(GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUse", CStr(False))) Then
                If GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUseName", "") <> "" Then
                    Dim themeselect As Object
                    themeselect = GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemeInUseName", "")
                    If CBool(GetSetting("WiFiSiStr_User_Themes", themeselect, "Include_User_Style", CStr(False))) Then
                        ' The style shown is whatever ComboBoxEdit10 currently displays.
                        ComboBoxEdit9.ToolTip = "Saved user defined themes." & vbCrLf & theme_avail & vbCrLf & vbCrLf & "Note: " & vbCrLf & "The Style selection has been included to this saved theme." & vbCrLf & "Selected Style: " & ComboBoxEdit10.SelectedItem
                    Else
                        ComboBoxEdit9.ToolTip = "Saved user defined themes." & vbCrLf & theme_avail
                    End If
                Else
                    ComboBoxEdit9.ToolTip = "Saved user defined themes." & vbCrLf & theme_avail
                End If
            Else
                ComboBoxEdit9.ToolTip = "Saved user defined themes." & vbCrLf & theme_avail
            End If
        End If
    End Sub


    Private Sub TextEdit1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextEdit1.MouseMove
        ' Rebuilt on each mouse move so the remaining-character count matches the current text,
        ' using the same formula as in EditValueChanged.
        TextEdit1.ToolTip = "Enter the Theme's Name to create here." & vbCrLf & vbCrLf & "Max: " & TextEdit1.Properties.MaxLength & " chrs." & vbCrLf & "Remaining: " & TextEdit1.Properties.MaxLength - TextEdit1.Text.Length & " chrs."
    End Sub

#End Region

End Class
