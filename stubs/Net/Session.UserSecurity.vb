' Stand-in for the framework's user-security request (the USERSEC strings of the signed-in
' user). usersec.txt holds one string a line: user name 10, USERSEC key 8, the string.
Namespace TELTANORSystem.TELTANORNetBase

    Partial Public Class TELTANORClass

        ''' <summary>length characters of the user's string under key from position start (1-based),
        ''' padded with blanks; all blanks when the user has none.</summary>
        Public Shared Function ProcessRequestForUSERSEC(ByVal key As String, ByVal start As Integer, ByVal length As Integer) As String
            For Each line As String In AppServer.ReadLines("usersec.txt")
                Dim rec As String = line.PadRight(18)
                If Trim(rec.Substring(0, 10)) = Trim(UserName) AndAlso Trim(rec.Substring(10, 8)) = Trim(key) Then
                    Return Mid(rec.Substring(18), start, length).PadRight(length)
                End If
            Next
            Return Space(length)
        End Function

    End Class

End Namespace
