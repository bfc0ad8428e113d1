' Application-server stand-in: batch job submission (QCC/QJS 03/01). Each job gets the next job
' number and a line in joblog.txt: job number 10, time 19, user 10, report program id 30, then the
' whole message as it came.
Partial Public Class AppServer

    Private Const JobLogFile As String = "joblog.txt"

    ''' <summary>
    ''' 03/01: the message is program id 30, 8 spaces, district 2, site 4, year 2, credentials 26,
    ''' data length 4, data. Reply cmd 03 option 00: the job number in the first 10 characters,
    ''' then the job's script as 128-character lines; then "Done".
    ''' </summary>
    Private Shared Sub Handle_QCC_QJS_03_01(ByVal req As Request)
        Dim msg As String = req.Data.PadRight(76)
        Dim programId As String = Trim(msg.Substring(0, 30))
        Dim district As String = msg.Substring(38, 2)
        Dim site As String = msg.Substring(40, 4)
        Dim year As String = msg.Substring(44, 2)
        Dim data As String = req.Data.Substring(Math.Min(76, req.Data.Length))
        If programId.Length = 0 OrElse Not IsNumeric(msg.Substring(72, 4)) Then
            req.Fail("Job message has no program id or data length")
            Return
        End If

        Dim log As List(Of String) = ReadLines(JobLogFile)
        Dim jobNumber As String = "J" & (log.Count + 1).ToString("000000000")
        Dim user As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserName
        log.Add(jobNumber & Now.ToString("yyyy-MM-dd HH:mm:ss") & user.PadRight(10).Substring(0, 10) & programId.PadRight(30) & req.Data)
        WriteLines(JobLogFile, log)

        Dim program As String = programId.Replace(".!", ".").Split("."c)(0)
        Dim script As New List(Of String) From {
            "!JOB " & program & "," & user & ".FAS;OUTCLASS=LP",
            "!COMMENT DISTRICT " & district & " SITE " & site & " YEAR " & year,
            "!RUN " & programId.Replace("!", "") & ";INFO=" & Chr(34) & data & Chr(34),
            "!EOJ"}
        Dim lines As New Text.StringBuilder(jobNumber.PadRight(128))
        For Each line As String In script
            For i As Integer = 0 To line.Length - 1 Step 128
                lines.Append(line.Substring(i, Math.Min(128, line.Length - i)).PadRight(128))
            Next
        Next
        req.Send("02", lines.ToString(), "03", "00")
        req.Send("03", "Done", "03", "00")
    End Sub

End Class
