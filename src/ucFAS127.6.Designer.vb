Partial Class ucFAS127
    Inherits System.Windows.Forms.UserControl

End Class
