Partial Public Module modGlobal

    ''' <summary>A site number as the status strips show it: four digits when numeric, else the text trimmed.</summary>
    Public Function ProcessSiteNumber(ByVal site As String) As String
        site = Trim(If(site, ""))
        If site <> "" AndAlso IsNumeric(site) Then Return CInt(site).ToString("0000")
        Return site
    End Function

End Module
