'frmMain keeps here the user and the Password record it changes.
Public Class frmEditLogin
    Inherits System.Windows.Forms.Form

    Public intUSAN As Integer
    Public intNSAN As Integer
End Class
