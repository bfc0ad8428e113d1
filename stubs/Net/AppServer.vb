' Stand-in for the application server. Each request (App/Module, command/option) is answered by a
' method of this partial class named Handle_<App>_<Module>_<Cmd>_<Option>, kept in the files of
' this folder; the data lives in plain fixed-width text files, one record a line, in the data
' folder (LANDERIO_DATA, by default the copy of stubs/data next to the program).
Imports System.Reflection
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class AppServer

    Public Class Reply
        Public Header As TELTANORSocketProxy.MessageHeaderNET
        Public Info As String
    End Class

    Public Class Request
        Public Command As ServerCommandInfo
        Public Replies As New List(Of Reply)
        ''' <summary>Set when the request is one part of a longer exchange and has no answer.</summary>
        Public Silent As Boolean

        Public ReadOnly Property Data As String
            Get
                Return Command.Data
            End Get
        End Property

        ''' <summary>Queues one reply; the record size and count are always numeric.</summary>
        Public Sub Send(ByVal status As String, ByVal info As String, Optional ByVal cmd As String = Nothing, Optional ByVal opt As String = Nothing, Optional ByVal recSize As Integer = -1, Optional ByVal numRecs As Integer = -1)
            info = If(info, "")
            Dim mh As New TELTANORSocketProxy.MessageHeaderNET
            mh.strCmd = If(cmd, Command.Command)
            mh.strOption = If(opt, Command.CmdOption)
            mh.strStatus = status
            mh.strRec_Size = If(recSize < 0, info.Length, recSize).ToString("00000")
            mh.strNum_Recs = If(numRecs < 0, If(info.Length > 0, 1, 0), numRecs).ToString("00000")
            Replies.Add(New Reply With {.Header = mh, .Info = info})
        End Sub

        ''' <summary>Begin, one data reply a record, end.</summary>
        Public Sub SendRecords(ByVal records As IEnumerable(Of String))
            Send("01", "")
            For Each r As String In records
                Send("02", r)
            Next
            Send("03", "")
        End Sub

        Public Sub Fail(ByVal message As String)
            Send("04", message)
        End Sub
    End Class

    Public Shared ReadOnly Property DataFolder As String
        Get
            Dim folder As String = Environment.GetEnvironmentVariable("LANDERIO_DATA")
            If String.IsNullOrEmpty(folder) Then folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
            Return folder
        End Get
    End Property

    ''' <summary>The lines of a data file, or none when it does not exist.</summary>
    Public Shared Function ReadLines(ByVal fileName As String) As List(Of String)
        Dim p As String = Path.Combine(DataFolder, fileName)
        If Not File.Exists(p) Then Return New List(Of String)
        Return File.ReadAllLines(p).Where(Function(l) l.Trim.Length > 0).ToList()
    End Function

    Public Shared Sub WriteLines(ByVal fileName As String, ByVal lines As IEnumerable(Of String))
        Directory.CreateDirectory(DataFolder)
        File.WriteAllLines(Path.Combine(DataFolder, fileName), lines)
    End Sub

    Public Shared Function Handle(ByVal task As ServerTaskInfo, ByVal cmd As ServerCommandInfo) As Request
        Dim req As New Request With {.Command = cmd}
        Dim name As String = String.Format("Handle_{0}_{1}_{2}_{3}", Trim(task.Task_App), Trim(task.Task_Module), cmd.Command, cmd.CmdOption)
        Dim m As MethodInfo = GetType(AppServer).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Static)
        If m Is Nothing Then
            req.Fail("Unknown request " & name.Substring(7))
        Else
            Try
                m.Invoke(Nothing, New Object() {req})
            Catch ex As TargetInvocationException
                req.Replies.Clear()
                req.Fail(ex.InnerException.Message)
            End Try
        End If
        Return req
    End Function

    ''' <summary>FA01/FAIINIT 10/01: the menu option records, 160 characters each.</summary>
    Private Shared Sub Handle_FA01_FAIINIT_10_01(ByVal req As Request)
        req.Send("01", "")
        Dim recs = ReadLines("menu.txt").Select(Function(l) l.PadRight(160).Substring(0, 160)).ToList()
        If recs.Count > 0 Then req.Send("02", String.Join("", recs), recSize:=160, numRecs:=recs.Count)
        req.Send("03", "")
    End Sub

End Class
