' Stand-in for the vendor framework's socket proxy. There is no application server here: every
' request is handed to the in-process application-server stand-in (AppServer), and its replies
' are posted back on the UI thread to the callback that the proxy was created with, so that the
' caller's DoEvents wait loop receives them. A request that is never answered ends in
' ServerTimeout after 30 seconds.
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

Namespace TELTANORSystem.TELTANORNetBase

    ''' <summary>The callback type that the proxy calls; programs inherit it.</summary>
    Public Class TELTANORSocketCallBack
        Public Overridable Sub ProcessCommand(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        End Sub
        Public Overridable Sub ServerTimeout(ByVal sender As Object)
        End Sub
        Public Overridable Sub ErrorInfo(ByVal sender As Object, ByRef errnum As Integer, ByVal errdesc As String)
        End Sub
    End Class

    Public Class TELTANORSocketProxy

        Public Structure MessageHeaderNET
            Public strCmd As String
            Public strOption As String
            Public strStatus As String
            Public strRec_Size As String
            Public strNum_Recs As String
        End Structure

        Public Enum ServerRequestStatus
            None = 0
            BeginTransmission = 1
            DataTransmission = 2
            EndTransmission = 3
            ErrorTransmission = 4
            UpdateFailed = 5
            DeleteFailed = 6
        End Enum

        ''' <summary>Posts the replies to the thread that sent the request: each UI thread has its own.</summary>
        <ThreadStatic> Private Shared _poster As Control
        Private WithEvents _timer As Timer
        Private ReadOnly _callBack As TELTANORSocketCallBack

        Public Property TaskInfo As ServerTaskInfo
        Public Property CommandInfo As ServerCommandInfo
        ''' <summary>Record layout of the server: anything but "MPE" means 128-character lines.</summary>
        Public Property ServerDataType As String = "UX"

        Public Sub New(ByVal callBack As TELTANORSocketCallBack)
            _callBack = callBack
        End Sub

        Public Sub SendCommand(ByVal cmdInfo As ServerCommandInfo)
            SendCommand(If(cmdInfo.TaskInfo, TaskInfo), cmdInfo)
        End Sub

        Public Sub SendCommand(ByVal taskInfo As ServerTaskInfo, ByVal cmdInfo As ServerCommandInfo)
            StopTimer()
            Dim req As AppServer.Request = AppServer.Handle(taskInfo, cmdInfo)
            If _poster Is Nothing Then
                _poster = New Control()
                _poster.CreateControl()
                Dim h = _poster.Handle
            End If
            _poster.BeginInvoke(New Action(Sub() Deliver(req)))
        End Sub

        Private Sub Deliver(ByVal req As AppServer.Request)
            Dim replies As List(Of AppServer.Reply) = req.Replies
            For Each r As AppServer.Reply In replies
                Dim mh As MessageHeaderNET = r.Header
                _callBack.ProcessCommand(Me, mh, r.Info, CType(CInt(Val(mh.strStatus)), ServerRequestStatus))
            Next
            If replies.Count = 0 OrElse replies.Last().Header.strStatus <> "03" AndAlso replies.Last().Header.strStatus <> "04" Then
                If req.Silent Then Return
                _timer = New Timer() With {.Interval = 30000}
                _timer.Start()
            End If
        End Sub

        Private Sub StopTimer()
            If _timer IsNot Nothing Then
                _timer.Stop()
                _timer = Nothing
            End If
        End Sub

        Private Sub _timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _timer.Tick
            StopTimer()
            _callBack.ServerTimeout(Me)
        End Sub

    End Class

End Namespace
