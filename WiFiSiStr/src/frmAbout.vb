''' <summary>
''' The About box: name, version, edition and code of the program, with links to the website, the
''' e-mail contact and the version history. It takes the colours that AboutColors and
''' AboutandBalloonColors left in the module, as frmUpdt does.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The gradient mode is kept in the module as a number, and CType turns it into the
        ' LinearGradientMode enum that the panel needs.
        PanelControl1.Appearance.GradientMode = CType(About_PC1_Gradient, System.Drawing.Drawing2D.LinearGradientMode)
        PanelControl1.Appearance.BackColor = About_PC1_BckCol1
        PanelControl1.Appearance.BackColor2 = About_PC1_BckCol2

        Label1.ForeColor = TTabFont
        Label2.ForeColor = TTab2Font
        ' Exactly one of these two tests holds, so theme "11" gives Label3 the VerFont colour and
        ' every other theme gives it TTabFont.
        If SelectedTheme <> "11" Then Label3.ForeColor = TTabFont
        If SelectedTheme = "11" Then Label3.ForeColor = VerFont

        HyperLinkEdit1.Properties.LinkColor = TTabFont
        HyperLinkEdit2.Properties.LinkColor = TTabFont
        HyperLinkEdit3.Properties.LinkColor = TTabFont

        SimpleButton1.Appearance.ForeColor = About_BT1_Forecolor
        SimpleButton1.Appearance.BackColor = About_BT1_BckCol1
        SimpleButton1.Appearance.BackColor2 = About_BT1_BckCol2
        SimpleButton1.Appearance.GradientMode = CType(About_BT1_Gradient, System.Drawing.Drawing2D.LinearGradientMode)

        ToolTipController1.Appearance.BackColor = TTab1
        ToolTipController1.Appearance.BackColor2 = TTab2
        ToolTipController1.Appearance.BorderColor = TTab3
        ToolTipController1.Appearance.ForeColor = TTab4
        ToolTipController1.AppearanceTitle.ForeColor = TTab5
        ' Tooltips still get their colours but are only shown when the WShowTips option is True.
        ToolTipController1.Active = WShowTips
        ToolTipController1.Appearance.GradientMode = CType(TTabGradient, System.Drawing.Drawing2D.LinearGradientMode)

        ' Centres the form on the primary screen's working area: a width of 1366 and a form of 401
        ' give 965 / 2 = 482.5, which CType rounds to the even 482.
        Left = CType((Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2, Integer)
        Top = CType((Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2, Integer)

        ' Any "..." in the language text is removed before it is used as the window's heading.
        Label2.Text = "WiFi SiStr - " & Replace(LangStrings(64), "...", "")
        Label1.Text = ChName & " v" & ChVersion & vbNewLine & ChEdition & vbNewLine & vbNewLine & _
                      "Version: " & Application.ProductVersion & vbNewLine & "Code ID: " & CodeID
        Label3.Text = "v" & ChVersion

        HyperLinkEdit1.Properties.Caption = LangStrings(17)
        HyperLinkEdit1.ToolTip = LangStrings(51)
        HyperLinkEdit2.Properties.Caption = LangStrings(18)
        HyperLinkEdit2.ToolTip = LangStrings(52)

        SimpleButton1.Text = LangStrings(26)
        ' The tooltip names Esc because frmAbout_KeyDown closes the box on that key, just as this
        ' button does.
        SimpleButton1.ToolTip = LangStrings(26) & "... [Esc]"

        ' Only the icon load follows, so a missing or unreadable icon file just leaves
        ' PictureEdit1 empty and the form still opens.
        On Error Resume Next
        PictureEdit1.Image = New Icon(Application.StartupPath & "\Resource\Icons\wt16.ico", 48, 48).ToBitmap

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub

    Private Sub frmAbout_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ' The links ask the module's helpers, which open the browser or the mail program. Handled
    ' keeps the link from opening its EditValue a second time.
    Private Sub HyperLinkEdit1_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HyperLinkEdit1.OpenLink
        e.Handled = True
        ' Errors raised while opening the homepage are ignored, so the About box stays open.
        On Error Resume Next
        OuvrirHomepage()
    End Sub

    Private Sub HyperLinkEdit2_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HyperLinkEdit2.OpenLink
        e.Handled = True
        On Error Resume Next
        EnvoiMail()
    End Sub

    Private Sub HyperLinkEdit3_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HyperLinkEdit3.OpenLink
        e.Handled = True
        ' No error trap here, so a failure in ViewHistory reaches the caller.
        ViewHistory()
    End Sub
End Class
