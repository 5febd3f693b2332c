' Placeholders until their issues land.
Public Class frmAbout
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Throw New NotImplementedException("frmAbout: issue ""Tray, balloon, About, help and keyboard""")
    End Sub
End Class

Public Class frmBalloon
    Inherits System.Windows.Forms.Form
    Public Sub New()
        Throw New NotImplementedException("frmBalloon: issue ""Tray, balloon, About, help and keyboard""")
    End Sub
End Class

Partial Public Class frmSettings
    Sub ThemeDisplay()
        Throw New NotImplementedException("ThemeDisplay: issue ""Settings window joined and themed""")
    End Sub
End Class
