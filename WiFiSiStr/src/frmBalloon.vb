''' <summary>
''' Shown by LaunchBalloon when the gauge has gone to the tray: tells that WiFi SiStr keeps running
''' there, in the balloon colours (TTab1 to TTab5) that AboutColors and AboutandBalloonColors set.
''' </summary>
Public Class frmBalloon

    Private Sub frmBalloon_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        PanelControl1.Appearance.BackColor = TTab1
        PanelControl1.Appearance.BackColor2 = TTab2
        PanelControl1.Appearance.BorderColor = TTab3
        PanelControl1.Appearance.GradientMode = CType(TTabGradient, System.Drawing.Drawing2D.LinearGradientMode)
        Label1.ForeColor = TTab4
        CheckEdit1.ForeColor = TTab4
        Label2.ForeColor = TTab5

        SimpleButton1.Appearance.ForeColor = About_BT1_Forecolor
        SimpleButton1.Appearance.BackColor = About_BT1_BckCol1
        SimpleButton1.Appearance.BackColor2 = About_BT1_BckCol2
        SimpleButton1.Appearance.GradientMode = CType(About_BT1_Gradient, System.Drawing.Drawing2D.LinearGradientMode)
        SimpleButton1.Text = LangStrings(26)

        CheckEdit1.Checked = Not ShowTrayMessage

        ' Bottom right of the working area, above a panel that does not reserve its space.
        Left = Screen.PrimaryScreen.WorkingArea.Right - Me.Width - 8
        Top = Screen.PrimaryScreen.WorkingArea.Bottom - Me.Height - 32

    End Sub

    ''' <summary>
    ''' The choice is saved at once, so LaunchBalloon shows no balloon while it is checked.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit1.CheckedChanged
        ShowTrayMessage = Not CheckEdit1.Checked
        SaveSetting("WiFiSiStr", "Options", "ShowTrayMessage", ShowTrayMessage)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub

    Private Sub frmBalloon_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
End Class
