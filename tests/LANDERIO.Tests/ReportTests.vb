Imports TELTANORSystem.TELTANORNetBase

<Collection("program")>
Public Class ReportTests
    Implements IDisposable

    <Fact>
    Public Sub Fas020SubmitLogsTheJobWithTheTitle()
        Dim form As frmReport = OpenReport("FAS020")
        form.FAS020.qtxtReportName.Text = "ASSET LISTING"
        Dim shown = SubmitReport(form)
        Dim job As String = Assert.Single(JobLog())
        Assert.Equal({"Launch Job: Job launched: J000000001"}, shown)
        ' job number 10, time 19, user 10, program id 30, then the message.
        Assert.Equal("FAS020.!PJFAS.!PACT", Trim(job.Substring(39, 30)))
        Dim msg As String = JobMessage(job)
        Assert.Equal("01" & "0001" & "26", msg.Substring(38, 8))
        Assert.Equal("0030" & "ASSET LISTING".PadRight(30), msg.Substring(72))
        form.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
    End Sub

End Class
