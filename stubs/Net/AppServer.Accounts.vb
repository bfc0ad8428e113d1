' Application-server stand-in: the account-class check (GLD/GLD 18/02). accounts.txt holds the
' accounts of each district and year: district 2, year 2, open flag 1 (Y open, N closed), then the
' account class without delimiters.
Partial Public Class AppServer

    ''' <summary>18/02: district 2, year 2, account class. One reply: field number 9, status 11
    ''' (0 valid, -1 not on file, -2 not open), the account 46.</summary>
    Private Shared Sub Handle_GLD_GLD_18_02(ByVal req As Request)
        Dim diYear As String = req.Data.PadRight(4).Substring(0, 4)
        Dim account As String = Trim(req.Data.Substring(Math.Min(4, req.Data.Length)))
        Dim record As String = ReadLines("accounts.txt").FirstOrDefault(Function(l) l.Length > 5 AndAlso l.StartsWith(diYear) AndAlso Trim(l.Substring(5)) = account)
        Dim status As Integer = If(record Is Nothing, -1, If(record.Substring(4, 1) = "Y", 0, -2))
        req.Send("03", "0".PadLeft(9, "0"c) & status.ToString().PadLeft(11) & account.PadRight(46))
    End Sub

End Class
