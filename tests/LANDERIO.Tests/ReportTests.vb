Imports TELTANORSystem.TELTANORNetBase

<Collection("program")>
Public Class ReportTests
    Implements IDisposable

    Private _folder As String

    ''' <summary>Starts the program and opens a report from the main window's tree, as a user does.</summary>
    Friend Function OpenReport(ByVal reportId As String) As frmReport
        _folder = StartProgram()
        Dim main As frmMain = EntryPoint._mainForm
        main.Show()
        Application.DoEvents()
        main.OpenNode(main.tvwOptions.Nodes.Cast(Of TreeNode).SelectMany(Function(h) h.Nodes.Cast(Of LinkNode)).First(Function(n) Trim(n.ModuleOrTaskName) = reportId))
        Application.DoEvents()
        Return EntryPoint._ReportForm
    End Function

    ''' <summary>The jobs in the stand-in's job log.</summary>
    Friend Function JobLog() As String()
        Dim file As String = Path.Combine(_folder, "joblog.txt")
        Return If(IO.File.Exists(file), IO.File.ReadAllLines(file), New String() {})
    End Function

    ''' <summary>Submits from the toolbar, answering the message boxes; what they said.</summary>
    Friend Function Submit(ByVal form As frmReport) As List(Of String)
        Using boxes As New MessageBoxAnswerer()
            form.tlStrpBttnSubmit.PerformClick()
            Return boxes.Shown
        End Using
    End Function

    <Fact>
    Public Sub Fas020SubmitLogsTheJobWithTheTitle()
        Dim form As frmReport = OpenReport("FAS020")
        form.FAS020.qtxtReportName.Text = "ASSET LISTING"
        Dim shown = Submit(form)
        Dim job As String = Assert.Single(JobLog())
        Assert.Equal({"Launch Job: Job launched: J000000001"}, shown)
        ' job number 10, time 19, user 10, program id 30, then the message.
        Assert.Equal("FAS020.!PJFAS.!PACT", Trim(job.Substring(39, 30)))
        Dim msg As String = job.Substring(69)
        Assert.Equal("01" & "0001" & "26", msg.Substring(38, 8))
        Assert.Equal("0030" & "ASSET LISTING".PadRight(30), msg.Substring(72))
        form.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

End Class
