Imports TELTANORSystem.Databases.GLDSYS

''' <summary>
''' Chooses the sort order of a report: the district's account fields (balance-sheet fields only
''' when BalSheetOnly) are moved into the sort list in the order wanted; OK hands the field
''' mnemonics on in ValuesOut (16 slots, Nothing past the last) and raises ValuesOutReady.
''' </summary>
Public Class frmSortSelect

    ''' <summary>
    ''' Raised by OK once ValuesOut is set. OK does not close the form, so whoever handles this
    ''' event decides whether to close it.
    ''' </summary>
    Public Event ValuesOutReady()

    Public Property BalSheetOnly As Boolean
    Public Property ValuesIn As String()
    Public Property ValuesOut As String()
    Public Property ReportTitle As String

    Private Sub frmSortSelect_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Text = "Sort Selection" & If(String.IsNullOrEmpty(ReportTitle), "", " - " & ReportTitle)
        lstFields.Items.Clear()
        lstSorts.Items.Clear()
        ' ValuesIn may be Nothing; the empty array then leaves every field in lstFields with
        ' nothing preselected.
        Dim chosen As String() = If(ValuesIn, New String() {})
        For i As Integer = 0 To CurrentDistRecord.AcNoFields - 1
            Dim fieldId As String = CurrentDistRecord.AcFieldId(i)
            ' Field ids missing from the field master are skipped, so they can be neither listed
            ' nor preselected.
            If Not _FieldMasterDictionary.ContainsKey(fieldId) Then Continue For
            Dim fm As M_FIELD_MASTER = CType(_FieldMasterDictionary(fieldId), M_FIELD_MASTER)
            If BalSheetOnly AndAlso Not fm.BalSheet Then Continue For
            ' The mnemonic, padded to two characters, is kept as each item's first two characters
            ' so that later code can read it back. For example, mnemonic "A" gives "A  - "
            ' followed by the name.
            lstFields.Items.Add(fm.FieldMnemonic.PadRight(2) & " - " & fm.FieldName)
        Next
        ' Preselected fields move to lstSorts in ValuesIn order. Blank entries and mnemonics not
        ' in lstFields are dropped, and so is a repeat, because its item has already been removed.
        For Each mnemonic As String In chosen
            If String.IsNullOrEmpty(Trim(mnemonic)) Then Continue For
            Dim item As Object = Nothing
            For Each o As Object In lstFields.Items
                If Strings.Left(CStr(o), 2) = mnemonic.PadRight(2) Then
                    item = o
                    Exit For
                End If
            Next
            If item Is Nothing Then Continue For
            lstFields.Items.Remove(item)
            lstSorts.Items.Add(item)
        Next
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click, lstFields.DoubleClick
        MoveSelected(lstFields, lstSorts)
    End Sub

    Private Sub btnRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemove.Click, lstSorts.DoubleClick
        MoveSelected(lstSorts, lstFields)
    End Sub

    Private Sub MoveSelected(ByVal source As ListBox, ByVal target As ListBox)
        ' lstSorts is capped at 16 items to match ValuesOut's 16 slots. A field moved back is
        ' appended to the end of lstFields, not returned to its old place.
        If source.SelectedItem Is Nothing OrElse (target Is lstSorts AndAlso lstSorts.Items.Count >= 16) Then Return
        Dim item As Object = source.SelectedItem
        source.Items.Remove(item)
        target.Items.Add(item)
    End Sub

    Private Sub btnUpDown_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUp.Click, btnDown.Click
        Dim i As Integer = lstSorts.SelectedIndex
        Dim j As Integer = If(sender Is btnUp, i - 1, i + 1)
        ' With no selection i is -1. This guard also stops Up on the first item and Down on the
        ' last.
        If i < 0 OrElse j < 0 OrElse j >= lstSorts.Items.Count Then Return
        Dim item As Object = lstSorts.Items(i)
        lstSorts.Items.RemoveAt(i)
        lstSorts.Items.Insert(j, item)
        ' Reselecting the item lets repeated clicks keep moving the same field.
        lstSorts.SelectedIndex = j
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Dim values(15) As String
        For i As Integer = 0 To lstSorts.Items.Count - 1
            ' Trim drops the padding, so "A  - Name" yields "A".
            values(i) = Trim(Strings.Left(CStr(lstSorts.Items(i)), 2))
        Next
        ValuesOut = values
        RaiseEvent ValuesOutReady()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub

End Class
