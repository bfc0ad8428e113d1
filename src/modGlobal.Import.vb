Imports TELTANORSystem.TELTANORNetBase

''' <summary>The helpers of the import: dates in the server's form, and the saved column layouts' sizes.</summary>
Partial Public Module modGlobal

    ''' <summary>A date as the server keeps it: CCYYMMDD, or YYMMDD with twoDigitYear.</summary>
    Public Function FormatTELTANORDateString(ByVal value As Date, ByVal twoDigitYear As Boolean) As String
        Return value.ToString(If(twoDigitYear, "yyMMdd", "yyyyMMdd"))
    End Function

    Public Function getMMDDYYYYDateFromDate(ByVal value As Date) As String
        Return value.ToString("MMddyyyy")
    End Function

    ''' <summary>A CCYYMMDD string as a date; Date.MinValue when it is not one.</summary>
    Public Function getDateFromCCYYMMDDString(ByVal value As String) As Date
        Dim d As Date
        If Date.TryParseExact(Trim(value), "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, d) Then Return d
        Return Date.MinValue
    End Function

    ''' <summary>One character a byte (ISO-8859-1), so that the string's length is the byte count.</summary>
    Public Function ByteArrayToString(ByVal bytes() As Byte) As String
        Return Text.Encoding.GetEncoding(28591).GetString(bytes)
    End Function

    ''' <summary>The size of the saved import column layout (kept in the user's settings).</summary>
    Public Property SettingsImportFieldsInfoSavedBytesCount As String
        Get
            Return GetUserSetting("ImportFieldsInfoSavedBytesCount")
        End Get
        Set(ByVal value As String)
            SetUserSetting("ImportFieldsInfoSavedBytesCount", value)
        End Set
    End Property

    ''' <summary>The size of the saved update column layout (kept in the user's settings).</summary>
    Public Property SettingsUpdateFieldsInfoSavedBytesCount As String
        Get
            Return GetUserSetting("UpdateFieldsInfoSavedBytesCount")
        End Get
        Set(ByVal value As String)
            SetUserSetting("UpdateFieldsInfoSavedBytesCount", value)
        End Set
    End Property

    ''' <summary>The user's settings file: Name=Value lines in the user's data folder.</summary>
    Private ReadOnly Property UserSettingsFile As String
        Get
            Return IO.Path.Combine(TELTANORGlobal.TELTANORPathDataQCCUser, "LANDERIO.settings")
        End Get
    End Property

    Private Function GetUserSetting(ByVal name As String) As String
        If IO.File.Exists(UserSettingsFile) Then
            For Each line As String In IO.File.ReadAllLines(UserSettingsFile)
                If line.StartsWith(name & "=") Then Return line.Substring(name.Length + 1)
            Next
        End If
        Return "0"
    End Function

    Private Sub SetUserSetting(ByVal name As String, ByVal value As String)
        Dim lines As New List(Of String)
        If IO.File.Exists(UserSettingsFile) Then
            For Each line As String In IO.File.ReadAllLines(UserSettingsFile)
                If Not line.StartsWith(name & "=") Then lines.Add(line)
            Next
        End If
        lines.Add(name & "=" & value)
        IO.File.WriteAllLines(UserSettingsFile, lines)
    End Sub

End Module
