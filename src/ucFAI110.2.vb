Partial Public Class ucFAI110
    Inherits System.Windows.Forms.UserControl

End Class
