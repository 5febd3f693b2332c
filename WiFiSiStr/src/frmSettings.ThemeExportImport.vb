' Exports checked user themes from the Visual Basic settings store (GetSetting and SaveSetting,
' kept in the registry) to text files of "key=value" lines, one file per theme, and imports one
' such file back. The folder button sets strSelPath, shows it in TextEdit2 and saves it. Export
' writes its files under that field, and import opens its dialog in the saved folder. Both report
' in Label21 and start Timer2 for 5000 ms on success or 15000 ms on error. Editing the path or
' changing the list selection refreshes the path tooltip and the count label.
Imports System.IO

Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.Utils


Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

#Region " Variables "

#Region " Themes Options "
    ''' <summary>
    ''' Set only by the folder button in this code. Export builds its file paths from this field,
    ''' not from TextEdit2's text, and import falls back to it when no folder was saved.
    ''' </summary>
    Dim strSelPath As String ' Last Selected Export Path.
#End Region

#End Region

#Region " Controls "
#End Region

#Region " User Themes Options "

    ''' <summary>
    ''' Export button. Shows one warning, for the first check that fails in the order written; when
    ''' all pass it sets the label and runs the export.
    ''' </summary>
    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click
        On Error Resume Next
        If TextEdit2.Text = "" Or CheckedListBoxControl1.CheckedItems.Count = 0 Or CheckedListBoxControl1.ItemCount = 0 Then
            If TextEdit2.Text = "" Then
                MessageBox.Show("You must define the path first in order to use this option.", "WiFi SiStr - Export User Themes", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            ElseIf CheckedListBoxControl1.CheckedItems.Count = 0 Then
                MessageBox.Show("You must select one or more themes in the list in order to use this option.", "WiFi SiStr - Export User Themes", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            ElseIf CheckedListBoxControl1.ItemCount = 0 Then
                MessageBox.Show("There are no user themes available.", "WiFi SiStr - Export User Themes", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            End If
        Else
            ' Set before the export runs, so the user sees it until ExportThemesNow writes its
            ' result text.
            Label21.Text = "Please wait..."
            ExportThemesNow()
        End If
    End Sub

    ''' <summary>
    ''' Walks the list by index and writes a file for each checked item. It counts the files in num
    ''' so the label can say "Theme" or "Themes". With no item checked, num stays 0, neither message
    ''' is set, and Timer2 is still started.
    ''' </summary>
    Public Sub ExportThemesNow()
        Dim num As Integer = 0
        ' Any error jumps to Err_Appl. Files already written for earlier themes in the loop stay
        ' on disk.
        On Error GoTo Err_Appl
        Dim m_W As StreamWriter

        If CheckedListBoxControl1.ItemCount <> 0 Then
            Dim j As Integer

            For j = 0 To CheckedListBoxControl1.ItemCount - 1
                If CheckedListBoxControl1.Items.Item(j).CheckState = CheckState.Checked Then
                    num += 1

                    ' Main FiLe
                    ' Create/Open the Text that we are creating.
                    Dim ThemeFilePath As String

                    ' One file per checked theme, named after the theme with ".oblelin", in the chosen
                    ' folder. A file with that name is overwritten.
                    ThemeFilePath = strSelPath & "\" & CheckedListBoxControl1.Items.Item(j).Value & ".oblelin"

                    m_W = New StreamWriter(ThemeFilePath)

                    ' The author comes from the application's Options section, not from the
                    ' theme's section, so every exported file gets the same author, or a blank one
                    ' if none was set.
                    m_W.Write("auth=" & GetSetting("WiFiSiStr", "Options", "ThemeAuthor", "") & vbNewLine)
                    'Can Not Use "=" for the theme name.
                    'Can use Spaces for now.(This may change because of the Registry)
                    m_W.Write("thna=" & CheckedListBoxControl1.Items.Item(j).Value & vbNewLine)
                    'Write User Colors...
                    Dim p As Integer
                    ' Colours 1 to 15 are written, except 13, so there are 14 lines. Keys use a
                    ' two-digit index: p = 7 reads "UserColor7" and writes "uc07=". Import maps
                    ' the same 14 keys back, with uc14 going to slot 15.
                    For p = 1 To 15
                        If p <> 13 Then
                            m_W.Write("uc" & Format(p, "00") & "=" & GetSetting("WiFiSiStr_User_Themes", CStr(CheckedListBoxControl1.Items.Item(j).Value), "UserColor" & Trim(Str(p)), "") & vbNewLine)
                        End If
                    Next
                    m_W.Write("wwab=" & GetSetting("WiFiSiStr_User_Themes", CStr(CheckedListBoxControl1.Items.Item(j).Value), "Align_Buttons", "") & vbNewLine)
                    m_W.Write("wam0=" & GetSetting("WiFiSiStr_User_Themes", CStr(CheckedListBoxControl1.Items.Item(j).Value), "Align_Main0", "") & vbNewLine)
                    m_W.Write("wam1=" & GetSetting("WiFiSiStr_User_Themes", CStr(CheckedListBoxControl1.Items.Item(j).Value), "Align_Main1", "") & vbNewLine)
                    m_W.Write("wam2=" & GetSetting("WiFiSiStr_User_Themes", CStr(CheckedListBoxControl1.Items.Item(j).Value), "Align_Main2", "") & vbNewLine)
                    m_W.Write("wam3=" & GetSetting("WiFiSiStr_User_Themes", CStr(CheckedListBoxControl1.Items.Item(j).Value), "Align_Main3", "") & vbNewLine)
                    m_W.Write("was1=" & GetSetting("WiFiSiStr_User_Themes", CStr(CheckedListBoxControl1.Items.Item(j).Value), "Align_Sub1", "") & vbNewLine)
                    m_W.Write("was2=" & GetSetting("WiFiSiStr_User_Themes", CStr(CheckedListBoxControl1.Items.Item(j).Value), "Align_Sub2", "") & vbNewLine)
                    m_W.Write("wwat=" & GetSetting("WiFiSiStr_User_Themes", CStr(CheckedListBoxControl1.Items.Item(j).Value), "Align_Tips", "") & vbNewLine)
                    ' Defaults to the string "False" when the theme never stored this flag, so
                    ' CBool gets a valid input.
                    Dim wiu As Boolean = CBool(GetSetting("WiFiSiStr_User_Themes", CStr(CheckedListBoxControl1.Items.Item(j).Value), "Include_User_Style", CStr(False)))
                    ' Written as "1" or "0". Convert.ToInt32(True) gives 1, Math.Abs keeps it at
                    ' 1, and Str gives " 1", whose leading space Trim removes. Import turns the
                    ' digit back into "True" or "False" with CBool.
                    m_W.Write("wius=" & Trim(Str(Math.Abs(Convert.ToInt32(wiu)))) & vbNewLine)
                    m_W.Write("wsse=" & GetSetting("WiFiSiStr_User_Themes", CStr(CheckedListBoxControl1.Items.Item(j).Value), "SelectedStyle", "") & vbNewLine)
                    'Must call this to push cache buffer to text file
                    m_W.Flush()
                    'Close the File.
                    m_W.Close()
                End If
            Next j

            ' Singular or plural message, based on the number of files written.
            If num = 1 Then
                Label21.Text = "Theme successfully Exported"
            End If
            If num > 1 Then
                Label21.Text = "Themes successfully Exported"
            End If

            ' The 5000 ms here and the 15000 ms on error are the only Timer2 settings in this
            ' code.
            Timer2.Interval = 5000
            Timer2.Enabled = True
        End If
        Exit Sub
Err_Appl:
        On Error Resume Next
        ' Runs under Resume Next, so an error from Close (for example when no writer was opened
        ' yet) is skipped and the message is still shown.
        m_W.Close()
        Label21.Text = "There was an error during export." & vbNewLine & "Please try again..."
        Timer2.Interval = 15000
        Timer2.Enabled = True
    End Sub

    Public Sub ImportThemesNow()
        ' A file that cannot be read, or that holds no name, stores nothing and the label says the
        ' import failed.
        On Error GoTo Err_Import

        ' Slots 1 to 26 are used, one per key; slots 0 and 27 stay empty. Keys missing from the
        ' file leave their slot Nothing, which SaveSetting refuses, so they are not stored.
        Dim Data(27) As String
        ' Starts in the folder saved by the folder button, or in strSelPath when no folder was
        ' saved. RestoreDirectory puts the process's current directory back after the dialog
        ' closes.
        OpenFileDialog1.InitialDirectory = GetSetting("WiFiSiStr", "Options", "strSelPath", strSelPath)
        OpenFileDialog1.RestoreDirectory = True
        Dim N As Integer
        Dim mData(,) As String
        Dim M_TextL As StreamReader
        Dim mstr As String
        ' Cancelling clears the label and leaves the settings store untouched.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            M_TextL = File.OpenText(OpenFileDialog1.FileName)
            ' Each line is matched on its first five characters, and the rest is kept. For
            ' example, "uc07=abc" gives Mid(mstr, 6, 3) = "abc", stored in Data(9). Lines shorter
            ' than five characters or with unknown keys match no case and are ignored. A repeated
            ' key keeps its last value.
            Do While M_TextL.Peek <> -1
                mstr = M_TextL.ReadLine()
                Select Case Mid(mstr, 1, 5)
                    Case "auth="
                        Data(1) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "thna="
                        ' Only the name is trimmed, because it becomes a section and a key name in
                        ' the store. All other values keep their spaces.
                        Data(2) = Trim(Mid(mstr, 6, Len(mstr) - 5))
                    Case "uc01="
                        Data(3) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "uc02="
                        Data(4) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "uc03="
                        Data(5) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "uc04="
                        Data(6) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "uc05="
                        Data(7) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "uc06="
                        Data(8) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "uc07="
                        Data(9) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "uc08="
                        Data(10) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "uc09="
                        Data(11) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "uc10="
                        Data(12) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "uc11="
                        Data(13) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "uc12="
                        Data(14) = Mid(mstr, 6, Len(mstr) - 5)
                    ' There is no "uc13=" case, in step with export skipping colour 13, so uc12
                    ' and uc14 sit in neighbouring slots 14 and 15.
                    Case "uc14="
                        Data(15) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "uc15="
                        Data(16) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "wwab="
                        Data(17) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "wam0="
                        Data(18) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "wam1="
                        Data(19) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "wam2="
                        Data(20) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "wam3="
                        Data(21) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "was1="
                        Data(22) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "was2="
                        Data(23) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "wwat="
                        Data(24) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "wsse="
                        Data(25) = Mid(mstr, 6, Len(mstr) - 5)
                    Case "wius="
                        Data(26) = Mid(mstr, 6, Len(mstr) - 5)
                End Select
            Loop
            M_TextL.Close()
        Else
            Label21.Text = ""
            Exit Sub
        End If
        ' The name is the theme's section, so a file without one stores nothing.
        If Data(2) = "" Then GoTo Err_Import
        ' From here on, each failing statement is skipped and the next one runs. A SaveSetting for
        ' a key the file lacked fails alone, and the remaining keys are still stored.
        On Error Resume Next
        mData = GetAllSettings("WiFiSiStr_User_Themes", "Names")

        ' A name already listed under "Names" means the theme is being imported again. Its old
        ' section is deleted first, so no keys from the earlier copy survive, and the total is not
        ' raised. With no name stored yet, GetAllSettings returns Nothing.
        If mData IsNot Nothing Then
            ' GetAllSettings returns a two-column array of key and value. Column 0 holds the names
            ' registered under "Names", so the loop compares the imported name with each one.
            For N = LBound(mData) To UBound(mData)
                If Data(2) = mData(N, 0) Then
                    DeleteSetting("WiFiSiStr_User_Themes", Data(2))
                    GoTo Skip_Val
                End If
            Next N
        End If

        ' Reached only for a name not seen before. A missing total reads as "0", so the first
        ' import stores "1". An existing "3" becomes "4".
        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemesTotal", CStr(CDbl(GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemesTotal", CStr(0))) + 1))

' Both paths meet here. A re-import has already had its old section cleared, so every key below is
' written fresh.
Skip_Val:
        Data(2) = Replace(Data(2), vbNewLine, "")
        Data(1) = Replace(Data(1), vbNewLine, "")
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserThemeAuthor", Data(1))

        ' Registers the name with an empty value. The GetAllSettings call above reads this list on
        ' the next import to detect duplicates.
        SaveSetting("WiFiSiStr_User_Themes", "Names", Data(2), "")
        ' The colour numbers skip 13, matching the keys written by export. Data(15) and Data(16)
        ' go to UserColor14 and UserColor15.
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserColor" & Trim(Str(1)), Data(3))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserColor" & Trim(Str(2)), Data(4))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserColor" & Trim(Str(3)), Data(5))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserColor" & Trim(Str(4)), Data(6))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserColor" & Trim(Str(5)), Data(7))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserColor" & Trim(Str(6)), Data(8))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserColor" & Trim(Str(7)), Data(9))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserColor" & Trim(Str(8)), Data(10))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserColor" & Trim(Str(9)), Data(11))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserColor" & Trim(Str(10)), Data(12))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserColor" & Trim(Str(11)), Data(13))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserColor" & Trim(Str(12)), Data(14))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserColor" & Trim(Str(14)), Data(15))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserColor" & Trim(Str(15)), Data(16))

        SaveSetting("WiFiSiStr_User_Themes", Data(2), "Align_Buttons", Data(17))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "Align_Main0", Data(18))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "Align_Main1", Data(19))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "Align_Main2", Data(20))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "Align_Main3", Data(21))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "Align_Sub1", Data(22))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "Align_Sub2", Data(23))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "Align_Tips", Data(24))
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "SelectedStyle", Data(25))
        ' Turns the file's "1" or "0" back into "True" or "False", the form export reads with
        ' CBool.
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "Include_User_Style", CStr(CBool(Data(26))))

        ' Called only after every key of the theme is stored.
        Load_Themes()

        Label21.Text = "Theme successfully Imported"
        Timer2.Interval = 5000
        Timer2.Enabled = True
        Exit Sub
Err_Import:
        ' The reader is Nothing when the file could not be opened.
        If M_TextL IsNot Nothing Then M_TextL.Close()
        ' The error path also uses the longer 15000 ms timer interval, like export.
        Label21.Text = "There was an error during import." & vbNewLine & "Please try again..."
        Timer2.Interval = 15000
        Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Folder button. Does nothing while AppStarting is True.
    ''' </summary>
    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click
        If AppStarting = True Then Exit Sub
        On Error Resume Next
        ' Before the dialog opens, the cursor moves up by the button's height. The import button
        ' moves it down by the same height.
        Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y - SimpleButton9.Height)
        ' And does not short-circuit, so both conditions are always evaluated. Only a confirmed,
        ' non-empty folder updates anything.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK And FolderBrowserDialog1.SelectedPath <> "" Then
            strSelPath = FolderBrowserDialog1.SelectedPath
            ' Setting the text raises EditValueChanged, which refreshes the tooltip and the count
            ' label. The setting saved next is the folder that import opens its dialog in.
            TextEdit2.Text = strSelPath
            SaveSetting("WiFiSiStr", "Options", "strSelPath", strSelPath)
        End If
    End Sub

    Private Sub SimpleButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click
        ' Uses SimpleButton9's height, the same amount the folder button moves the cursor up.
        Cursor.Position = New Point(Cursor.Position.X, Cursor.Position.Y + SimpleButton9.Height)
        Label21.Text = "Please wait..."
        ImportThemesNow()
    End Sub

    Private Sub TextEdit2_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit2.EditValueChanged
        SelectExportEnabled()
    End Sub

    Private Sub CheckedListBoxControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBoxControl1.SelectedIndexChanged
        SelectExportEnabled()
    End Sub

    ''' <summary>
    ''' The tooltip always starts with the fixed caption. When a path is set, the path is added on a
    ''' second line. Then the count label is refreshed.
    ''' </summary>
    Public Sub SelectExportEnabled()
        If TextEdit2.Text = "" Then
            TextEdit2.ToolTip = "Selected path and folder..."
        Else
            TextEdit2.ToolTip = "Selected path and folder..." & vbNewLine & TextEdit2.Text
        End If
        ThemesTotal()
    End Sub

    ''' <summary>
    ''' Counts checked items by index and picks one label wording. For example, 2 of 5 checked gives
    ''' "2 themes on 5 selected". None of 5 checked gives "5 user themes available". An empty list
    ''' gives "No user themes available".
    ''' </summary>
    Public Sub ThemesTotal()
        Dim CheckedCount As Integer = 0
        On Error Resume Next

        If CheckedListBoxControl1.ItemCount <> 0 Then
            Dim j As Integer

            For j = 0 To CheckedListBoxControl1.ItemCount - 1
                If CheckedListBoxControl1.Items.Item(j).CheckState = CheckState.Checked Then
                    CheckedCount += 1
                End If
            Next j
            If CheckedCount = 1 Then
                Label47.Text = CStr(CheckedCount) & " theme on " & CStr(CheckedListBoxControl1.ItemCount) & " selected"
            End If

            If CheckedCount > 1 Then
                Label47.Text = CStr(CheckedCount) & " themes on " & CStr(CheckedListBoxControl1.ItemCount) & " selected"
            End If

            If CheckedCount = 0 Then
                If CheckedListBoxControl1.ItemCount = 1 Then
                    Label47.Text = CStr(CheckedListBoxControl1.ItemCount) & " user theme available"
                End If
                If CheckedListBoxControl1.ItemCount > 1 Then
                    Label47.Text = CStr(CheckedListBoxControl1.ItemCount) & " user themes available"
                End If
            End If
        Else
            Label47.Text = "No user themes available"
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Flips each item between Checked and Unchecked. Items in any other check state are left as
    ''' they are. It does not refresh the count label itself.
    ''' </summary>
    Public Sub SelInvert()
        On Error Resume Next

        If CheckedListBoxControl1.ItemCount <> 0 Then
            Dim i As Integer
            For i = 0 To CheckedListBoxControl1.ItemCount - 1

                If CheckedListBoxControl1.Items.Item(i).CheckState = CheckState.Unchecked Then
                    CheckedListBoxControl1.Items.Item(i).CheckState = CheckState.Checked
                ElseIf CheckedListBoxControl1.Items.Item(i).CheckState = CheckState.Checked Then
                    CheckedListBoxControl1.Items.Item(i).CheckState = CheckState.Unchecked
                End If

            Next i
        End If
    End Sub

#End Region

End Class
