''' <summary>A small "please wait" window, shown while a long step runs; its caller closes it.</summary>
Public Class frmWait
End Class
