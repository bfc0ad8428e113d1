' Stand-in for the vendor framework's global session values: the signed-in user's district,
' year and site, as TELTANORClass holds them.
Namespace TELTANORSystem.TELTANORNetBase

    Partial Public Module TELTANORGlobal
        Public ReadOnly Property UserDiNo As String
            Get
                Return TELTANORClass.UserDiNo
            End Get
        End Property
        Public ReadOnly Property UserYear As String
            Get
                Return TELTANORClass.UserYear
            End Get
        End Property
        Public ReadOnly Property UserSite As String
            Get
                Return TELTANORClass.UserSite
            End Get
        End Property
    End Module

End Namespace
