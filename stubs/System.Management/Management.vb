' Stand-in for WMI (System.Management), which Mono does not implement.
'
' WiFi SiStr reads the received signal strength of the WiFi adapter from WMI. The adapter is a
' device, so here it is played by a text file: the environment variable WIFISISTR_SIGNAL_FILE
' names a file holding the strength in dBm as an integer (for example -45). The file is read
' afresh at each query, so a running program follows its changes. No variable, no file, or an
' empty file means no adapter is there, and the query finds nothing.
'
' Only what WiFi SiStr uses is here: one class, MSNdis_80211_ReceivedSignalStrength (namespace
' root\WMI), with one property, Ndis80211ReceivedSignalStrength. A query for any other class,
' or in any other namespace, finds nothing.

''' <summary>A query on WMI, as a namespace and a WQL text (only its FROM clause is looked at).</summary>
Public Class ManagementObjectSearcher

    Private ReadOnly scope As String
    Private ReadOnly queryString As String

    Public Sub New(scope As String, queryString As String)
        Me.scope = scope
        Me.queryString = queryString
    End Sub

    ''' <summary>Runs the query and returns the instances found.</summary>
    Public Function [Get]() As ManagementObjectCollection
        Dim found As New List(Of ManagementObject)

        If IsWmiNamespace(scope) AndAlso
           String.Equals(ClassOf(queryString), "MSNdis_80211_ReceivedSignalStrength", StringComparison.OrdinalIgnoreCase) Then
            Dim strength As Integer
            If ReadSignal(strength) Then
                Dim adapter As New ManagementObject
                adapter.SetProperty("Ndis80211ReceivedSignalStrength", strength)
                adapter.SetProperty("Active", True)
                found.Add(adapter)
            End If
        End If

        Return New ManagementObjectCollection(found)
    End Function

    ' "root\WMI", also written with a machine in front ("\\.\root\WMI").
    Private Shared Function IsWmiNamespace(path As String) As Boolean
        If path Is Nothing Then Return False
        Return path.Trim().EndsWith("root\WMI", StringComparison.OrdinalIgnoreCase)
    End Function

    ' The class name after FROM, or "" when there is none.
    Private Shared Function ClassOf(query As String) As String
        If query Is Nothing Then Return ""
        Dim m As Match = Regex.Match(query, "\bFROM\s+(\w+)", RegexOptions.IgnoreCase)
        If m.Success Then Return m.Groups(1).Value
        Return ""
    End Function

    ' The strength written in the file named by WIFISISTR_SIGNAL_FILE. False when there is no
    ' adapter: no variable, no file, an empty file, or something in it that is not an integer.
    Private Shared Function ReadSignal(ByRef strength As Integer) As Boolean
        Dim fileName As String = Environment.GetEnvironmentVariable("WIFISISTR_SIGNAL_FILE")
        If String.IsNullOrEmpty(fileName) OrElse Not File.Exists(fileName) Then Return False

        Dim text As String
        Try
            text = File.ReadAllText(fileName).Trim()
        Catch ex As IOException
            Return False
        Catch ex As UnauthorizedAccessException
            Return False
        End Try

        Return Integer.TryParse(text, NumberStyles.Integer, CultureInfo.InvariantCulture, strength)
    End Function

End Class

''' <summary>The instances a query found.</summary>
Public Class ManagementObjectCollection
    Implements IEnumerable

    Private ReadOnly items As List(Of ManagementObject)

    Friend Sub New(items As List(Of ManagementObject))
        Me.items = items
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return items.GetEnumerator()
    End Function

End Class

''' <summary>An instance of a WMI class: its properties by name.</summary>
Public Class ManagementBaseObject

    Private ReadOnly properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>The value of a property. An unknown name throws, as in WMI.</summary>
    Default Public ReadOnly Property Item(propertyName As String) As Object
        Get
            Return properties(propertyName)
        End Get
    End Property

    Friend Sub SetProperty(propertyName As String, value As Object)
        properties(propertyName) = value
    End Sub

End Class

''' <summary>An instance of a WMI class, as returned by a query.</summary>
Public Class ManagementObject
    Inherits ManagementBaseObject
End Class
