''' <summary>
''' Answers the modal boxes a test opens (MessageBox, the open-file dialog): a timer finds the
''' box, notes its caption and message, types a file name when one is given, and clicks a button.
''' </summary>
Class Dialogs
    Implements IDisposable
    Private ReadOnly _timer As New Timer With {.Interval = 100}
    Private ReadOnly _button As String
    Private ReadOnly _fileName As String
    ''' <summary>Each box seen, as "caption: message".</summary>
    Public ReadOnly Seen As New List(Of String)

    Public Sub New(button As String, Optional fileName As String = Nothing)
        _button = button
        _fileName = fileName
        AddHandler _timer.Tick, AddressOf Answer
        _timer.Start()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If Not f.Modal AndAlso f.GetType().Namespace <> "System.Windows.Forms" Then Continue For
            Dim message As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Seen.Add(f.Text & ": " & If(message Is Nothing, "", CStr(message.GetValue(f))))
            For Each c As Control In Controls(f)
                If _fileName IsNot Nothing AndAlso TypeOf c Is ComboBox Then c.Text = _fileName
            Next
            For Each c As Control In Controls(f)
                If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = _button Then
                    CType(c, Button).PerformClick()
                    Exit For
                End If
            Next
        Next
    End Sub

    Private Shared Function Controls(parent As Control) As IEnumerable(Of Control)
        Dim all As New List(Of Control)
        For Each c As Control In parent.Controls
            all.Add(c)
            all.AddRange(Controls(c))
        Next
        Return all
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class
