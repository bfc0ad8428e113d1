''' <summary>A small "please wait" window, shown while a long step runs; its caller closes it.</summary>
Public Class frmWait
    Inherits Form

    Friend WithEvents lblMessage As Label

    Public Sub New()
        lblMessage = New Label With {.Text = "Please wait...", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter,
                                     .Font = New Font("Microsoft Sans Serif", 10.0!, FontStyle.Bold)}
        Controls.Add(lblMessage)
        ClientSize = New Size(260, 70)
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        ControlBox = False
        StartPosition = FormStartPosition.CenterScreen
        ShowInTaskbar = False
        TopMost = True
        Name = "frmWait"
        Text = "Working"
    End Sub

End Class
