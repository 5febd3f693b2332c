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
