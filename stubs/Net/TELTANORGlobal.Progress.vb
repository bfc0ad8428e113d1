' Stand-in for the vendor framework's progress window: there is none (see CloseProgress).
Namespace TELTANORSystem.TELTANORNetBase

    Partial Public Module TELTANORGlobal
        Public Sub ShowProgress(ByVal title As String, ByVal message As String, ByVal percent As Integer, ByVal showIt As Boolean, ByVal canCancel As Boolean, ByVal style As Integer)
        End Sub
    End Module

End Namespace
