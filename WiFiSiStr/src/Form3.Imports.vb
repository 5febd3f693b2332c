#Region " Imports "

Imports Microsoft.Win32
Imports System.Math

#End Region

#Region " SISTR "

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class

#End Region
