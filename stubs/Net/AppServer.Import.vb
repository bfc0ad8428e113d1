' Application-server stand-in: the fixed-asset import (QFAS/FAFADI). The field catalogue is
' importcatalogue.txt (FADI/FAVM/FAID/FAIT/FAVT records, 110 characters); the assets are kept in
' assets.txt: district 2, then the asset in the layout of version 001 (the FAVM 001 fields, each
' at its FAID length). Versions 002 and 003 list their fields in the same order as 001.
Partial Public Class AppServer

    Private Const CatalogueFile As String = "importcatalogue.txt"
    Private Const AssetFile As String = "assets.txt"
    Private Const CatalogueRecordSize As Integer = 110
    Private Const AssetField As String = "002", SiteField As String = "001", CategoryField As String = "004"
    Private Const ReplyEntrySize As Integer = 50

    ''' <summary>The field flags of the last 09 request ("Y"/"N" a field, in version order); Nothing: every field.</summary>
    Private Shared _importFlags As String
    Private Shared _importTransaction As Integer

    Private Class ImportField
        Public Id, Name, Type As String
        Public Start, Length As Integer
        Public Required As Boolean
    End Class

    ''' <summary>The version-001 record layout from the catalogue.</summary>
    Private Shared Function ImportLayout() As List(Of ImportField)
        Dim catalogue = ReadLines(CatalogueFile).Select(Function(l) l.PadRight(CatalogueRecordSize)).ToList()
        Dim defs = catalogue.Where(Function(l) l.StartsWith("FAID")).ToDictionary(Function(l) l.Substring(5, 3))
        Dim layout As New List(Of ImportField)
        Dim members As String = catalogue.First(Function(l) l.StartsWith("FAVM 001")).Substring(12).TrimEnd()
        Dim start As Integer = 0
        For i As Integer = 0 To members.Length - 4 Step 4
            Dim d As String = defs(members.Substring(i, 3))
            Dim f As New ImportField With {.Id = d.Substring(5, 3), .Name = d.Substring(16, 30).Trim, .Length = CInt(d.Substring(47, 4)),
                                           .Type = d.Substring(52, 1), .Required = members(i + 3) <> "O"c, .Start = start}
            layout.Add(f)
            start += f.Length
        Next
        Return layout
    End Function

    ''' <summary>10/01: the catalogue records, then 03 carrying the record size.</summary>
    Private Shared Sub Handle_QFAS_FAFADI_10_01(ByVal req As Request)
        Dim recs = ReadLines(CatalogueFile).Select(Function(l) l.PadRight(CatalogueRecordSize).Substring(0, CatalogueRecordSize)).ToList()
        req.Send("01", "")
        If recs.Count > 0 Then req.Send("02", String.Join("", recs), recSize:=CatalogueRecordSize, numRecs:=recs.Count)
        req.Send("03", "", recSize:=CatalogueRecordSize)
    End Sub

    ''' <summary>09/01: remember which fields the following batches carry.</summary>
    Private Shared Sub Handle_QFAS_FAFADI_09_01(ByVal req As Request)
        _importFlags = req.Data
        req.Send("01", "")
        req.Send("03", "")
    End Sub

    ''' <summary>
    ''' 02/01: a batch (district 3, year 4, version 3, count 2, continuation N/Y, action V/A/U/D,
    ''' 20 spaces, the records). Each record is checked and, for A/U/D without errors, applied;
    ''' one 02 reply a record, then 03.
    ''' </summary>
    Private Shared Sub Handle_QFAS_FAFADI_02_01(ByVal req As Request)
        Dim data As String = req.Data
        Dim district As String = data.Substring(1, 2)
        Dim count As Integer = CInt(data.Substring(10, 2))
        Dim action As String = data.Substring(13, 1)
        If data.Substring(12, 1) = "N" Then _importTransaction = 0
        Dim layout = ImportLayout()
        Dim recLen As Integer = layout.Sum(Function(f) f.Length)
        Dim asset As ImportField = layout.First(Function(f) f.Id = AssetField)
        Dim store = ReadLines(AssetFile).Select(Function(l) l.PadRight(2 + recLen)).ToList()
        req.Send("01", "")
        For r As Integer = 0 To count - 1
            Dim rec As String = data.Substring(34 + r * recLen, recLen)
            _importTransaction += 1
            Dim number As String = rec.Substring(asset.Start, asset.Length).Trim
            Dim assetIndex As Integer = store.FindIndex(Function(s) s.Substring(0, 2) = district AndAlso number <> "" AndAlso s.Substring(2 + asset.Start, asset.Length) = number)
            Dim errors = CheckImportRecord(rec, action, district, layout, assetIndex >= 0)
            If errors.Count = 0 Then
                Select Case action
                    Case "A"
                        number = (store.Where(Function(s) s.Substring(0, 2) = district).Select(Function(s) CLng(Val(s.Substring(2 + asset.Start, asset.Length)))).DefaultIfEmpty(0).Max() + 1).ToString("D" & asset.Length)
                        store.Add(district & rec.Remove(asset.Start, asset.Length).Insert(asset.Start, number))
                    Case "U"
                        Dim updated As String = store(assetIndex)
                        For i As Integer = 0 To layout.Count - 1
                            If layout(i).Id <> AssetField AndAlso IsImportFieldActive(i) Then
                                updated = updated.Remove(2 + layout(i).Start, layout(i).Length).Insert(2 + layout(i).Start, rec.Substring(layout(i).Start, layout(i).Length))
                            End If
                        Next
                        store(assetIndex) = updated
                    Case "D"
                        store.RemoveAt(assetIndex)
                End Select
            End If
            Dim reply As String = "030" & _importTransaction.ToString("00000") & Space(3) & number.PadRight(10) & Space(4) & ReplyEntrySize.ToString("000") & " "
            For Each e In errors
                reply &= (e.Key & "ERR   " & e.Value).PadRight(ReplyEntrySize).Substring(0, ReplyEntrySize)
            Next
            req.Send("02", reply)
        Next
        If action <> "V" Then WriteLines(AssetFile, store.Select(Function(s) s.TrimEnd()))
        req.Send("03", "")
    End Sub

    Private Shared Function IsImportFieldActive(ByVal index As Integer) As Boolean
        Return _importFlags Is Nothing OrElse (index < _importFlags.Length AndAlso _importFlags(index) = "Y"c)
    End Function

    ''' <summary>
    ''' The errors of one record, as (field id, message): the asset number must exist for U and D;
    ''' for V, A and U every field carried must be present when required, numeric when N, a
    ''' CCYYMMDD date when D, and a known site or category of the district.
    ''' </summary>
    Private Shared Function CheckImportRecord(ByVal rec As String, ByVal action As String, ByVal district As String, ByVal layout As List(Of ImportField), ByVal assetExists As Boolean) As List(Of KeyValuePair(Of String, String))
        Dim errors As New List(Of KeyValuePair(Of String, String))
        Dim asset As ImportField = layout.First(Function(f) f.Id = AssetField)
        Dim number As String = rec.Substring(asset.Start, asset.Length).Trim
        If (action = "U" OrElse action = "D") AndAlso Not assetExists Then
            errors.Add(New KeyValuePair(Of String, String)(AssetField, If(number.Trim("0"c) = "", "Asset number is required", "Asset " & number.TrimStart("0"c) & " not found")))
        End If
        If action = "D" Then Return errors
        For i As Integer = 0 To layout.Count - 1
            Dim f As ImportField = layout(i)
            If f.Id = AssetField OrElse (action = "U" AndAlso Not IsImportFieldActive(i)) Then Continue For
            Dim v As String = rec.Substring(f.Start, f.Length).Trim
            Dim msg As String = Nothing
            Dim d As Date
            If v = "" Then
                If f.Required Then msg = f.Name & " is required"
            ElseIf f.Type = "N" AndAlso Not v.All(Function(c) Char.IsDigit(c)) Then
                msg = f.Name & " must be numeric"
            ElseIf f.Type = "D" AndAlso Not Date.TryParseExact(v, "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, d) Then
                msg = f.Name & " is not a valid date"
            ElseIf f.Id = SiteField AndAlso Not ReadLines("site.txt").Any(Function(l) l.StartsWith(district & v)) Then
                msg = "Site " & v & " not found"
            ElseIf f.Id = CategoryField AndAlso Not ReadLines("category.txt").Any(Function(l) l.StartsWith(district & v)) Then
                msg = "Category " & v & " not found"
            End If
            If msg IsNot Nothing Then errors.Add(New KeyValuePair(Of String, String)(f.Id, msg))
        Next
        Return errors
    End Function

End Class
