Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' Gives each test a fresh copy of the stand-ins' data folder and runs the program's start on it.
''' </summary>
Public Module TestData

    ''' <summary>Copies the data folder next to the tests into a new temp folder and points the stand-ins at it.</summary>
    Public Function FreshDataFolder() As String
        Dim source As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
        Dim target As String = Path.Combine(Path.GetTempPath(), "landerio-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(target)
        For Each f As String In Directory.GetFiles(source)
            File.Copy(f, Path.Combine(target, Path.GetFileName(f)))
        Next
        Environment.SetEnvironmentVariable("LANDERIO_DATA", target)
        Return target
    End Function

    ''' <summary>Signs in and loads the master files as the program's start does, without the main window;
    ''' on the data folder given (to start again on what an earlier run left), else on a fresh one.</summary>
    Public Function StartProgram(Optional ByVal folder As String = Nothing) As String
        If folder Is Nothing Then folder = FreshDataFolder() Else Environment.SetEnvironmentVariable("LANDERIO_DATA", folder)
        Assert.True(EntryPoint.StartUp())
        EntryPoint._mainForm = New frmMain()
        Return folder
    End Function

    Private _folder As String

    ''' <summary>Starts the program and opens a report from the main window's tree, as a user does.</summary>
    Public Function OpenReport(ByVal reportId As String, Optional ByVal folder As String = Nothing) As frmReport
        _folder = StartProgram(folder)
        Dim main As frmMain = EntryPoint._mainForm
        main.Show()
        Application.DoEvents()
        main.OpenNode(main.tvwOptions.Nodes.Cast(Of TreeNode).SelectMany(Function(h) h.Nodes.Cast(Of LinkNode)).First(Function(n) Trim(n.ModuleOrTaskName) = reportId))
        Application.DoEvents()
        Return EntryPoint._ReportForm
    End Function

    ''' <summary>The jobs in the stand-in's job log of the last program started.</summary>
    Public Function JobLog() As String()
        Dim file As String = Path.Combine(_folder, "joblog.txt")
        Return If(IO.File.Exists(file), IO.File.ReadAllLines(file), New String() {})
    End Function

    ''' <summary>The message of a job-log line: from the program id on (offsets as in the Send).</summary>
    Public Function JobMessage(ByVal logLine As String) As String
        Return logLine.Substring(69)
    End Function

    ''' <summary>Submits from the toolbar, answering the message boxes; what they said.</summary>
    Public Function SubmitReport(ByVal form As frmReport) As List(Of String)
        Using boxes As New MessageBoxAnswerer()
            form.tlStrpBttnSubmit.PerformClick()
            Return boxes.Shown
        End Using
    End Function

    Public Sub CloseAllForms()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

End Module

''' <summary>
''' Answers the message boxes shown while it is alive (they are modal, and a test has nobody to
''' click them): each is recorded as "caption: text" and answered with the button named.
''' </summary>
Public Class MessageBoxAnswerer
    Implements IDisposable

    Public ReadOnly Shown As New List(Of String)
    Public Property Answer As String
    Private WithEvents _timer As New Timer With {.Interval = 100}

    Public Sub New(Optional ByVal answer As String = "OK")
        Me.Answer = answer
        _timer.Start()
    End Sub

    Private Sub _timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name <> "MessageBoxForm" OrElse Not f.Visible Then Continue For
            Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Shown.Add(f.Text & ": " & CStr(text?.GetValue(f)))
            Dim button As Button = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = Answer)
            If button IsNot Nothing Then button.PerformClick() Else f.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Stop()
    End Sub

End Class

Public Module Pump
    ''' <summary>Lets the UI run until the condition holds or the seconds pass; the condition's last value.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10) As Boolean
        Dim until As Date = Now.AddSeconds(seconds)
        While Not condition() AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return condition()
    End Function
End Module
