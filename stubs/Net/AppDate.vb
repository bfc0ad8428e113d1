' Stand-in for the vendor framework's application dates: the current fiscal year of the session,
' July 1 to June 30, ending in the signed-in year (UserYear "26" is July 1, 2025 - June 30, 2026).
Namespace QSSSystem

    Public Structure FiscalYearDates
        Public fy_date_beg As Date
        Public fy_date_end As Date
    End Structure

    Public NotInheritable Class AppDate
        Private Sub New()
        End Sub

        Public Shared ReadOnly Property APPDateCurFY As FiscalYearDates
            Get
                Dim endYear As Integer = CInt(TELTANORSystem.TELTANORNetBase.CoreRoutines.getFullYear(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear))
                Return New FiscalYearDates With {.fy_date_beg = New Date(endYear - 1, 7, 1), .fy_date_end = New Date(endYear, 6, 30)}
            End Get
        End Property
    End Class

End Namespace
