Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Databases.GLDSYS

''' <summary>The list and number helpers of the warrant search (ucSearch).</summary>
Partial Public Module modGlobal

    ''' <summary>
    ''' Fills a combo with the district numbers of the district records, each once and in order (text
    ''' and value the number), under an item showing blankText with value "" when addBlank. Unless
    ''' allDistricts, only the districts the user may choose are listed. Selects the logon district.
    ''' </summary>
    Public Sub LoadDistrictDropdown(ByVal cbo As TELTANORComboBox, ByVal allDistricts As Boolean, ByVal addBlank As Boolean, ByVal blankText As String)
        Dim districts As New SortedSet(Of String)
        For Each rec As IMasterfileRetriever In _GLDSYSDistrictDictionary.Values
            Dim distNo As String = CType(rec, DISTRICT).No
            If allDistricts OrElse UserSecurityManager.IsDistrictAllowed(distNo) Then districts.Add(distNo)
        Next
        cbo.Clear()
        If addBlank Then cbo.AddItem(blankText, "")
        For Each distNo As String In districts
            cbo.AddItem(distNo, distNo)
        Next
        SelectItemByTag(cbo, TELTANORClass.UserDiNo)
    End Sub

    ''' <summary>Selects the first item showing text (trimmed, ignoring case, as asked), else the item at notFoundIndex.</summary>
    Public Sub SelectItemByString(ByVal cbo As ComboBox, ByVal text As String, ByVal ignoreCase As Boolean, ByVal trimText As Boolean, ByVal notFoundIndex As Integer)
        If trimText Then text = Trim(text)
        For i As Integer = 0 To cbo.Items.Count - 1
            Dim itemText As String = cbo.GetItemText(cbo.Items(i))
            If trimText Then itemText = Trim(itemText)
            If String.Compare(itemText, text, ignoreCase) = 0 Then
                cbo.SelectedIndex = i
                Return
            End If
        Next
        cbo.SelectedIndex = notFoundIndex
    End Sub

    ''' <summary>Selects the item whose value is tag; the selection stays when none is.</summary>
    Public Sub SelectItemByTag(ByVal cbo As TELTANORComboBox, ByVal tag As Object)
        cbo.SelectedValue = tag
    End Sub

    ''' <summary>The selected item's value, Nothing when none is selected.</summary>
    Public Function GetSelectedListItemTag(ByVal cbo As TELTANORComboBox) As Object
        Return cbo.SelectedValue
    End Function

    ''' <summary>The selected item's value as text, "" when none is selected.</summary>
    Public Function GetSelectedListItemTagString(ByVal cbo As TELTANORComboBox) As String
        Return CStr(If(cbo.SelectedValue, ""))
    End Function

    ''' <summary>
    ''' A number with the decimals given, zero-filled on the left to length characters ("123", 0, 8
    ''' gives "00000123"); text that is not a number comes back as it is.
    ''' </summary>
    Public Function GetFormattedNumericValue(ByVal value As String, ByVal decimals As Integer, ByVal length As Integer) As String
        If Not IsNumeric(value) Then Return value
        Dim pattern As String = New String("0"c, Math.Max(1, length - If(decimals > 0, decimals + 1, 0)))
        If decimals > 0 Then pattern &= "." & New String("0"c, decimals)
        Return CDec(value).ToString(pattern, Globalization.CultureInfo.InvariantCulture)
    End Function

End Module
