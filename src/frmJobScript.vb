''' <summary>Shows the job script of the last job submitted.</summary>
Public Class frmJobScript
    Inherits Form

    Friend WithEvents RichTextBox1 As New RichTextBox With {.Dock = DockStyle.Fill, .ReadOnly = True, .Font = New Font(FontFamily.GenericMonospace, 9.0!)}

    Public Sub New()
        Text = "Job Script"
        Size = New Size(760, 480)
        Controls.Add(RichTextBox1)
    End Sub

    Public Property RichText As String
        Get
            Return RichTextBox1.Text
        End Get
        Set(ByVal value As String)
            RichTextBox1.Text = value
        End Set
    End Property

End Class
