Namespace My

    ' The compiler's Main (MyType WindowsForms) runs this application class, which starts the gauge.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WiFi_SiStr.frmMain
        End Sub

    End Class

End Namespace
