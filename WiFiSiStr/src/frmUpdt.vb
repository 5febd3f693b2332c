' Shows an update dialog that fades in, can check a remote version file while animating a picture,
' shows the result and fades out before closing. Timer1 raises opacity until full. For a
' user-started check it then enables Timer4, which runs StartUpdChecking once, and Timer3, which
' cycles pictures until neither is pending and then calls DisplayResults. The button or link
' starts Timer2, which fades out and closes. CreatingUpdate, ClosingWinAllowed and the
' UpdateMessage flags coordinate these steps.
Option Strict On
Option Explicit On 
Imports System.Net
Imports System.Drawing
Imports System.ComponentModel
Public Class frmUpdt

    ''' <summary>
    ''' Index of the next animation picture; Timer3 keeps it between 2 and 6.
    ''' </summary>
    Private SelectedImage As Integer = 2
    ''' <summary>
    ''' Load fills only elements 1 to 8; element n names UpdateN-1.png.
    ''' </summary>
    Private Pic_Path(0 To 9) As String
    Private NPic As Integer

    Dim FadeInOpacity As Integer = 0
    Dim FadeOutOpacity As Integer = 100

    ''' <summary>
    ''' True until the fade-in ends; while set, the button, link, Timer2 and closing are blocked.
    ''' </summary>
    Dim CreatingUpdate As Boolean = True

    Dim myWebClient As New System.Net.WebClient

    Dim CheckConn As New CheckInternetConnection

    ''' <summary>
    ''' Set only by the button or link; until then the Closing handler cancels every close.
    ''' </summary>
    Dim ClosingWinAllowed As Boolean = False

    Private Sub frmUpdt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        PanelControl2.Appearance.GradientMode = CType(About_PC1_Gradient, System.Drawing.Drawing2D.LinearGradientMode)
        PanelControl2.Appearance.BackColor = About_PC1_BckCol1
        PanelControl2.Appearance.BackColor2 = About_PC1_BckCol2

        Label1.ForeColor = TTabFont

        Label2.ForeColor = TTab2Font

        If CDbl(SelectedTheme) <> 11 Then Label3.ForeColor = TTabFont
        If CDbl(SelectedTheme) = 11 Then Label3.ForeColor = VerFont

        HyperLinkEdit1.Properties.LinkColor = TTabFont

        'SimpleButton4
        SimpleButton4.Appearance.ForeColor = About_BT1_Forecolor
        SimpleButton4.Appearance.BackColor = About_BT1_BckCol1
        SimpleButton4.Appearance.BackColor2 = About_BT1_BckCol2
        SimpleButton4.Appearance.GradientMode = CType(About_BT1_Gradient, System.Drawing.Drawing2D.LinearGradientMode)


        ToolTipController1.Appearance.BackColor = TTab1
        ToolTipController1.Appearance.BackColor2 = TTab2
        ToolTipController1.Appearance.BorderColor = TTab3
        ToolTipController1.Appearance.ForeColor = TTab4
        ToolTipController1.AppearanceTitle.ForeColor = TTab5
        ToolTipController1.Active = WShowTips
        ToolTipController1.Appearance.GradientMode = CType(TTabGradient, System.Drawing.Drawing2D.LinearGradientMode)


        ' Centers on the primary working area, e.g. width 1920 and form width 400 give Left = 760.
        Left = CType((Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2, Integer)
        Top = CType((Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2, Integer)

        ' Seeds Rnd from the time of day so the Timer3 animation varies between runs.
        Randomize(CDbl(Format(Now, "hhmmss")))


        Label3.Text = "v" & Application.ProductVersion


        'Title
        Label2.Text = "WiFi SiStr - " & LangStrings(24)
        SimpleButton4.Text = LangStrings(26)
        SimpleButton4.ToolTip = LangStrings(26) & "..."


        'Picture
        'Path of pictures
        For NPic = 1 To 8
            ' NPic = 1 gives Update0.png, NPic = 8 gives Update7.png.
            Pic_Path(NPic) = IO.Path.Combine(Application.StartupPath, "Resource", "Pictures", "Update" & Trim(Str(NPic - 1)) & ".png")
        Next NPic

        Label1.TextAlign = ContentAlignment.MiddleCenter
        ' Without a user request the form reports an already found version at the top with the
        ' link, and Timer1 later starts no check.
        If Not ChkUpdatesByUser Then Label1.TextAlign = ContentAlignment.TopCenter

        If ChkUpdatesByUser Then Label1.Text = LangStrings(66)

        If Not ChkUpdatesByUser Then Label1.Text = LangStrings(30) & vbNewLine & vbNewLine & UpdateVersionFound
        If Not ChkUpdatesByUser Then HyperLinkEdit1.Visible = True

        If Not ChkUpdatesByUser Then PictureEdit1.Image = Image.FromFile(Pic_Path(7))

        ' The check only begins after Timer1 finishes the fade-in.
        Timer1.Enabled = True

        Application.DoEvents()



    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click

        ' Ignored until fade-in, animation and check are all over.
        If CreatingUpdate Or Timer3.Enabled Or Timer4.Enabled Or UpdateMessageChecking Then Exit Sub

        ClosingWinAllowed = True

        Timer2.Enabled = True

    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        'Display next image
        Application.DoEvents()
        Dim OldImage As Image = PictureEdit1.Image
        PictureEdit1.Image = Image.FromFile(Pic_Path(SelectedImage))
        ' The picture shown until now is released with its file.
        If OldImage IsNot Nothing Then OldImage.Dispose()

        ' PicStep is 1 or 2, so the animation skips ahead by one or two pictures. The interval is
        ' 150 to 300 ms, for example Rnd() = 0.5 gives 225.
        Dim PicStep As Integer = CType(Int((2 * Rnd()) + 1), Integer)

        Timer3.Interval = CType(Int((151 * Rnd()) + 150), Integer)
        SelectedImage += PicStep
        ' E.g. 5 + 2 = 7 wraps to 2, keeping the animation within pictures 2 to 6.
        If SelectedImage > 6 Then SelectedImage = 2

        ' Animation continues while the check is pending or running; the check's DoEvents calls
        ' let these ticks run.
        If Not UpdateMessageChecking And Not Timer4.Enabled Then
            Timer3.Enabled = False
            DisplayResults()
        End If

        Application.DoEvents()
    End Sub

    Public Sub StartUpdChecking()

        ' Set before the first DoEvents so a Timer3 tick run inside it never sees Timer4 off and
        ' no check running before a result exists.
        UpdateMessageChecking = True
        Application.DoEvents()

        ChckUpdateResult = ""

        ' Without a connection UpdateMessageReached stays False, so DisplayResults shows picture
        ' 8.
        If Not CheckConn.IsConnected() Then

            UpdateMessage = LangStrings(27)

            UpdateMessageReached = False

            UpdateMessageChecking = False
            Exit Sub
        End If

        Try

            Application.DoEvents()

            Dim sourceUrl As String = "http://www.talrino.be/dn_apps/wifisis/version.log"

            Dim fileBytes As Byte()

            ' Download the Web resource.

            Using myWebClient1 As New WebClient()
                ' DownloadData blocks the UI thread until the data arrives or an exception reaches
                ' the Catch.
                fileBytes = myWebClient1.DownloadData(sourceUrl)
            End Using

            Application.DoEvents()

            Dim SiStrVer_version_infos As String = System.Text.Encoding.ASCII.GetString(fileBytes)

            ' Removes CR-LF pairs so ChckUpdt receives one line.
            SiStrVer_version_infos = Replace(SiStrVer_version_infos, vbNewLine, "", 1, -1, CompareMethod.Text)


            Application.DoEvents()

            ' ChckUpdt sets ChckUpdateResult, which the tests below turn into a message.
            Call ChckUpdt(True, SiStrVer_version_infos)


            If ChckUpdateResult = "new" Then
                UpdateMessage = LangStrings(28) & vbNewLine & vbNewLine & UpdateVersionFound
            End If

            If ChckUpdateResult = "uptodate" Then
                UpdateMessage = LangStrings(29)
            End If

            If ChckUpdateResult = "na" Then
                UpdateMessage = LangStrings(27)
            End If

            UpdateMessageReached = True

            UpdateMessageChecking = False

        Catch

            ' Any failure in download, decoding or ChckUpdt is reported like a missing connection.
            UpdateMessageChecking = False
            UpdateMessage = LangStrings(27)
            UpdateMessageReached = False

            UpdateMessageChecking = False

        End Try

    End Sub

    Public Sub DisplayResults()

        ' Picture 7 when the server was reached, otherwise 8.
        If Not UpdateMessageReached Then
            PictureEdit1.Image = Image.FromFile(Pic_Path(8))
        ElseIf UpdateMessageReached Then
            PictureEdit1.Image = Image.FromFile(Pic_Path(7))
        End If

        ' Only a "new" result is top-aligned and shows the link; the empty result left by a failed
        ' check is centered without it.
        If ChckUpdateResult = "new" Then
            Label1.TextAlign = ContentAlignment.TopCenter
        Else
            Label1.TextAlign = ContentAlignment.MiddleCenter
        End If

        Label1.Text = UpdateMessage

        Application.DoEvents()

        If ChckUpdateResult = "new" Then
            HyperLinkEdit1.Visible = True
        Else
            HyperLinkEdit1.Visible = False
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error GoTo Err1

        ' One percent per tick, so full opacity takes 100 ticks.
        FadeInOpacity += 1
        Me.Opacity = FadeInOpacity / 100

        Application.DoEvents()

        ' FadeOutOpacity is still 100 here because Timer2 stops itself while CreatingUpdate is
        ' set.
        If FadeInOpacity = FadeOutOpacity Then
            Timer1.Enabled = False
            CreatingUpdate = False
            ' Only a user-started check enables the animation and the one-shot check.
            If ChkUpdatesByUser Then Timer3.Enabled = True
            If ChkUpdatesByUser Then Timer4.Enabled = True
            SimpleButton4.Enabled = True
        End If


        Exit Sub
Err1:
        ' If setting opacity fails, the form goes fully opaque and finishes the fade-in the same
        ' way.
        Timer1.Enabled = False

        Me.Opacity = FadeOutOpacity / 100
        CreatingUpdate = False
        If ChkUpdatesByUser Then Timer3.Enabled = True
        If ChkUpdatesByUser Then Timer4.Enabled = True
        SimpleButton4.Enabled = True


    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' A fade-out requested during the fade-in is dropped, not queued.
        If CreatingUpdate Then
            Timer2.Enabled = False
            Exit Sub
        End If

        On Error GoTo L0

        FadeOutOpacity -= 1

        Me.Opacity = FadeOutOpacity / 100


        Application.DoEvents()


        ' At 1 percent the form closes; the Closing handler lets it through because
        ' ClosingWinAllowed is set and nothing is running.
        If FadeOutOpacity <= 1 Then

            Timer2.Enabled = False

            Me.Close()

        End If

        Exit Sub
L0:
        ' On an error the form is hidden at once and closed without finishing the fade.
        Me.Hide()
        Timer1.Enabled = False
        Timer2.Enabled = False
        Me.Close()

    End Sub

    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        ' Disabled before the call so the check runs only once, even while its DoEvents calls pump
        ' messages.
        Timer4.Enabled = False

        Call StartUpdChecking()

    End Sub

    Private Sub frmUpdt_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Closing is cancelled until the button or the link has set ClosingWinAllowed and nothing
        ' is still running. Only a close that goes ahead disposes the form.
        If CreatingUpdate Or Timer3.Enabled Or Timer4.Enabled Or UpdateMessageChecking Or Not ClosingWinAllowed Then
            e.Cancel = True
        Else
            Me.Dispose()
        End If
    End Sub

    Private Sub HyperLinkEdit1_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HyperLinkEdit1.OpenLink
        ' Same guard as the button; the link likewise starts the fade-out.
        If CreatingUpdate Or Timer3.Enabled Or Timer4.Enabled Or UpdateMessageChecking Then Exit Sub

        ClosingWinAllowed = True

        Timer2.Enabled = True
    End Sub
End Class
