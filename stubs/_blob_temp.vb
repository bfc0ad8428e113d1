' TEMPORARY (blob branch): replaced by the issue-7 helper's real status strip manager at merge.
Namespace TELTANORSystem.TELTANORNetBase
    Public Class TELTANORStatusStripManager
        Public Sub New(ByVal f As Form)
        End Sub
        Public Sub SetUpStatusStrips(ByVal ParamArray args() As Object)
        End Sub
        Public Sub setStatusMessage(ByVal msg As String)
        End Sub
        Public Sub setUsersecString(ByVal s As String)
        End Sub
    End Class
End Namespace
Namespace TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
    Public Enum TELTANORStatusStripMode
        Neutral
        Standard
        ReportingRecord
    End Enum
End Namespace
