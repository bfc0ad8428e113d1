' Stand-in for the vendor framework's session values and its sign-in. There is no sign-in
' server: SignIn.Run reads the session from signin.txt in the data folder (Key=Value lines).
Namespace TELTANORSystem.TELTANORNetBase

    Partial Public Class TELTANORClass
        Public Shared Property UserName As String = ""
        Public Shared Property UserDiNo As String = ""
        Public Shared Property UserDiName As String = ""
        Public Shared Property UserYear As String = ""
        Public Shared Property UserSite As String = ""
        Public Shared Property SessionID As String = ""
    End Class

    Public NotInheritable Class SignIn
        Private Sub New()
        End Sub

        ''' <summary>Signs in with the session held in the data folder; False when there is none.</summary>
        Public Shared Function Run() As Boolean
            Dim values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each line As String In AppServer.ReadLines("signin.txt")
                Dim i As Integer = line.IndexOf("="c)
                If i > 0 Then values(line.Substring(0, i).Trim) = line.Substring(i + 1).Trim
            Next
            If Not values.ContainsKey("UserName") Then Return False
            TELTANORClass.UserName = values("UserName")
            TELTANORClass.UserDiNo = If(values.ContainsKey("UserDiNo"), values("UserDiNo"), "")
            TELTANORClass.UserDiName = If(values.ContainsKey("UserDiName"), values("UserDiName"), "")
            TELTANORClass.UserYear = If(values.ContainsKey("UserYear"), values("UserYear"), "")
            TELTANORClass.UserSite = If(values.ContainsKey("UserSite"), values("UserSite"), "")
            TELTANORClass.SessionID = Guid.NewGuid().ToString("N").Substring(0, 8)
            ' The user's folders (TELTANORPathDataQCCUser): Data for saved objects, temp for output.
            Array.ForEach({"Data", "temp"}, Sub(d) Directory.CreateDirectory(Path.Combine(AppServer.DataFolder, d)))
            Return True
        End Function
    End Class

End Namespace

Namespace QSSSystem.QSSNetBase
    Public Class QSSClass
        Inherits TELTANORSystem.TELTANORNetBase.TELTANORClass

        Public Shared Function GetFixedLengthString(ByVal value As Object, ByVal length As Integer, Optional ByVal padChar As Char = " "c, Optional ByVal padRight As Boolean = False) As String
            Return TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(value, length, padChar, padRight)
        End Function
    End Class
End Namespace
