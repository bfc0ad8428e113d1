' Stand-in for the vendor framework's form routines (CoreRoutines), with the members the program's
' forms call, and the session values that the forms read unqualified.
Namespace TELTANORSystem.TELTANORNetBase

    Partial Public Module CoreRoutines

        ''' <summary>
        ''' The window caption: the screen's title, the district and the system. Forms call this on
        ''' every repaint, so the text is only set when it changes.
        ''' </summary>
        Public Sub SetupFormCaption(ByVal form As Form, ByVal title As String, ByVal district As String, ByVal systemName As String)
            Dim caption As String = title & "  [" & district & "]  " & systemName
            If form.Text <> caption Then form.Text = caption
        End Sub

    End Module

    ''' <summary>The signed-in session (TELTANORClass) as the forms read it without qualifying it.</summary>
    Public Module SessionValues
        Public ReadOnly Property UserDiNo As String
            Get
                Return TELTANORClass.UserDiNo
            End Get
        End Property
        Public ReadOnly Property UserDiName As String
            Get
                Return TELTANORClass.UserDiName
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
