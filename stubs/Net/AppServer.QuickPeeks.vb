' Application-server stand-in: the quick peeks (HRE/HRPPMN). quickpeek.txt holds the list: key 10,
' then a 100-character quick-peek record or the SECURITY record of the peek before it.
' quickpeekdetail.txt holds the details: quick-peek id 8 and district, "0", SSN 12, then a detail
' record: the header (H, record length at 3-6), a column descriptor (C) or a data record (D).
Partial Public Class AppServer

    ''' <summary>10/01: the quick peeks held for the key sent, with their SECURITY records, in file order.</summary>
    Private Shared Sub Handle_HRE_HRPPMN_10_01(ByVal req As Request)
        Dim key As String = Trim(req.Data)
        req.SendRecords(ReadLines("quickpeek.txt").Select(Function(l) l.PadRight(110)).
            Where(Function(l) Trim(l.Substring(0, 10)) = key).Select(Function(l) l.Substring(10, 100)))
    End Sub

    ''' <summary>10/02: the detail records of the quick peek and person of the request buffer (id 8,
    ''' district/0/SSN 12, ...): header and column descriptors of 200 characters, data records of
    ''' the header's record length.</summary>
    Private Shared Sub Handle_HRE_HRPPMN_10_02(ByVal req As Request)
        Dim key As String = req.Data.PadRight(20).Substring(0, 20)
        Dim recLength As Integer = 0
        Dim records As New List(Of String)
        For Each line As String In ReadLines("quickpeekdetail.txt")
            If line.Length <= 20 OrElse line.Substring(0, 20) <> key Then Continue For
            Dim record As String = line.Substring(20)
            If record.StartsWith("H") Then recLength = CInt(Val(record.PadRight(6).Substring(2, 4)))
            records.Add(record.PadRight(If(record.StartsWith("D"), recLength, 200)))
        Next
        req.SendRecords(records)
    End Sub

End Class
