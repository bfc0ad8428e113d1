' Keeps the form's pick lists filled and lets the user edit them. Categories are read once from
' the global category dictionary into the cached _Categories and copied into five category combos.
' Ten set boxes inside grpInvSets are found by name and kept as a packed, sorted list. Five type
' groups and one site group are edited through modeless picker forms. A type button records its
' group in _TypeSet, sends that group's ten texts to a frmTypeSel, and when the picker raises
' DataReturned the returned array is written back into the group that _TypeSet still names.
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase.Utility
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

Partial Public Class ucFAI750
    Inherits UserControl

    ''' <summary>
    ''' INITIALIZE CATEGORIES
    ''' </summary>
    Private Sub LoadCategories()
        ' _GotCats caches the dictionary read, so later calls only rebuild the combo items from
        ' _Categories. It is set inside the loop, so a missing or empty dictionary leaves it False
        ' and the next call tries again.
        If _GotCats = False Then
            'get categories
            If modGlobal._FASSETCategoryDictionary IsNot Nothing Then
                ' Each dictionary value is converted to CATEGORY when it is assigned below. A
                ' value of another type throws inside the Try, and that entry is skipped.
                Dim objFileRec As Databases.FASSET.CATEGORY = Nothing
                For Each _item As KeyValuePair(Of String, TELTANORNetBase.IMasterfileRetriever) In modGlobal._FASSETCategoryDictionary
                    Try
                        objFileRec = _item.Value
                        ' DiNo is trimmed and compared as a number, so " 07" matches a UserDiNo of
                        ' 7. A non-numeric DiNo throws, and that one entry is skipped by the empty
                        ' Catch.
                        If CInt(objFileRec.DiNo.Trim) = CInt(TELTANORNetBase.TELTANORClass.UserDiNo) Then
                            ' Any exception on this path skips only the current entry, whether it
                            ' comes from the cast, the number conversion or Add. Entries that were
                            ' added earlier stay.
                            _Categories.Add(objFileRec.No, objFileRec.Name)
                        Else
                            ' Categories of other DiNo values are added only when both __AllCats
                            ' and dev mode are on. Otherwise they are silently left out.
                            If __AllCats And EntryPoint.IsDevMode Then
                                _Categories.Add(objFileRec.No, objFileRec.Name)
                            End If
                        End If
                    Catch ex As Exception

                    End Try


                    ' This is set after every iteration, even one whose entry failed. One pass
                    ' over a non-empty dictionary is therefore enough to stop any later reload.
                    _GotCats = True
                Next
            End If
        End If

        ' The combos are cleared first so that repeated calls do not append a second copy of every
        ' category.
        qcboCat1.Items.Clear()
        qcboCat2.Items.Clear()
        qcboCat3.Items.Clear()
        qcboCat4.Items.Clear()
        qcboCat5.Items.Clear()

        ' Each entry is shown as "No - Name", for example key "A1" with name "Office" gives "A1 -
        ' Office". ReturnID recovers "A1" from that text.
        For Each Category As KeyValuePair(Of String, String) In _Categories
            Try
                qcboCat1.Items.Add(Category.Key & " - " & Category.Value)
                qcboCat2.Items.Add(Category.Key & " - " & Category.Value)
                qcboCat3.Items.Add(Category.Key & " - " & Category.Value)
                qcboCat4.Items.Add(Category.Key & " - " & Category.Value)
                qcboCat5.Items.Add(Category.Key & " - " & Category.Value)
            Catch ex As Exception
            End Try
        Next

    End Sub

    Private Sub TextBox_Enter(sender As Object, e As EventArgs)
        'Select the text in the field when tabbed in
        Dim qtxtText As TELTANORTextBox = TryCast(sender, TELTANORTextBox)
        ' Senders that are not TELTANORTextBox are ignored. For a matching box the whole text is
        ' selected, so typing replaces it.
        If qtxtText IsNot Nothing Then
            qtxtText.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Find first open textbox
    ''' </summary>
    Private Function FindFirstOpenTextBox() As Integer
        ' Returns the 1-based index of the first set box whose trimmed text is empty, or -1 when
        ' all ten hold text. With boxes 1 and 2 filled and box 3 blank, the result is 3.
        Dim intIndex As Integer = -1, TB As TELTANORTextBox

        'first we attempt to find an emptiness
        For i As Integer = 1 To 10
            ' Names carry a two-digit number, so i = 3 looks up "qtxtSet03".
            TB = GetControlByName(grpInvSets, "qtxtSet" & Format(i, "00"))
            ' Every box from qtxtSet01 to qtxtSet10 must be a direct child of grpInvSets, because
            ' the lookup result is used without a Nothing check.
            If Len(Trim(TB.Text)) = 0 Then
                intIndex = i
                Exit For
            End If
        Next

        Return intIndex
    End Function

    ''' <summary>
    ''' Empties all ten set boxes and paints them back to the light-yellow idle color, undoing the
    ''' highlight that BoxGotFocus applies. It then points _CurrentTextBox back at box 1.
    ''' </summary>
    Private Sub ClearBoxes()
        Dim tb As TELTANORTextBox = Nothing
        For i As Integer = 1 To 10
            tb = GetControlByName(grpInvSets, "qtxtSet" & Format(i, "00"))
            tb.Text = ""
            tb.BackColor = Color.FromArgb(255, 250, 205) 'Light Yellow
        Next
        _CurrentTextBox = 1
    End Sub

    ''' <summary>
    ''' Searches only the direct children of pobjParent, not nested containers, and returns Nothing
    ''' when no name matches. Callers assign the result straight to TELTANORTextBox variables.
    ''' </summary>
    Private Function GetControlByName(ByVal pobjParent As Control, ByVal pstrCtlName As String) As Control
        For Each ctl As Control In pobjParent.Controls
            If ctl.Name = pstrCtlName Then
                Return ctl
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Check if value is already loaded in a textbox
    ''' </summary>
    ''' <param name="pstrData">Value</param>
    ''' <returns>Boolean</returns>
    Private Function IsValueAlreadyLoaded(ByVal pstrData As String) As Boolean
        'Check if the value of pstrData already exists in a box
        Dim bolAlreadyExists As Boolean, strValue As String, TB As TELTANORTextBox
        ' The comparison trims both sides, so "X " matches a box holding " X". A blank value
        ' matches any empty box, so it reports True while any slot is still free.
        strValue = pstrData
        For i As Integer = 1 To 10
            TB = GetControlByName(grpInvSets, "qtxtSet" & Format(i, "00"))
            If Trim(strValue) = Trim(TB.Text) Then
                bolAlreadyExists = True
                Exit For
            End If
        Next i

        Return bolAlreadyExists
    End Function

    ''' <summary>
    ''' Reorder boxes
    ''' </summary>
    Private Sub ReorderBoxes()
        ' Packs the set boxes into sorted order from box 1 onward. For example, "C" in box 1, "A"
        ' in box 3 and "B" in box 5 become "A", "B" and "C" in boxes 1 to 3, and boxes 4 to 10 end
        ' up empty.
        Dim TB As TELTANORTextBox
        Dim dataArray As New ArrayList

        For intCnt As Integer = 1 To 10
            TB = GetControlByName(grpInvSets, "qtxtSet" & Format(intCnt, "00"))
            If _
               Len(TB.Text) > 0 Then
                dataArray.Add(TB.Text)
            End If
        Next

        ' ArrayList.Sort uses the default comparer, so the values are ordered as strings and not
        ' as numbers: "10" sorts before "9".
        dataArray.Sort()
        ' Clearing must come after the values are collected and before they are written back.
        ' Without it, FindFirstOpenTextBox would skip boxes that still hold their old text.
        ClearBoxes()

        For Each strData As Object In dataArray
            ' Because every box was just cleared and at most ten values exist, each call returns
            ' the next index in turn: 1, 2, 3 and so on.
            TB = GetControlByName(grpInvSets, "qtxtSet" & Format(FindFirstOpenTextBox, "00"))
            TB.Text = strData.ToString
        Next
    End Sub

    ''' <summary>
    ''' Account for set items that contain names with dashes within them
    ''' </summary>
    ''' <param name="DispText">DispText of Display Item</param>
    ''' <returns>ID</returns>
    Private Function ReturnID(ByVal DispText As String) As String
        ' Only the text before the first " - " is kept, so "A1 - Office - East" gives "A1" even
        ' when the name itself contains dashes. Empty pieces are dropped before taking the first
        ' one.
        Return DispText.Split(New String() {" - "}, StringSplitOptions.RemoveEmptyEntries)(0)
    End Function

    ''' <summary>
    ''' Capture the current textbox that gets focus
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">EventArgs</param>
    Private Sub BoxGotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TB As TELTANORTextBox
        TB = DirectCast(sender, TELTANORTextBox)
        ' The last two characters of the name are read, so "qtxtSet07" gives 7.
        _CurrentTextBox = Microsoft.VisualBasic.Right(TB.Name, 2)
        ' The focused box is tinted. In this class only ClearBoxes paints it back to yellow.
        TB.BackColor = Color.FromArgb(240, 248, 255) 'Alice Blue
    End Sub

    ''' <summary>
    ''' Works on the control held by the report form's default instance, not necessarily on Me. It
    ''' blanks the report name, the five category combos with their ten type boxes each, and the
    ''' site, display and set boxes, and it clears the three dates. Combo item lists, set box colors
    ''' and _CurrentTextBox are left as they are.
    ''' </summary>
    Public Sub ClearField()
        With My.Forms.frmReport.FAI750
            .qtxtReportName.Clear()
            .qcboCat1.Text = ""
            .qtxtType1_01.Text = ""
            .qtxtType1_02.Text = ""
            .qtxtType1_03.Text = ""
            .qtxtType1_04.Text = ""
            .qtxtType1_05.Text = ""
            .qtxtType1_06.Text = ""
            .qtxtType1_07.Text = ""
            .qtxtType1_08.Text = ""
            .qtxtType1_09.Text = ""
            .qtxtType1_10.Text = ""
            .qcboCat2.Text = ""
            .qtxtType2_01.Text = ""
            .qtxtType2_02.Text = ""
            .qtxtType2_03.Text = ""
            .qtxtType2_04.Text = ""
            .qtxtType2_05.Text = ""
            .qtxtType2_06.Text = ""
            .qtxtType2_07.Text = ""
            .qtxtType2_08.Text = ""
            .qtxtType2_09.Text = ""
            .qtxtType2_10.Text = ""
            .qcboCat3.Text = ""
            .qtxtType3_01.Text = ""
            .qtxtType3_02.Text = ""
            .qtxtType3_03.Text = ""
            .qtxtType3_04.Text = ""
            .qtxtType3_05.Text = ""
            .qtxtType3_06.Text = ""
            .qtxtType3_07.Text = ""
            .qtxtType3_08.Text = ""
            .qtxtType3_09.Text = ""
            .qtxtType3_10.Text = ""
            .qcboCat4.Text = ""
            .qtxtType4_01.Text = ""
            .qtxtType4_02.Text = ""
            .qtxtType4_03.Text = ""
            .qtxtType4_04.Text = ""
            .qtxtType4_05.Text = ""
            .qtxtType4_06.Text = ""
            .qtxtType4_07.Text = ""
            .qtxtType4_08.Text = ""
            .qtxtType4_09.Text = ""
            .qtxtType4_10.Text = ""
            .qcboCat5.Text = ""
            .qtxtType5_01.Text = ""
            .qtxtType5_02.Text = ""
            .qtxtType5_03.Text = ""
            .qtxtType5_04.Text = ""
            .qtxtType5_05.Text = ""
            .qtxtType5_06.Text = ""
            .qtxtType5_07.Text = ""
            .qtxtType5_08.Text = ""
            .qtxtType5_09.Text = ""
            .qtxtType5_10.Text = ""
            .qtxtSite01.Text = ""
            .qtxtSite02.Text = ""
            .qtxtSite03.Text = ""
            .qtxtSite04.Text = ""
            .qtxtSite05.Text = ""
            .qtxtSite06.Text = ""
            .qtxtSite07.Text = ""
            .qtxtSite08.Text = ""
            .qtxtSite09.Text = ""
            .qtxtSite10.Text = ""
            .qtxtDisp01.Text = ""
            .qtxtDisp02.Text = ""
            .qtxtDisp03.Text = ""
            .qtxtDisp04.Text = ""
            .qtxtDisp05.Text = ""
            .qtxtDisp06.Text = ""
            .qtxtDisp07.Text = ""
            .qtxtDisp08.Text = ""
            .qtxtDisp09.Text = ""
            .qtxtDisp10.Text = ""
            .qtxtSet01.Text = ""
            .qtxtSet02.Text = ""
            .qtxtSet03.Text = ""
            .qtxtSet04.Text = ""
            .qtxtSet05.Text = ""
            .qtxtSet06.Text = ""
            .qtxtSet07.Text = ""
            .qtxtSet08.Text = ""
            .qtxtSet09.Text = ""
            .qtxtSet10.Text = ""
            .qdatChangeDate.ClearDate()
            .qdatDispDate.ClearDate()
            .qdatInvDate.ClearDate()

        End With
    End Sub

#Region "button clicks"

    ''' <summary>
    ''' The five type buttons differ only in the group number they store in _TypeSet.
    ''' </summary>
    Private Sub qbtnTypeSel1_Click(sender As System.Object, e As System.EventArgs) Handles qbtnTypeSel1.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        ' This must be set before GetTypes, which picks the group from it. LoadSelectedTypes reads
        ' it again when data returns, so results go to the group of the most recently clicked
        ' button.
        _TypeSet = "1"
        ' Only one type picker is tracked. One that is still open is closed, which detaches its
        ' handlers, before _TypeSelForm and _TypeSet are replaced.
        _TypeSelForm = New frmTypeSel
        _TypeSelForm.Data = GetTypes()
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        ' Show is modeless, so the click returns at once. Results arrive later through
        ' DataReturned, which calls TypeSelFormReturn.
        _TypeSelForm.Show()

    End Sub

    Private Sub qbtnTypeSel2_Click(sender As System.Object, e As System.EventArgs) Handles qbtnTypeSel2.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        _TypeSet = "2"
        _TypeSelForm = New frmTypeSel
        _TypeSelForm.Data = GetTypes()
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        _TypeSelForm.Show()

    End Sub

    Private Sub qbtnTypeSel3_Click(sender As System.Object, e As System.EventArgs) Handles qbtnTypeSel3.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        _TypeSet = "3"
        _TypeSelForm = New frmTypeSel
        _TypeSelForm.Data = GetTypes()
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        _TypeSelForm.Show()

    End Sub

    Private Sub qbtnTypeSel4_Click(sender As System.Object, e As System.EventArgs) Handles qbtnTypeSel4.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        _TypeSet = "4"
        _TypeSelForm = New frmTypeSel
        _TypeSelForm.Data = GetTypes()
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        _TypeSelForm.Show()

    End Sub

    Private Sub qbtnTypeSel5_Click(sender As System.Object, e As System.EventArgs) Handles qbtnTypeSel5.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        _TypeSet = "5"
        _TypeSelForm = New frmTypeSel
        _TypeSelForm.Data = GetTypes()
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        _TypeSelForm.Show()

    End Sub

    ''' <summary>
    ''' Always returns ten slots, 0 to 9, mapped to boxes _01 to _10 of the group named by _TypeSet.
    ''' For any other _TypeSet value every slot stays Nothing.
    ''' </summary>
    Private Function GetTypes() As String()
        Dim arrReturn(9) As String
        Select Case _TypeSet

            Case "1"
                arrReturn(0) = qtxtType1_01.Text
                arrReturn(1) = qtxtType1_02.Text
                arrReturn(2) = qtxtType1_03.Text
                arrReturn(3) = qtxtType1_04.Text
                arrReturn(4) = qtxtType1_05.Text
                arrReturn(5) = qtxtType1_06.Text
                arrReturn(6) = qtxtType1_07.Text
                arrReturn(7) = qtxtType1_08.Text
                arrReturn(8) = qtxtType1_09.Text
                arrReturn(9) = qtxtType1_10.Text

            Case "2"
                arrReturn(0) = qtxtType2_01.Text
                arrReturn(1) = qtxtType2_02.Text
                arrReturn(2) = qtxtType2_03.Text
                arrReturn(3) = qtxtType2_04.Text
                arrReturn(4) = qtxtType2_05.Text
                arrReturn(5) = qtxtType2_06.Text
                arrReturn(6) = qtxtType2_07.Text
                arrReturn(7) = qtxtType2_08.Text
                arrReturn(8) = qtxtType2_09.Text
                arrReturn(9) = qtxtType2_10.Text

            Case "3"
                arrReturn(0) = qtxtType3_01.Text
                arrReturn(1) = qtxtType3_02.Text
                arrReturn(2) = qtxtType3_03.Text
                arrReturn(3) = qtxtType3_04.Text
                arrReturn(4) = qtxtType3_05.Text
                arrReturn(5) = qtxtType3_06.Text
                arrReturn(6) = qtxtType3_07.Text
                arrReturn(7) = qtxtType3_08.Text
                arrReturn(8) = qtxtType3_09.Text
                arrReturn(9) = qtxtType3_10.Text

            Case "4"
                arrReturn(0) = qtxtType4_01.Text
                arrReturn(1) = qtxtType4_02.Text
                arrReturn(2) = qtxtType4_03.Text
                arrReturn(3) = qtxtType4_04.Text
                arrReturn(4) = qtxtType4_05.Text
                arrReturn(5) = qtxtType4_06.Text
                arrReturn(6) = qtxtType4_07.Text
                arrReturn(7) = qtxtType4_08.Text
                arrReturn(8) = qtxtType4_09.Text
                arrReturn(9) = qtxtType4_10.Text

            Case "5"
                arrReturn(0) = qtxtType5_01.Text
                arrReturn(1) = qtxtType5_02.Text
                arrReturn(2) = qtxtType5_03.Text
                arrReturn(3) = qtxtType5_04.Text
                arrReturn(4) = qtxtType5_05.Text
                arrReturn(5) = qtxtType5_06.Text
                arrReturn(6) = qtxtType5_07.Text
                arrReturn(7) = qtxtType5_08.Text
                arrReturn(8) = qtxtType5_09.Text
                arrReturn(9) = qtxtType5_10.Text
        End Select
        Return arrReturn
    End Function

    Private Sub TypeSelFormReturn()
        Try
            ' The handler detaches itself before loading, so a further DataReturned from the same
            ' picker does not overwrite the boxes again. Failures while removing it are ignored.
            RemoveHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        Catch ex As Exception
        End Try

        ' The array is read from the picker tracked in _TypeSelForm. LoadSelectedTypes reads
        ' indexes 0 to 9, so the picker must return at least ten entries.
        LoadSelectedTypes(_TypeSelForm.GetReturnArray())
    End Sub

    ''' <summary>
    ''' Runs when a type picker closes, whether the user closed it or a new button click did. It
    ''' detaches both handlers so the closed form no longer calls back into this control.
    ''' </summary>
    Private Sub TypeSelFormClosed(sender As Object, e As FormClosedEventArgs)

        Try
            ' This removal has no effect if TypeSelFormReturn already ran, because removing a
            ' delegate that is not attached does nothing.
            RemoveHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        Catch ex As Exception
        End Try

        Try
            RemoveHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Writes slot 0 to box _01 through slot 9 to box _10 of the group named by _TypeSet. An
    ''' unrecognised _TypeSet leaves every box unchanged.
    ''' </summary>
    Private Sub LoadSelectedTypes(pstrData() As String)
        Select Case _TypeSet

            Case "1"
                qtxtType1_01.Text = pstrData(0)
                qtxtType1_02.Text = pstrData(1)
                qtxtType1_03.Text = pstrData(2)
                qtxtType1_04.Text = pstrData(3)
                qtxtType1_05.Text = pstrData(4)
                qtxtType1_06.Text = pstrData(5)
                qtxtType1_07.Text = pstrData(6)
                qtxtType1_08.Text = pstrData(7)
                qtxtType1_09.Text = pstrData(8)
                qtxtType1_10.Text = pstrData(9)

            Case "2"
                qtxtType2_01.Text = pstrData(0)
                qtxtType2_02.Text = pstrData(1)
                qtxtType2_03.Text = pstrData(2)
                qtxtType2_04.Text = pstrData(3)
                qtxtType2_05.Text = pstrData(4)
                qtxtType2_06.Text = pstrData(5)
                qtxtType2_07.Text = pstrData(6)
                qtxtType2_08.Text = pstrData(7)
                qtxtType2_09.Text = pstrData(8)
                qtxtType2_10.Text = pstrData(9)

            Case "3"
                qtxtType3_01.Text = pstrData(0)
                qtxtType3_02.Text = pstrData(1)
                qtxtType3_03.Text = pstrData(2)
                qtxtType3_04.Text = pstrData(3)
                qtxtType3_05.Text = pstrData(4)
                qtxtType3_06.Text = pstrData(5)
                qtxtType3_07.Text = pstrData(6)
                qtxtType3_08.Text = pstrData(7)
                qtxtType3_09.Text = pstrData(8)
                qtxtType3_10.Text = pstrData(9)

            Case "4"
                qtxtType4_01.Text = pstrData(0)
                qtxtType4_02.Text = pstrData(1)
                qtxtType4_03.Text = pstrData(2)
                qtxtType4_04.Text = pstrData(3)
                qtxtType4_05.Text = pstrData(4)
                qtxtType4_06.Text = pstrData(5)
                qtxtType4_07.Text = pstrData(6)
                qtxtType4_08.Text = pstrData(7)
                qtxtType4_09.Text = pstrData(8)
                qtxtType4_10.Text = pstrData(9)

            Case "5"
                qtxtType5_01.Text = pstrData(0)
                qtxtType5_02.Text = pstrData(1)
                qtxtType5_03.Text = pstrData(2)
                qtxtType5_04.Text = pstrData(3)
                qtxtType5_05.Text = pstrData(4)
                qtxtType5_06.Text = pstrData(5)
                qtxtType5_07.Text = pstrData(6)
                qtxtType5_08.Text = pstrData(7)
                qtxtType5_09.Text = pstrData(8)
                qtxtType5_10.Text = pstrData(9)
        End Select
    End Sub

    Private Sub qbtnSiteSel_Click(sender As System.Object, e As System.EventArgs) Handles qbtnSiteSel.Click

        ' Follows the same close-then-replace pattern as the type buttons, but there is only one
        ' site group, so no group number is stored.
        If _SiteSelForm IsNot Nothing AndAlso Not _SiteSelForm.IsDisposed Then _SiteSelForm.Close()
        _SiteSelForm = New frmSiteSel
        _SiteSelForm.Data = GetSites()
        AddHandler _SiteSelForm.DataReturned, AddressOf SiteSelFormReturn
        AddHandler _SiteSelForm.FormClosed, AddressOf SiteSelFormClosed
        _SiteSelForm.Show()

    End Sub

    Private Function GetSites() As String()
        ' The site texts are passed in box order 01 to 10, the same ten-slot layout the type
        ' picker uses.
        Dim arrReturn() As String = {qtxtSite01.Text, qtxtSite02.Text, qtxtSite03.Text, qtxtSite04.Text, qtxtSite05.Text,
                                     qtxtSite06.Text, qtxtSite07.Text, qtxtSite08.Text, qtxtSite09.Text, qtxtSite10.Text}
        Return arrReturn
    End Function

    Private Sub SiteSelFormReturn()
        Try
            ' The handler detaches itself before loading, so each picker fills the site boxes at
            ' most once through this path. Removal errors are swallowed.
            RemoveHandler _SiteSelForm.DataReturned, AddressOf SiteSelFormReturn
        Catch ex As Exception
        End Try

        ' The returned array comes from the picker currently tracked in _SiteSelForm and goes to
        ' LoadSelectedSites.
        LoadSelectedSites(_SiteSelForm.GetReturnArray())
    End Sub

#End Region

End Class
