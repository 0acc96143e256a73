Imports System.IO.Ports

Namespace NC_Motor_Setup
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

End Class
End Namespace
