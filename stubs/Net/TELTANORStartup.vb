' Stand-in for the vendor framework's start-up communications: SetupComms makes the proxy of
' another server task (ClientSocket) on the callback that the program registers (CallBack).
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

Namespace TELTANORSystem.TELTANORNetBase

    Public Class QStartup
        ''' <summary>Makes ClientSocket for the task; it answers through TELTANORStartup.CallBack.</summary>
        Public Sub SetupComms(ByVal taskInfo As ServerTaskInfo, ByVal system As String, ByVal moduleId As String)
            ClientSocket = New TELTANORSocketProxy(CallBack)
            ClientSocket.TaskInfo = taskInfo
        End Sub
    End Class

    Public Module TELTANORStartup
        Public _QStartup As New QStartup()
        Public _TaskInformation As New ServerTaskInfo()
        Public ClientSocket As TELTANORSocketProxy
        ''' <summary>The program's callback for the proxies that SetupComms makes.</summary>
        Public CallBack As TELTANORSocketCallBack
    End Module

End Namespace
