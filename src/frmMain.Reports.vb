Partial Class frmMain

    ''' <summary>
    ''' Opens a report request (FASnnn, FAInnn) in the default report form, which every screen's
    ''' Send reads.
    ''' </summary>
    Private Sub OpenReport(ByVal node As LinkNode, ByVal reportId As String, ByRef opened As Boolean)
        If My.Forms.frmReport.Visible Then My.Forms.frmReport.Close()
        frmReport.LoadSelection(reportId)
        My.Forms.frmReport.MyLinkNode = node
        EntryPoint._ReportForm = My.Forms.frmReport
        My.Forms.frmReport.Show()
        opened = True
    End Sub

End Class
