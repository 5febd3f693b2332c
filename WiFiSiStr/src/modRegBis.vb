' Reads and writes string values under a registry path below HKEY_CURRENT_USER or
' HKEY_LOCAL_MACHINE, where the path is a backslash-separated key list such as "A\B\C". Reading
' goes through fnGetSubKey, which opens each level read-only, and writing goes through
' fnGetAddSubKey, which opens each existing level writable and creates any that are missing. The
' deepest key is handed back open, so fnGetRegKey and fnSaveRegKey must close it once they are
' done with it.
Option Strict Off
Option Explicit On 

Imports Microsoft.Win32

Module modRegBis
    Public Enum enRegRoot
        HKEY_CURRENT_USER = &H80000001
        HKEY_LOCAL_MACHINE = &H80000002
    End Enum

    ''' <summary>
    ''' Returns True if regKey has a direct subkey with this name. Case is ignored by lower-casing
    ''' both sides. The search stops at the first match, and a key with no subkeys gives False.
    ''' </summary>
    Private Function fnSubKeyExist(ByVal regKey As RegistryKey, ByVal strSubKey As String) As Boolean
        Dim blnRes As Boolean
        Dim intInd As Integer, intMax As Integer
        blnRes = False
        intInd = 0
        intMax = regKey.SubKeyCount
        Do Until blnRes Or intInd = intMax
            If (regKey.GetSubKeyNames()(intInd).ToLower = strSubKey.ToLower) Then
                blnRes = True
            End If
            intInd = intInd + 1
        Loop
        fnSubKeyExist = blnRes
    End Function

    ''' <summary>
    ''' Works like fnSubKeyExist, but checks value names instead of subkey names, again ignoring
    ''' case.
    ''' </summary>
    Private Function fnValueExist(ByVal regKey As RegistryKey, ByVal strValueName As String) As Boolean
        Dim blnRes As Boolean
        Dim intInd As Integer, intMax As Integer
        blnRes = False
        intInd = 0
        intMax = regKey.ValueCount
        Do Until blnRes Or intInd = intMax
            If (regKey.GetValueNames()(intInd).ToLower = strValueName.ToLower) Then
                blnRes = True
            End If
            intInd = intInd + 1
        Loop
        fnValueExist = blnRes
    End Function

    ''' <summary>
    ''' Walks a path such as "A\B\C" one level at a time: it opens "A", then recurses with "B\C".
    ''' Keys are opened read-only, and each level is closed once the next one is open. If any
    ''' level is missing, Nothing is passed down and Nothing is returned.
    ''' </summary>
    Private Function fnGetSubKey(ByVal regKey As RegistryKey, ByVal strKey As String) As Microsoft.Win32.RegistryKey
        If regKey Is Nothing Then
            fnGetSubKey = Nothing
        ElseIf InStr(strKey, "\") > 0 Then
            Dim subKey As RegistryKey = regKey.OpenSubKey(Left(strKey, InStr(strKey, "\") - 1))
            fnGetSubKey = fnGetSubKey(subKey, Mid(strKey, InStr(strKey, "\") + 1))
            If subKey IsNot Nothing Then subKey.Close()
        Else
            fnGetSubKey = regKey.OpenSubKey(strKey)
        End If
    End Function

    ''' <summary>
    ''' For "Soft\App", "Soft" is opened writable if it exists and created if it does not, and the
    ''' call then recurses with "App". Each intermediate key is closed after the deeper level
    ''' returns. The last level is returned open and writable, and the caller must close it.
    ''' </summary>
    Private Function fnGetAddSubKey(ByVal regKey As RegistryKey, ByVal strKey As String) As Microsoft.Win32.RegistryKey
        If InStr(strKey, "\") > 0 Then
            Dim subKey As RegistryKey
            If fnSubKeyExist(regKey, Left(strKey, InStr(strKey, "\") - 1)) Then
                subKey = regKey.OpenSubKey(Left(strKey, InStr(strKey, "\") - 1), True)
            Else
                subKey = regKey.CreateSubKey(Left(strKey, InStr(strKey, "\") - 1))
            End If
            fnGetAddSubKey = fnGetAddSubKey(subKey, Mid(strKey, InStr(strKey, "\") + 1))
            subKey.Close()
        Else
            fnGetAddSubKey = regKey.OpenSubKey(strKey)
            If fnGetAddSubKey IsNot Nothing Then fnGetAddSubKey.Close()
            If fnSubKeyExist(regKey, strKey) Then
                fnGetAddSubKey = regKey.OpenSubKey(strKey, True)
            Else
                fnGetAddSubKey = regKey.CreateSubKey(strKey)
            End If
        End If
    End Function

    ''' <summary>
    ''' A root outside the enum leaves regKey as Nothing. In that case, and also when a level of the
    ''' path is missing, GetValue throws and "" is returned. A missing value name makes GetValue
    ''' return Nothing, which is passed back as it is.
    ''' </summary>
    Public Function fnGetRegKey(ByVal enRoot As enRegRoot, ByVal strKey As String, ByVal strItem As String) As String
        Dim regKey As RegistryKey
        Select Case (enRoot)
            Case enRegRoot.HKEY_CURRENT_USER
                regKey = fnGetSubKey(Registry.CurrentUser, strKey)
            Case enRegRoot.HKEY_LOCAL_MACHINE
                regKey = fnGetSubKey(Registry.LocalMachine, strKey)
        End Select
        Try
            Dim va As String
            va = regKey.GetValue(strItem)
            regKey.Close()
            fnGetRegKey = va
        Catch ex As Exception
            fnGetRegKey = ""
        End Try
    End Function

    ''' <summary>
    ''' Creates any missing keys along the path first, so a save to a path that does not exist yet
    ''' still succeeds. The value is written as a string.
    ''' </summary>
    Public Function fnSaveRegKey(ByVal enRoot As enRegRoot, ByVal strKey As String, ByVal strItem As String, ByVal strVal As String)
        Dim regKey As RegistryKey
        Select Case (enRoot)
            Case enRegRoot.HKEY_CURRENT_USER
                regKey = fnGetAddSubKey(Registry.CurrentUser, strKey)
            Case enRegRoot.HKEY_LOCAL_MACHINE
                regKey = fnGetAddSubKey(Registry.LocalMachine, strKey)
        End Select
        regKey.SetValue(strItem, strVal)
        regKey.Close()
    End Function

End Module
