' Stand-in for the vendor framework's security proxy. The flags come from security.txt in the
' data folder: one line a task, its name (10), enabled flag (1), write flag (1); the line named
' GLOBAL gives the module's access flag ("R" or "W") in its write column.
Namespace TELTANORSystem.TELTANORNetBase

    Public NotInheritable Class QSSXDSProxy
        Private Shared _flags As Dictionary(Of String, String)

        Private Sub New()
        End Sub

        Public Shared Sub SecurityRequestForModule(ByVal app As String, ByVal moduleId As String)
            _flags = Nothing
        End Sub

        Public Shared Sub SecurityRetrieveForModule(ByVal app As String, ByVal moduleId As String, ByVal refresh As Boolean, ByVal wait As Boolean)
            If _flags IsNot Nothing AndAlso Not refresh Then Return
            _flags = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each line As String In AppServer.ReadLines("security.txt")
                Dim rec As String = line.PadRight(12)
                _flags(rec.Substring(0, 10).Trim) = rec.Substring(10, 2)
            Next
        End Sub

        Private Shared Function Flags(ByVal task As String) As String
            SecurityRetrieveForModule("", "", False, True)
            Return If(_flags.ContainsKey(Trim(task)), _flags(Trim(task)), "  ")
        End Function

        ''' <summary>"Y", "N", or blank when the task has no line.</summary>
        Public Shared Function SecurityRetrieveEnabledFlag(ByVal app As String, ByVal moduleId As String, ByVal task As String) As String
            Return Flags(task).Substring(0, 1).Trim
        End Function

        ''' <summary>A task's write flag; with isGlobal, the module's access flag of the GLOBAL line.</summary>
        Public Shared Function SecurityRetrieveAccessFlag(ByVal app As String, ByVal moduleId As String, ByVal task As String, Optional ByVal isGlobal As Boolean = False) As String
            If isGlobal Then Return Flags("GLOBAL").Substring(1, 1).Trim
            Return Flags(task).Substring(1, 1).Trim
        End Function
    End Class

End Namespace
