' Application-server stand-in: the settings store (QFAS/PROSET, and the framework's presets).
' settings.txt holds one setting a line: its key, a tab, its value (backslash and line breaks
' escaped so that a value stays on its line).
Imports TELTANORSystem.Databases.SYSCTL

Partial Public Class AppServer

    Private Const SettingsFile As String = "settings.txt"
    Private Shared _savingKey As String
    Private Shared _savingValue As Text.StringBuilder

    Public Shared Function ReadSetting(ByVal key As String) As String
        For Each line As String In ReadLines(SettingsFile)
            Dim i As Integer = line.IndexOf(vbTab)
            If i > 0 AndAlso line.Substring(0, i) = key Then
                Return line.Substring(i + 1).Replace("\n", vbLf).Replace("\r", vbCr).Replace("\\", "\")
            End If
        Next
        Return Nothing
    End Function

    Public Shared Sub WriteSetting(ByVal key As String, ByVal value As String)
        Dim lines = ReadLines(SettingsFile).Where(Function(l) Not l.StartsWith(key & vbTab)).ToList()
        lines.Add(key & vbTab & If(value, "").Replace("\", "\\").Replace(vbCr, "\r").Replace(vbLf, "\n"))
        WriteLines(SettingsFile, lines)
    End Sub

    ''' <summary>08/01: read a setting; its value in 02 chunks, then 03 (only 03 when none).</summary>
    Private Shared Sub Handle_QFAS_PROSET_08_01(ByVal req As Request)
        Dim value As String = ReadSetting(D_SETTINGS.FromString(req.Data).StoreKey)
        req.Send("01", "")
        If Not String.IsNullOrEmpty(value) Then
            For i As Integer = 0 To value.Length - 1 Step 8000
                req.Send("02", value.Substring(i, Math.Min(8000, value.Length - i)))
            Next
        End If
        req.Send("03", "")
    End Sub

    ''' <summary>08/02: save a setting: 01 names it, 02 brings its chunks, 03 stores it and answers.</summary>
    Private Shared Sub Handle_QFAS_PROSET_08_02(ByVal req As Request)
        Select Case req.Command.SubOption
            Case "01"
                _savingKey = D_SETTINGS.FromString(req.Data).StoreKey
                _savingValue = New Text.StringBuilder
                req.Silent = True
            Case "02"
                _savingValue.Append(req.Data)
                req.Silent = True
            Case Else
                WriteSetting(_savingKey, _savingValue.ToString())
                req.Send("03", "")
        End Select
    End Sub

End Class
