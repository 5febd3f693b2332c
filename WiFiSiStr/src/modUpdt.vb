' Checks for application updates and downloads news text from a web server. ChckUpdt compares
' LocalVersionID with a version string and records the outcome in the shared values
' ChckUpdateResult and UpdateVersionFound. ChckUpdateAtStart downloads that string and strips its
' line breaks before calling ChckUpdt. It shows frmUpdt when the result is "new".
Option Strict Off
Option Explicit On 

Imports System.Net

Module modUpdt
    Private myWebClient As New WebClient
    Private CheckConn As New CheckInternetConnection

    Public Function ChckUpdt(ByVal SourceWeb As Boolean, ByVal SourceVal As String) As String

        ' Any runtime error, including a malformed LocalVersionID, jumps to PB, and the result
        ' becomes "na".
        On Error GoTo PB

        Application.DoEvents()

        UpdateVersionFound = ""

        ' An empty string skips the comparison and falls through to PB, also giving "na".
        If SourceVal <> "" Then

            ' Comparaison, part by part, so 2.6 is newer than 2.5.3421.19765. A text that is no
            ' version falls into PB.
            If New Version(LocalVersionID) < New Version(SourceVal) Then

                UpdateVersionFound = SourceVal

                ChckUpdt = "new"
            ElseIf New Version(LocalVersionID) >= New Version(SourceVal) Then

                ChckUpdt = "uptodate"

            End If

            ChckUpdateResult = ChckUpdt

            Return ChckUpdateResult
        End If

PB:
        Application.DoEvents()

        ChckUpdt = "na"

        UpdateVersionFound = ""

        ChckUpdateResult = ChckUpdt

        Return ChckUpdateResult

    End Function

    Public Sub ChckUpdate()
        Dim r As New frmUpdt
        r.ShowDialog()
    End Sub

    Function ChckUpdateAtStart()

        ' First, a connection to Internet is requiered:

        ChkUpdatesByUser = False

        ' With no connection nothing happens, and AutoChckUpdatesLast keeps its old value.
        If CheckConn.IsConnected = True Then

            Try

                Application.DoEvents()

                Dim myWebClient As New WebClient
                Dim webVer As String
                Dim sourceUrl As String = "http://www.updates.example/apps/wifisis/version.log"

                Dim fileBytes() As Byte = myWebClient.DownloadData(sourceUrl)

                Application.DoEvents()

                webVer = System.Text.Encoding.ASCII.GetString(fileBytes)

                ' The line break is removed before comparing.
                webVer = Replace(webVer, vbCrLf, "", 1, -1, CompareMethod.Text)

                ' The return value is not used. The outcome is read from ChckUpdateResult instead.
                ChckUpdt(True, webVer)

                If ChckUpdateResult = "new" Then

                    AutoChckUpdates = False

                    Dim r As New frmUpdt
                    r.ShowDialog()

                End If

                ' The time is stored whether the check succeeds or the download throws.
                AutoChckUpdatesLast = Now()

            Catch ex As Exception
                AutoChckUpdatesLast = Now()
            End Try
        End If
    End Function

    Function ReadNews()

        ' Clearing this first means that a missing connection or a failed download leaves no stale
        ' news behind.
        ChckNewsResult = ""

        ' First, a connection to Internet is requiered:

        If CheckConn.IsConnected = True Then
            Try

                Application.DoEvents()

                Dim myWebClient As New WebClient
                Dim webNews As String
                Dim sourceUrl As String = "http://www.updates.example/apps/wifisis/news/news.txt"

                Dim fileBytes() As Byte = myWebClient.DownloadData(sourceUrl)

                Application.DoEvents()

                ' ASCII decoding turns any byte above 127 into "?".
                webNews = System.Text.Encoding.ASCII.GetString(fileBytes)

                ChckNewsResult = ChckNewsResult & webNews
                Return ChckNewsResult

            Catch ex As Exception

                ChckNewsResult = ""

                Return ChckNewsResult

            End Try

        End If

    End Function

End Module
