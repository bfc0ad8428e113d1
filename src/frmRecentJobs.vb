''' <summary>Lists the jobs launched in this session, newest first.</summary>
Public Class frmRecentJobs

    ''' <summary>Job number, report and time of each job launched, in launch order.</summary>
    Friend Shared ReadOnly LaunchedJobs As New List(Of String())

    Friend Shared Sub RecordJob(ByVal jobNumber As String, ByVal reportId As String)
        LaunchedJobs.Add({Trim(jobNumber), reportId, Now.ToString("MM/dd/yyyy HH:mm:ss")})
    End Sub

    Public Sub UpdateGrid()
        grdJobs.Rows.Clear()
        For i As Integer = LaunchedJobs.Count - 1 To 0 Step -1
            grdJobs.Rows.Add(LaunchedJobs(i))
        Next
    End Sub

End Class
