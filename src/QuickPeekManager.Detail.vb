Partial Public Class QuickPeekManager

    Partial Public Structure QUICKPEEK_DETAIL

        ''' <summary>
        ''' Builds the detail from the reply records, one record a slot: the header (indicator H),
        ''' the column descriptors (C) and the data records (D). Each data record becomes a row of
        ''' TwoDArrayOfRecords, cut into its columns by their 1-based start and length.
        ''' </summary>
        Public Shared Function FromStringArray(ByVal records() As String) As QUICKPEEK_DETAIL
            Dim rv As New QUICKPEEK_DETAIL
            Dim cols As New List(Of QUICKPEEK_COLUMN_DESCRIPTOR)
            Dim rows As New List(Of QUICKPEEK_DATARECORD)
            For Each rec As String In records
                If String.IsNullOrEmpty(rec) Then Continue For
                Select Case rec.Substring(0, 1)
                    Case "H"
                        rv.Header = QUICKPEEK_HEADER.FromString(rec)
                        QUICKPEEK_DATARECORD.Size = rv.Header.RecordLength
                    Case "C"
                        cols.Add(QUICKPEEK_COLUMN_DESCRIPTOR.FromString(rec))
                    Case "D"
                        rows.Add(QUICKPEEK_DATARECORD.FromString(rec))
                End Select
            Next
            rv.ColumnDescriptors = cols.ToArray()
            rv.DataRecords = rows.ToArray()
            If rows.Count = 0 Then Return rv

            Dim cells(rows.Count - 1, cols.Count - 1) As String
            For r As Integer = 0 To rows.Count - 1
                Dim data As String = If(rows(r).ActualData, "")
                For c As Integer = 0 To cols.Count - 1
                    cells(r, c) = Trim(Mid(data, cols(c).ColumnStart, cols(c).ColumnLength))
                Next
            Next
            rv.mTwoDArrayOfRecords = cells
            Return rv
        End Function

    End Structure

End Class
