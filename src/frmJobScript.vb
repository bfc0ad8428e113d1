''' <summary>Shows the job script of the last job submitted.</summary>
Public Class frmJobScript

    Public Property RichText As String
        Get
            Return RichTextBox1.Text
        End Get
        Set(ByVal value As String)
            RichTextBox1.Text = value
        End Set
    End Property

End Class
