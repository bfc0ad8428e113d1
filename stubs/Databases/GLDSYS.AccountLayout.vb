' Stand-in for the vendor framework's district record (GLDSYS DISTRICT): its account-class layout,
' read from district.txt after the name (from column 45): number of fields 2, account-class length
' 2, then up to 10 fields of field id 2, length 2, delimiter 1, type 1 (A letters, N digits), then
' (from column 115) the account title 20 and the fund field's position 1.
Imports TELTANORSystem.TELTANORNetBase

Namespace TELTANORSystem.Databases.GLDSYS

    Partial Public Structure DISTRICT
        Private Const MaxFields As Integer = 10
        Public AcNoFields As Integer
        Public AcctclassLen As Integer
        ''' <summary>Indexes 0 to 10: one more than the fields, since callers read up to AcNoFields.</summary>
        Public AcFieldId() As String
        Public AcFieldLen() As Integer
        Public AcFieldDelim() As String
        Public AcFieldType() As String
        Public AcctTitle As String
        ''' <summary>1-based position of the fund among the account fields.</summary>
        Public FundLoc As Integer

        Public ReadOnly Property No As String
            Get
                Return DiNo
            End Get
        End Property

        Public ReadOnly Property YrNo As String
            Get
                Return DiYear
            End Get
        End Property

        Private Sub ReadAccountLayout(ByVal record As String)
            AcNoFields = CInt(Val(Field(record, 44, 2)))
            AcctclassLen = CInt(Val(Field(record, 46, 2)))
            ReDim AcFieldId(MaxFields), AcFieldLen(MaxFields), AcFieldDelim(MaxFields), AcFieldType(MaxFields)
            For i As Integer = 0 To MaxFields
                Dim pos As Integer = 48 + i * 6
                AcFieldId(i) = Field(record, pos, 2)
                AcFieldLen(i) = CInt(Val(Field(record, pos + 2, 2)))
                AcFieldDelim(i) = If(record IsNot Nothing AndAlso record.Length > pos + 4 AndAlso i < AcNoFields, record.Substring(pos + 4, 1), "")
                AcFieldType(i) = Field(record, pos + 5, 1)
            Next
            AcctTitle = Field(record, 114, 20)
            FundLoc = CInt(Val(Field(record, 134, 1)))
        End Sub
    End Structure

End Namespace
