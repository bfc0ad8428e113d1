Partial Class ucFAS200
    Inherits System.Windows.Forms.UserControl

End Class
