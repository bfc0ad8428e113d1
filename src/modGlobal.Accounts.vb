Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.GLDSYS

Partial Public Module modGlobal

    ''' <summary>
    ''' 1-based position, in the district's account layout, of the field given by its mnemonic or
    ''' field id; 0 when the district has no such field.
    ''' </summary>
    Public Function GetFieldPosition(ByVal field As String) As Integer
        field = Trim(field)
        Dim fieldId As String = field
        For Each fm As M_FIELD_MASTER In _FieldMasterDictionary.Values
            If Trim(fm.FieldMnemonic) = field Then fieldId = fm.FieldId
        Next
        For i As Integer = 0 To CurrentDistRecord.AcNoFields - 1
            If CurrentDistRecord.AcFieldId(i) = fieldId Then Return i + 1
        Next
        Return 0
    End Function

    ''' <summary>Length of that field in the district's account layout; 0 when there is none.</summary>
    Public Function GetFieldSize(ByVal field As String) As Integer
        Dim pos As Integer = GetFieldPosition(field)
        Return If(pos = 0, 0, CurrentDistRecord.AcFieldLen(pos - 1))
    End Function

    ''' <summary>How many of the district's account fields are balance-sheet fields.</summary>
    Public Function GetBalSheetFieldCount() As Integer
        Dim count As Integer = 0
        For i As Integer = 0 To CurrentDistRecord.AcNoFields - 1
            Dim fieldId As String = CurrentDistRecord.AcFieldId(i)
            If _FieldMasterDictionary.ContainsKey(fieldId) AndAlso CType(_FieldMasterDictionary(fieldId), M_FIELD_MASTER).BalSheet Then count += 1
        Next
        Return count
    End Function

End Module
