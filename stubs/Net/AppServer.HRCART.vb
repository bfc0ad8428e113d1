' Application-server stand-in: the retirement records (HRE/HRCART), a keyed record store. Member
' master records (D_RET_MASTER) live in retmaster.txt, transmittal control records
' (M_TRANS_CTL) in mtransctl.txt, one record a line, each starting with its key.
Imports TELTANORSystem.Databases.RETSYS

Partial Public Class AppServer

    Private Const RetMasterFile As String = "retmaster.txt"
    Private Const MTransCtlFile As String = "mtransctl.txt"

    ''' <summary>The records of a file whose key starts with key (its trailing blanks ignored).</summary>
    Private Shared Function RecordsStartingWith(ByVal fileName As String, ByVal key As String, ByVal size As Integer) As List(Of String)
        Dim k As String = key.TrimEnd()
        Return ReadLines(fileName).Select(Function(l) l.PadRight(size).Substring(0, size)).Where(Function(r) r.StartsWith(k)).ToList()
    End Function

    ''' <summary>Replaces the record whose key starts with key, the one with the record's own key
    ''' (its first keyLength characters) if there is one; False when there is none.</summary>
    Private Shared Function ReplaceRecord(ByVal fileName As String, ByVal key As String, ByVal record As String, ByVal keyLength As Integer) As Boolean
        Dim k As String = key.TrimEnd()
        Dim lines As List(Of String) = ReadLines(fileName)
        Dim i As Integer = lines.FindIndex(Function(l) l.StartsWith(k) AndAlso l.StartsWith(record.Substring(0, keyLength)))
        If i < 0 Then i = lines.FindIndex(Function(l) l.StartsWith(k))
        If k.Length = 0 OrElse i < 0 Then Return False
        lines(i) = record
        WriteLines(fileName, lines)
        Return True
    End Function

    ''' <summary>03/01: the member records whose key (district 3, SSN 9, status 2) starts with the key sent.</summary>
    Private Shared Sub Handle_HRE_HRCART_03_01(ByVal req As Request)
        req.SendRecords(RecordsStartingWith(RetMasterFile, req.Data, D_RET_MASTER.Size))
    End Sub

    ''' <summary>04/01: key (district and SSN), 20 blanks, the whole record: replaces the record of that key.</summary>
    Private Shared Sub Handle_HRE_HRCART_04_01(ByVal req As Request)
        Dim size As Integer = D_RET_MASTER.Size
        Dim data As String = req.Data
        If data.Length < size + 20 Then
            req.Fail("Member record missing from the update")
            Return
        End If
        Dim key As String = data.Substring(0, data.Length - size - 20)
        If ReplaceRecord(RetMasterFile, key, data.Substring(data.Length - size), 14) Then
            req.Send("03", "")
        Else
            req.Fail("Member " & Trim(key) & " not on file")
        End If
    End Sub

    ''' <summary>03/04: the control records whose key (system 2, year 4, month 2) starts with the key sent.</summary>
    Private Shared Sub Handle_HRE_HRCART_03_04(ByVal req As Request)
        req.SendRecords(RecordsStartingWith(MTransCtlFile, req.Data, M_TRANS_CTL.Size))
    End Sub

    ''' <summary>07/01: system, year, month, status, 20 blanks: the control record of that month takes them.</summary>
    Private Shared Sub Handle_HRE_HRCART_07_01(ByVal req As Request)
        Dim record As String = req.Data.PadRight(M_TRANS_CTL.Size).Substring(0, M_TRANS_CTL.Size)
        If ReplaceRecord(MTransCtlFile, record.Substring(0, 8), record, 8) Then
            req.Send("03", "")
        Else
            req.Fail("No transmittal control for " & Trim(record.Substring(0, 8)))
        End If
    End Sub

End Class
