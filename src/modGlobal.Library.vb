Imports TELTANORSystem.TELTANORNetBase

Partial Public Module modGlobal

    ''' <summary>A two-digit year as four digits, as the framework reads it (ValidateAccount).</summary>
    Public Function getFullYear(ByVal year As String) As String
        Return CoreRoutines.getFullYear(year)
    End Function

End Module
