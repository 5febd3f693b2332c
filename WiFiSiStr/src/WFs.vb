Option Strict Off
Option Explicit On

Imports System.Management

' Reads the signal strength of the WiFi adapter from WMI.
Public Class WFs

    ' Last reading, in dBm (0 when no adapter answered).
    Public dbl_strength As Double

    ' Received signal strength of the active adapter, in dBm (for example -45).
    ' Returns 0 when no adapter answers, or when WMI cannot be asked.
    Public Function GetSignalStrength() As Double

        dbl_strength = 0

        Try

            Dim searcher As New ManagementObjectSearcher("root\WMI", _
                "SELECT * FROM MSNdis_80211_ReceivedSignalStrength WHERE active=true")

            For Each mo As ManagementObject In searcher.Get()
                dbl_strength = CDbl(mo("Ndis80211ReceivedSignalStrength"))
                Exit For
            Next

        Catch ex As Exception
            ' WMI could not be asked: the reading stays 0.
        End Try

        Return dbl_strength

    End Function

End Class
