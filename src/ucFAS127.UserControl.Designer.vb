Partial Class ucFAS127
    Inherits UserControl

End Class
