Partial Class frmMain

    ''' <summary>Opens the master-file form of a node's task name (e.g. BLDGMF: frmBLDGmf).</summary>
    Private Sub OpenMasterFileForm(ByVal node As LinkNode, ByVal formId As String, ByRef opened As Boolean)
        Dim form As Form
        Select Case formId
            Case "ATYPMF" : form = New frmATYPmf(Me, node)
            Case "BLDGMF" : form = New frmBLDGmf(Me, node)
            Case "CATMF" : form = New frmCATmf(Me, node)
            Case "CONCMF" : form = New frmCONCmf(Me, node)
            Case "DISPMF" : form = New frmDISPmf(Me, node)
            Case "DISTMF" : form = New frmDISTmf(Me, node)
            Case "LOCNMF" : form = New frmLOCNmf(Me, node)
            Case "ODOMF" : form = New frmODOmf(Me, node)
            Case "ROOMMF" : form = New frmROOMmf(Me, node)
            Case Else : Return
        End Select
        form.Show()
        opened = True
    End Sub

End Class
