' TEMPORARY (blob branch): replaced by the issue-3 helper's real pick lists at merge.
Public Class frmTypeSel
    Inherits Form
    Public Event DataReturned()
    Public Property Data As String()
    Public Property AllowDups As Boolean
    Public Function GetReturnArray() As String()
        Return Nothing
    End Function
End Class
Public Class frmBldgSel
    Inherits frmTypeSel
End Class
Public Class frmDispSel
    Inherits frmTypeSel
End Class
