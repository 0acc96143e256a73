Imports System.IO.Ports
Namespace RallaLor
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " GUI ELEMENTS "

#End Region

End Class
End Namespace
