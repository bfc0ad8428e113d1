' Stand-in for the vendor framework's report presets: named values ("bulk tags") that a report
' screen saves and retrieves, kept in the application-server stand-in's settings store under the
' system, report id, section, sequence and signed-in user.
Imports TELTANORSystem.TELTANORNetBase

Namespace TELTANORSystem.TELTANORNetBase.Reporting

    Public Class TELTANORPreset
        Private _pending As New List(Of KeyValuePair(Of String, String))
        Private _loaded As New Dictionary(Of String, String)

        ''' <summary>Queues one value for the next SaveBulkTags; the flag is accepted and not used.</summary>
        Public Sub AddBulkTagValue(ByVal tag As String, ByVal value As String, Optional ByVal flag As Boolean = True)
            _pending.Add(New KeyValuePair(Of String, String)(tag, If(value, "")))
        End Sub

        ''' <summary>Stores the queued values as this report's preset and empties the queue.</summary>
        Public Function SaveBulkTags(ByVal system As String, ByVal reportId As String, ByVal section As String, ByVal sequence As String) As Boolean
            Dim lines = _pending.Select(Function(kv) kv.Key & vbTab & kv.Value)
            AppServer.WriteSetting(StoreKey(system, reportId, section, sequence), String.Join(vbLf, lines))
            _pending.Clear()
            Return True
        End Function

        ''' <summary>Loads this report's preset; False when none was saved.</summary>
        Public Function GetBulkTags(ByVal system As String, ByVal reportId As String, ByVal section As String, ByVal sequence As String) As Boolean
            _loaded.Clear()
            Dim stored As String = AppServer.ReadSetting(StoreKey(system, reportId, section, sequence))
            If stored Is Nothing Then Return False
            For Each line As String In stored.Split(CChar(vbLf))
                Dim i As Integer = line.IndexOf(vbTab)
                If i > 0 Then _loaded(line.Substring(0, i)) = line.Substring(i + 1)
            Next
            Return True
        End Function

        ''' <summary>A value of the preset last loaded, or the default.</summary>
        Public Function BulkTagsValue(ByVal tag As String, ByVal defaultValue As String) As String
            Return If(_loaded.ContainsKey(tag), _loaded(tag), defaultValue)
        End Function

        Private Shared Function StoreKey(ByVal system As String, ByVal reportId As String, ByVal section As String, ByVal sequence As String) As String
            Return String.Join("|", {"PRESET", system, reportId, section, sequence, TELTANORClass.UserName})
        End Function
    End Class

    Public Module ReportPresets
        Public Preset As New TELTANORPreset()
        Public PresetSystem As String = "QFAS"
    End Module

End Namespace
