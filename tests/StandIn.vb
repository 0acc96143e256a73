Public Class StandIn
    Public Shared ReadOnly Shim As String = ""
End Class
