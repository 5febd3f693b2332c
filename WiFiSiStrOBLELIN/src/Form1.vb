''' <summary>
''' Imports the theme file named by wifisistrFileName into WiFiSiStr_User_Themes, storing it as
''' WiFi SiStr's frmSettings.ImportThemesNow does, and shows the theme's name, its author and the
''' result. ImportThemesNow cannot be called from here: it is a member of WiFi SiStr's settings
''' window and asks for the file with an open dialog, so its reading and storing are repeated.
''' </summary>
Public Class Form1

    ''' <summary>The file keys in the order of ImportThemesNow's Data slots 1 to 26.</summary>
    Private ReadOnly Keys() As String = {"auth=", "thna=", "uc01=", "uc02=", "uc03=", "uc04=", "uc05=", "uc06=", "uc07=", "uc08=", "uc09=", "uc10=", "uc11=", "uc12=", "uc14=", "uc15=", "wwab=", "wam0=", "wam1=", "wam2=", "wam3=", "was1=", "was2=", "wwat=", "wsse=", "wius="}
    ''' <summary>The theme section's value names for Data slots 3 to 26.</summary>
    Private ReadOnly Values() As String = {"UserColor1", "UserColor2", "UserColor3", "UserColor4", "UserColor5", "UserColor6", "UserColor7", "UserColor8", "UserColor9", "UserColor10", "UserColor11", "UserColor12", "UserColor14", "UserColor15", "Align_Buttons", "Align_Main0", "Align_Main1", "Align_Main2", "Align_Main3", "Align_Sub1", "Align_Sub2", "Align_Tips", "SelectedStyle"}

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Data(27) As String
        If wifisistrFileName = "" Then
            Label3.Text = "No theme file was given." & vbNewLine & "Open a .oblelin file with this program."
        ElseIf Not File.Exists(wifisistrFileName) Then
            Label3.Text = "The file was not found:" & vbNewLine & wifisistrFileName
        Else
            ReadTheme(wifisistrFileName, Data)
            Label1.Text = "Theme: " & Data(2)
            Label2.Text = "Author: " & Data(1)
            If Data(2) = "" Then
                Label3.Text = "The file holds no theme name (thna=)." & vbNewLine & "Nothing was imported."
            Else
                SaveTheme(Data)
                Label3.Text = "Theme successfully Imported"
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>Reads the file as ImportThemesNow does: a key that repeats keeps its last value.</summary>
    Sub ReadTheme(ByVal FileName As String, ByVal Data() As String)
        Dim mstr As String
        Dim N As Integer
        For Each mstr In File.ReadAllLines(FileName)
            N = Array.IndexOf(Keys, Mid(mstr, 1, 5))
            If N >= 0 Then Data(N + 1) = Mid(mstr, 6, Len(mstr) - 5)
        Next
        ' The name is trimmed because it becomes the registry section for this theme.
        Data(2) = Trim(Data(2))
    End Sub

    ''' <summary>Stores the theme as ImportThemesNow does, with the same error handling.</summary>
    Sub SaveTheme(ByVal Data() As String)
        On Error Resume Next
        Dim N As Integer
        Dim mData(,) As String
        mData = GetAllSettings("WiFiSiStr_User_Themes", "Names")

        ' A name already listed is imported again: its old section goes and the total stays.
        ' With no name stored yet, GetAllSettings returns Nothing.
        If mData IsNot Nothing Then
            For N = LBound(mData) To UBound(mData)
                If Data(2) = mData(N, 0) Then
                    DeleteSetting("WiFiSiStr_User_Themes", Data(2))
                    GoTo Skip_Val
                End If
            Next N
        End If

        SaveSetting("WiFiSiStr_User_Themes", "Options", "UserThemesTotal", CStr(CDbl(GetSetting("WiFiSiStr_User_Themes", "Options", "UserThemesTotal", CStr(0))) + 1))

Skip_Val:
        Data(2) = Replace(Data(2), vbNewLine, "")
        Data(1) = Replace(Data(1), vbNewLine, "")
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "UserThemeAuthor", Data(1))
        SaveSetting("WiFiSiStr_User_Themes", "Names", Data(2), "")
        For N = 0 To Values.Length - 1
            SaveSetting("WiFiSiStr_User_Themes", Data(2), Values(N), Data(N + 3))
        Next N
        SaveSetting("WiFiSiStr_User_Themes", Data(2), "Include_User_Style", CStr(CBool(Data(26))))
    End Sub

End Class
