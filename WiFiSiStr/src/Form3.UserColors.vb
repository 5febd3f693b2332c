' Pushes the shared UserColor array and the Align_ fields onto this form's DevExpress panel,
' buttons, labels, tooltips and progress bar, then writes the colours and alignments to the
' per-user "WiFiSiStr"/"Options" settings store. ResetColors and ResetGradient only refill those
' shared values with fixed defaults; nothing on screen or in storage changes until UserColorsSave
' or UserColorsSaveBis runs. Both save methods apply the same colours and write the same keys, but
' only UserColorsSave goes on to call ResetUserTheme and LoadUserThemes before
' AboutandBalloonColors.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills slots 1 to 12, 14 and 15 of UserColor with the default theme; slot 13 is never set
    ''' here, and slot 5 is written but no control below reads it.
    ''' </summary>
    Public Sub ResetColors()

        ' Slot 9 has no label and no control in the save methods reads it, yet ColorEdit9 is still
        ' stored under key "UserColor9".
        UserColor(9) = Color.SlateGray
        'Main panel colors :
        UserColor(1) = Color.LightCyan
        UserColor(2) = Color.SlateGray
        'Labels color
        UserColor(3) = Color.Black
        'Button text color
        UserColor(4) = Color.Black
        UserColor(5) = Color.SlateGray
        'ProgressBar bckcolor
        UserColor(6) = Color.SlateGray
        'ProgressBar start
        UserColor(7) = Color.SlateGray
        'ProgressBar end
        UserColor(8) = Color.LightCyan

        'Balloons :
        'Balloon background upper color
        UserColor(10) = Color.SlateGray
        'Balloon background bottom color
        UserColor(11) = Color.Black
        'Balloon border color
        UserColor(12) = Color.SlateGray
        'Balloon text color
        UserColor(14) = Color.Lavender
        'Balloon title color
        UserColor(15) = Color.LightCyan
    End Sub

    ''' <summary>
    ''' Restores the default values of the eight Align_ fields. It only changes memory; the values
    ''' reach storage when a save method converts them with CStr.
    ''' </summary>
    Public Sub ResetGradient()

        Align_Main0 = 1
        Align_Main1 = 2
        Align_Main2 = 3
        Align_Main3 = 1
        Align_Sub1 = 0
        Align_Sub2 = 1
        Align_Buttons = 1
        Align_Tips = 1
    End Sub

    ''' <summary>
    ''' Works in three phases: apply UserColor to the controls, persist the editor colours and
    ''' Align_ values, then raise the theme flags and run the follow-up theme calls.
    ''' </summary>
    Public Sub UserColorsSave()

        ' Slots 1 and 2 act as a BackColor/BackColor2 pair, shared by PanelControl1 and all six
        ' SimpleButtons, so all of them take the same two colours.
        PanelControl1.Appearance.BackColor = UserColor(1)
        PanelControl1.Appearance.BackColor2 = UserColor(2)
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
        Label1.ForeColor = UserColor(3)
        Label2.ForeColor = UserColor(3)
        Label3.ForeColor = UserColor(3)
        ' Label4, Label6, CheckEdit3, Label12 and Label13 take slot 4, the button text colour,
        ' while the other labels take slot 3.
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
        ' Tooltip appearance uses slots 10, 11, 12, 14 and 15; slot 13 is skipped here just as in
        ' ResetColors.
        ToolTipController1.Appearance.BackColor = UserColor(10)
        ToolTipController1.Appearance.BackColor2 = UserColor(11)
        ToolTipController1.Appearance.BorderColor = UserColor(12)
        ToolTipController1.Appearance.ForeColor = UserColor(14)
        ToolTipController1.AppearanceTitle.ForeColor = UserColor(15)
        ProgressBarControl1.Properties.Appearance.BackColor = UserColor(6)
        ProgressBarControl1.Properties.StartColor = UserColor(7)
        ProgressBarControl1.Properties.EndColor = UserColor(8)
        ' Only the exact strings "0" and "1" change the view style; any other value, including an
        ' empty string, leaves the current ProgressViewStyle as it was.
        If SelectedStyle = "0" Then ProgressBarControl1.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        If SelectedStyle = "1" Then ProgressBarControl1.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        ' Val reads the leading digits of SelectedStyle, so "1" gives index 1 and text with no
        ' leading digits gives 0; the combo box then shows the same style as the bar.
        ComboBoxEdit10.SelectedIndex = CInt(Val(SelectedStyle))
        '*****************************************Saving Settings**********************************************
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(1)), CStr(ColorEdit1.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(2)), CStr(ColorEdit2.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(3)), CStr(ColorEdit3.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(4)), CStr(ColorEdit4.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(5)), CStr(ColorEdit5.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(6)), CStr(ColorEdit6.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(7)), CStr(ColorEdit7.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(8)), CStr(ColorEdit8.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(9)), CStr(ColorEdit9.Color.ToArgb))

        ' Str(10) gives " 10", so Trim yields the key "UserColor10"; keys stay plain decimal
        ' without padding.
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(10)), CStr(ColorEdit10.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(11)), CStr(ColorEdit11.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(12)), CStr(ColorEdit12.Color.ToArgb))
        ' No "UserColor13" key is written, which matches the missing slot 13 in ResetColors.
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(14)), CStr(ColorEdit14.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(15)), CStr(ColorEdit15.Color.ToArgb))

        ' Each Align_ value is stored as its decimal text, so right after ResetGradient
        ' "Align_Sub1" holds "0" and "Align_Main2" holds "3".
        SaveSetting("WiFiSiStr", "Options", "Align_Main0", CStr(Align_Main0))
        SaveSetting("WiFiSiStr", "Options", "Align_Main1", CStr(Align_Main1))
        SaveSetting("WiFiSiStr", "Options", "Align_Main2", CStr(Align_Main2))
        SaveSetting("WiFiSiStr", "Options", "Align_Main3", CStr(Align_Main3))
        SaveSetting("WiFiSiStr", "Options", "Align_Sub1", CStr(Align_Sub1))
        SaveSetting("WiFiSiStr", "Options", "Align_Sub2", CStr(Align_Sub2))
        SaveSetting("WiFiSiStr", "Options", "Align_Buttons", CStr(Align_Buttons))
        SaveSetting("WiFiSiStr", "Options", "Align_Tips", CStr(Align_Tips))
        ' Both flags are set before the calls that follow, so any of them that checks the flags
        ' already sees True.
        UserThemeChanged = True
        UserThemeBisChanged = True
        ' These calls run only after every colour and alignment key has been written, so anything
        ' they read from the Options section already reflects this save.
        ResetUserTheme()
        LoadUserThemes()
        AboutandBalloonColors() 'Apply about colors
    End Sub

    ''' <summary>
    ''' Same apply and save steps as UserColorsSave, but it ends with AboutandBalloonColors and does
    ''' not call ResetUserTheme or LoadUserThemes.
    ''' </summary>
    Public Sub UserColorsSaveBis()
        PanelControl1.Appearance.BackColor = UserColor(1)
        PanelControl1.Appearance.BackColor2 = UserColor(2)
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
        ToolTipController1.Appearance.BackColor = UserColor(10)
        ToolTipController1.Appearance.BackColor2 = UserColor(11)
        ToolTipController1.Appearance.BorderColor = UserColor(12)
        ToolTipController1.Appearance.ForeColor = UserColor(14)
        ToolTipController1.AppearanceTitle.ForeColor = UserColor(15)
        ProgressBarControl1.Properties.Appearance.BackColor = UserColor(6)
        ProgressBarControl1.Properties.StartColor = UserColor(7)
        ProgressBarControl1.Properties.EndColor = UserColor(8)
        ' SelectedStyle is handled exactly as in UserColorsSave: only "0" or "1" switches the view
        ' style, and Val picks the combo box index.
        If SelectedStyle = "0" Then ProgressBarControl1.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        If SelectedStyle = "1" Then ProgressBarControl1.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        ComboBoxEdit10.SelectedIndex = CInt(Val(SelectedStyle))
        '*****************************************Saving Settings**********************************************
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(1)), CStr(ColorEdit1.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(2)), CStr(ColorEdit2.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(3)), CStr(ColorEdit3.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(4)), CStr(ColorEdit4.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(5)), CStr(ColorEdit5.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(6)), CStr(ColorEdit6.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(7)), CStr(ColorEdit7.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(8)), CStr(ColorEdit8.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(9)), CStr(ColorEdit9.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(10)), CStr(ColorEdit10.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(11)), CStr(ColorEdit11.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(12)), CStr(ColorEdit12.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(14)), CStr(ColorEdit14.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "UserColor" & Trim(Str(15)), CStr(ColorEdit15.Color.ToArgb))
        SaveSetting("WiFiSiStr", "Options", "Align_Main0", CStr(Align_Main0))
        SaveSetting("WiFiSiStr", "Options", "Align_Main1", CStr(Align_Main1))
        SaveSetting("WiFiSiStr", "Options", "Align_Main2", CStr(Align_Main2))
        SaveSetting("WiFiSiStr", "Options", "Align_Main3", CStr(Align_Main3))
        SaveSetting("WiFiSiStr", "Options", "Align_Sub1", CStr(Align_Sub1))
        SaveSetting("WiFiSiStr", "Options", "Align_Sub2", CStr(Align_Sub2))
        SaveSetting("WiFiSiStr", "Options", "Align_Buttons", CStr(Align_Buttons))
        SaveSetting("WiFiSiStr", "Options", "Align_Tips", CStr(Align_Tips))
        ' The flags are raised here as well, so code that reads them cannot tell which of the two
        ' save methods ran.
        UserThemeChanged = True
        UserThemeBisChanged = True
        AboutandBalloonColors() 'Apply about colors
    End Sub
End Class
