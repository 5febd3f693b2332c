''' <summary>
''' Saves the first command-line argument, if any, as a shared file name, then shows Form1.
''' </summary>
Module modMain
    Public wifisistrFileName As String = ""
    <STAThread()> _
    Sub Main(ByVal args() As String)
        On Error Resume Next
        If args.Length <> 0 Then
            wifisistrFileName = args(0)
        End If
        ' Blocks until Form1 closes.
        System.Windows.Forms.Application.Run(New Form1)
    End Sub
End Module
