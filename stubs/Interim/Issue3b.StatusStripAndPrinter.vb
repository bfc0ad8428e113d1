' Interim stand-in for the framework's status strip manager, form printer and status strip mode,
' only the members the pick lists call, so that branch issue3b builds on its own. Another helper
' owns the real stand-ins: drop this file when merging theirs.
Namespace TELTANORSystem.TELTANORNetBase

    Public Class TELTANORStatusStripManager
        Public Sub New(ByVal owner As Form)
        End Sub
        Public Sub SetUpStatusStrips(ByVal ParamArray settings() As Object)
        End Sub
        Public Sub setStatusMessage(ByVal msg As String)
        End Sub
        Public Sub setUsersecString(ByVal usersec As String)
        End Sub
    End Class

    Public Class TELTANORFormPrinter
        Public Shared Sub PrintForm(ByVal frm As Form, ByVal a As Boolean, ByVal b As Boolean)
        End Sub
    End Class

End Namespace

Namespace TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
    Public Enum TELTANORStatusStripMode
        Standard
        Neutral
        Find
        ModuleLoadedAndReady
    End Enum
End Namespace
