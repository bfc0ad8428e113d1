Partial Class frmMain

    ''' <summary>The import (task IMPORT): a new frmFASImport for the node.</summary>
    Private Sub OpenImport(ByVal node As LinkNode, ByRef opened As Boolean)
        Dim frm As New frmFASImport()
        frm.MyLinkNode = node
        frm.Show()
        opened = True
    End Sub

End Class
