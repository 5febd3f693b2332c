' Placeholders until their issues land.
Partial Public Class frmSettings
    Sub ThemeDisplay()
        Throw New NotImplementedException("ThemeDisplay: issue ""Settings window joined and themed""")
    End Sub
End Class
