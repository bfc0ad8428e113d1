' Stand-in for the vendor framework's request descriptors: which server task a request goes to,
' and the command, option and data that it carries.
Namespace TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

    Public Class ServerTaskInfo
        Public Property Task_App As String
        Public Property Task_Module As String
        Public Property Task_Task As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal app As String, ByVal moduleId As String, ByVal task As String)
            Task_App = app
            Task_Module = moduleId
            Task_Task = task
        End Sub
    End Class

    Public Class ServerCommandInfo
        Public Property TaskInfo As ServerTaskInfo
        Public Property Command As String
        Public Property CmdOption As String
        Public Property SubOption As String
        Public Property Data As String
        Public Property RecordSize As String

        Public Sub New(ByVal taskInfo As ServerTaskInfo, ByVal command As String, ByVal cmdOption As String, ByVal subOption As String, ByVal waitFlag As String, ByVal data As String)
            Me.TaskInfo = taskInfo
            Me.Command = command
            Me.CmdOption = cmdOption
            Me.SubOption = subOption
            Me.Data = If(data, "")
            RecordSize = Me.Data.Length.ToString("0000")
        End Sub
    End Class

End Namespace
