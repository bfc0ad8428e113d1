' Stand-in for the vendor framework's settings record (SYSCTL D_SETTINGS): the key of one stored
' setting and its value, as the fixed-width text that the settings requests carry.
Namespace TELTANORSystem.Databases.SYSCTL

    Public Class D_SETTINGS
        Private Shared ReadOnly Widths As Integer() = {10, 10, 8, 8, 40, 40, 8, 8, 40, 10}

        Public Property UserId As String = ""
        Public Property KeyUserId As String = ""
        Public Property KeyAppId As String = ""
        Public Property KeyModId As String = ""
        Public Property KeySection As String = ""
        Public Property KeyKey As String = ""
        Public Property SeAppId As String = ""
        Public Property SeModId As String = ""
        Public Property SeSection As String = ""
        Public Property SeUserId As String = ""
        Public Property Value As String = ""

        ''' <summary>The key that the settings store files this setting under.</summary>
        Public ReadOnly Property StoreKey As String
            Get
                Return String.Join("|", {KeyUserId, KeyAppId, KeyModId, KeySection, KeyKey}.Select(Function(p) Trim(p)))
            End Get
        End Property

        Public Function AsString(ByVal dataType As String) As String
            Dim parts As String() = {UserId, KeyUserId, KeyAppId, KeyModId, KeySection, KeyKey, SeAppId, SeModId, SeSection, SeUserId}
            Dim sb As New Text.StringBuilder
            For i As Integer = 0 To parts.Length - 1
                sb.Append(TELTANORSystem.TELTANORNetBase.GetFixedLengthString(parts(i), Widths(i), " "c, True))
            Next
            Return sb.Append(If(Value, "")).ToString()
        End Function

        Public Shared Function FromString(ByVal s As String) As D_SETTINGS
            Dim d As New D_SETTINGS
            Dim vals As New List(Of String)
            Dim pos As Integer = 0
            For Each w As Integer In Widths
                vals.Add(If(s.Length >= pos + w, s.Substring(pos, w), s.Substring(Math.Min(pos, s.Length)).PadRight(w)).TrimEnd())
                pos += w
            Next
            d.UserId = vals(0) : d.KeyUserId = vals(1) : d.KeyAppId = vals(2) : d.KeyModId = vals(3)
            d.KeySection = vals(4) : d.KeyKey = vals(5) : d.SeAppId = vals(6) : d.SeModId = vals(7)
            d.SeSection = vals(8) : d.SeUserId = vals(9)
            d.Value = If(s.Length > pos, s.Substring(pos), "")
            Return d
        End Function
    End Class

End Namespace
