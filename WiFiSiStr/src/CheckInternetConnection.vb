Option Strict Off
Option Explicit On

Imports System.Net.NetworkInformation

' Tells whether the machine has a network connection, before going to the Internet.
Public Class CheckInternetConnection

    ' True when a network connection is available, else False.
    Public Function IsConnected() As Boolean

        Try
            Return NetworkInterface.GetIsNetworkAvailable()
        Catch ex As Exception
            Return False
        End Try

    End Function

End Class
