Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' The program's own callback: the proxy calls it for every reply. Each reply is raised as
''' NotifyProcessCommand; data replies are kept in Records while Caching is CACHE_RECORDS; the end
''' (03) or an error (04) is raised as NotifyReceiveComplete, an error also as NotifyErrorInfo.
''' </summary>
Public Class MySocketCallBack
    Inherits TELTANORSocketCallBack

    Public Enum CACHING_MODE
        NO_CACHING
        CACHE_RECORDS
    End Enum

    Public Event NotifyReceiveComplete(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
    Public Event NotifyProcessCommand(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
    Public Event NotifyServerTimeout(ByVal sender As Object)
    Public Event NotifyErrorInfo(ByVal sender As Object, ByRef errnum As Integer, ByVal errdesc As String)

    Public Property Caching As CACHING_MODE = CACHING_MODE.NO_CACHING

    Private _Records() As String = {Nothing}

    ''' <summary>The cached data replies; one empty slot when none came.</summary>
    Public ReadOnly Property Records As String()
        Get
            Return _Records
        End Get
    End Property

    Public Sub ResetRecords()
        _Records = New String() {Nothing}
    End Sub

    Public Overrides Sub ProcessCommand(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        If MH.strStatus = "02" AndAlso Caching = CACHING_MODE.CACHE_RECORDS Then
            If _Records(0) Is Nothing Then
                _Records(0) = strInfo
            Else
                ReDim Preserve _Records(_Records.Length)
                _Records(_Records.Length - 1) = strInfo
            End If
        End If
        RaiseEvent NotifyProcessCommand(sender, MH, strInfo, ServerReqStatus)
        If MH.strStatus = "04" Then
            RaiseEvent NotifyErrorInfo(sender, CInt(Val(MH.strStatus)), strInfo)
        End If
        If MH.strStatus = "03" OrElse MH.strStatus = "04" Then
            RaiseEvent NotifyReceiveComplete(sender, MH, strInfo, ServerReqStatus)
        End If
    End Sub

    Public Overrides Sub ServerTimeout(ByVal sender As Object)
        RaiseEvent NotifyServerTimeout(sender)
    End Sub

    Public Overrides Sub ErrorInfo(ByVal sender As Object, ByRef errnum As Integer, ByVal errdesc As String)
        RaiseEvent NotifyErrorInfo(sender, errnum, errdesc)
    End Sub

End Class
