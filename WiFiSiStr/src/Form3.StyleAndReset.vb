' Handles the theme and style controls of the settings form: button tooltips, a reset that wipes
' every saved theme, the style check box and combo box, and shortcuts to help and the About
' dialog. Options are stored with SaveSetting and read back with GetSetting. The style handlers
' return early while AppStarting is True, so filling the controls at startup writes nothing back.
' AboutScreenDisplayed is set by the Ctrl+A handler and checked by the picture click, so that
' click does nothing while that About box is open.
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel


Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Private Sub SimpleButton5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SimpleButton5.MouseMove
        ' The tooltip is rebuilt on every mouse move, so it always names the theme selected at
        ' that moment.
        SimpleButton5.ToolTip = "Delete the selected theme [" & ComboBoxEdit9.SelectedItem & "]"
    End Sub

    Private Sub SimpleButton4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SimpleButton4.MouseMove
        SimpleButton4.ToolTip = "Save the actual theme as [" & TextEdit1.Text & "]"
    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        On Error Resume Next
        Dim IsOK As Object
        Dim Curr As Object
        ' Moves the pointer up by one button height before the confirmation box opens.
        Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y - SimpleButton6.Height)
        IsOK = MessageBox.Show("This action will delete all saved themes " & _
                               vbNewLine & _
                               "and reset to default settings." & _
                               vbNewLine & _
                               vbNewLine & _
                               "Do you want to continue ?", "WiFi SiStr - User Themes", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        ' Any answer other than Yes leaves before anything is deleted.
        If IsOK <> MsgBoxResult.Yes Then Exit Sub
        ' The name box is kept and swapped for a wait message; DoEvents repaints it before the
        ' slow steps, and the original text is put back afterwards.
        Curr = TextEdit1.Text
        TextEdit1.Text = "Please wait..."
        Application.DoEvents()
        ' Removes the whole user-theme settings section, including the option saved by CheckEdit3.
        DeleteSetting("WiFiSiStr_User_Themes")
        ResetUserTheme()
        LoadUserThemes()
        ResetColors()
        ResetGradient()
        CheckEdit3.Checked = False
        ComboBoxEdit10.SelectedIndex = 1
        UserColorsIni()
        ' Both change flags are raised, whichever save routine will later apply.
        UserThemeChanged = True
        UserThemeBisChanged = True
        TextEdit1.Text = Curr
        ComboBoxEdit9.Focus()
    End Sub

    Private Sub CheckEdit3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit3.CheckedChanged
        ' This guard comes before On Error, so it runs even when error handling is off.
        If AppStarting = True Then Exit Sub
        On Error Resume Next
        Include_User_Style = CheckEdit3.Checked
        ComboBoxEdit10.Enabled = Include_User_Style
        SaveSetting("WiFiSiStr_User_Themes", "Options", "Include_User_Style", Include_User_Style)
    End Sub

    Private Sub ComboBoxEdit10_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxEdit10.SelectedIndexChanged
        If AppStarting = True Then Exit Sub
        On Error Resume Next
        SelectedStyle = ComboBoxEdit10.SelectedIndex
        SaveSetting("WiFiSiStr", "Options", "SelectedStyle", ComboBoxEdit10.SelectedIndex)
        ' Reads Include_User_Style from the section named after the selected theme, defaulting to
        ' False, to pick which save routine runs.
        If GetSetting("WiFiSiStr_User_Themes", ComboBoxEdit9.SelectedItem, "Include_User_Style", False) = True Then UserColorsSave() Else UserColorsSaveBis()
    End Sub


    Private Sub Form3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        On Error Resume Next
        If e.KeyCode = Keys.F1 Then StartHelpFile()
        If e.KeyCode = Keys.Escape Then Me.Close()
        ' Modifiers equals Control only when Ctrl is the sole modifier held, so Ctrl+Shift+A is
        ' ignored.
        If e.KeyCode = Keys.A And e.Modifiers = Keys.Control Then
            On Error Resume Next
            Dim displayapropos As New frmAbout
            AboutScreenDisplayed = True
            displayapropos.ShowDialog()
            displayapropos.Dispose()
            AboutScreenDisplayed = False
        End If
    End Sub

    Private Sub PictureEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureEdit1.EditValueChanged

    End Sub

    Private Sub PictureEdit1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureEdit1.Click
        If AboutScreenDisplayed = True Then Exit Sub
        AboutandBalloonColors()
        On Error Resume Next
        Dim displayapropos As New frmAbout
        displayapropos.ShowDialog()
        displayapropos.Dispose()
    End Sub

    Private Sub TextEdit1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit1.Validated
        On Error Resume Next
        ' An empty name saves nothing.
        If TextEdit1.Text = "" Then Exit Sub
        ClickedTheSaveButton()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        ViewHistory()
    End Sub
End Class
