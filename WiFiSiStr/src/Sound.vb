Option Strict Off
Option Explicit On 

Public Class Sound
    ''' <summary>
    ''' The String overload takes a sound alias or file name; the Byte() overload passes a wave
    ''' image held in memory, used with SND_MEMORY.
    ''' </summary>
    Public Declare Auto Function PlaySound Lib "winmm.dll" Alias "PlaySound" (ByVal name As String, ByVal hmod As Integer, ByVal flags As Integer) As Integer
    Public Declare Auto Function PlaySound Lib "winmm.dll" Alias "PlaySound" (ByVal name() As Byte, ByVal hmod As Integer, ByVal flags As Integer) As Integer
    ''' <summary>
    ''' Flags are combined with Or, for example SND_FILENAME Or SND_ASYNC.
    ''' </summary>
    Public Const SND_SYNC As Integer = &H0 'play synchronously (default)
    Public Const SND_ASYNC As Integer = &H1 'play asynchronously
    Public Const SND_NODEFAULT As Integer = &H2 'don't use default sound
    Public Const SND_MEMORY As Integer = &H4 'name points to a memory file
    Public Const SND_ALIAS As Integer = &H10000 'name is a WIN.ini [sounds] entry
    Public Const SND_FILENAME As Integer = &H20000 'name is a file name
    ''' <summary>
    ''' This value contains the SND_MEMORY bit, &amp;H4.
    ''' </summary>
    Public Const SND_RESOURCE As Integer = &H40004 'name is a resource name or atom

End Class
