' Fills an inventory-set combo box from a shared dictionary filtered by the user's DiNo, and runs
' pick-list popups for sites, buildings, rooms and five type groups. Each popup trades a ten-slot
' string array with ten text boxes. A Click handler closes any live popup of its kind, creates a
' new one, seeds Data from the boxes, wires DataReturned and FormClosed, then shows it modelessly.
' On DataReturned the control unhooks itself and copies GetReturnArray back into the boxes. The
' five type groups share one popup field, so _TypeSet records which group is active and must be
' set before GetTypes runs.
Imports TELTANOR.Constants
Imports TELTANOR.DatabaseTables
Imports TELTANOR.TELTANORExceptions
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetDatabases

Partial Public Class ucFAI110
    Inherits System.Windows.Forms.UserControl

#Region " Inventory Sets "
    ''' <summary>
    ''' Builds the _InvSets cache at most once, but clears and refills qcboInvSet on every call, so
    ''' calling it again only refreshes the combo from the cached pairs.
    ''' </summary>
    Private Sub LoadInvSets()
        ' _GotInvSets is set only inside the loop below, so if the dictionary is Nothing or empty
        ' the flag stays False and the next call tries the load again.
        If Not _GotInvSets Then
            If modGlobal._FASSETInvSetDictionary IsNot Nothing Then
                Dim objInvSet As TELTANORSystem.Databases.FASSET.M_INV_SET = Nothing

                ' Any exception from the cast, the numeric conversion or the Add is swallowed, so
                ' a bad entry is skipped and the rest of the dictionary still loads.
                For Each kvpEntry As KeyValuePair(Of String, IMasterfileRetriever) In modGlobal._FASSETInvSetDictionary
                    Try
                        objInvSet = CType(kvpEntry.Value, TELTANORSystem.Databases.FASSET.M_INV_SET)

                        ' Both sides go through CInt, so the match is numeric rather than textual:
                        ' a DiNo of " 007 " and a UserDiNo of "7" both give 7 and match. A DiNo
                        ' that is not numeric throws and the entry is skipped.
                        If CInt(objInvSet.DiNo.Trim()) = CInt(TELTANORClass.UserDiNo) Then
                            _InvSets.Add(objInvSet.InvSet, objInvSet.InvSetDesc)
                        End If
                    Catch ex As Exception

                    End Try
                    ' Set after every entry, including skipped or non-matching ones, so one pass
                    ' over a non-empty dictionary marks the cache as loaded even if nothing
                    ' matched.
                    _GotInvSets = True
                Next
            End If
        End If

        ' Clearing first keeps repeated calls from stacking duplicate items in the combo.
        qcboInvSet.Items.Clear()

        For Each kvpEntry As KeyValuePair(Of String, String) In _InvSets
            Try
                ' The display text joins key and description with " - ". For example, set "A1"
                ' with description "Main" shows as "A1 - Main", which ReturnID turns back into
                ' "A1".
                qcboInvSet.Items.Add(kvpEntry.Key & " - " & kvpEntry.Value)
            Catch ex As Exception

            End Try
        Next
    End Sub

    ''' <summary>
    ''' Returns the text before the first " - ". Because empty parts are dropped, " - Main" returns
    ''' "Main". An empty DispText gives no parts, so indexing (0) throws.
    ''' </summary>
    Private Function ReturnID(DispText As String) As String
        Return DispText.Split(New String() {" - "}, StringSplitOptions.RemoveEmptyEntries)(0)
    End Function

#End Region

#Region " Site Selection "
    ''' <summary>
    ''' The old popup is closed before the field is reassigned. Its FormClosed handler then unhooks
    ''' itself from that old form, so a stale popup can never write into the site boxes. The
    ''' IsDisposed check skips forms that are already gone.
    ''' </summary>
    Private Sub qbtnSiteSel_Click(sender As Object, e As EventArgs) Handles qbtnSiteSel.Click
        If _SiteSelForm IsNot Nothing AndAlso Not _SiteSelForm.IsDisposed Then _SiteSelForm.Close()
        _SiteSelForm = New frmSiteSel()
        ' Data is set before Show so the popup opens with the sites currently typed in the ten
        ' boxes.
        _SiteSelForm.Data = GetSites()
        AddHandler _SiteSelForm.DataReturned, AddressOf SiteSelFormReturn
        AddHandler _SiteSelForm.FormClosed, AddressOf SiteSelFormClosed
        ' Show is modeless, so the chosen sites come back later through the DataReturned event
        ' rather than as a return value.
        _SiteSelForm.Show()
    End Sub

    ''' <summary>
    ''' Dim strData(9) gives ten elements, indexes 0 to 9, which map in order to qtxtSite01 through
    ''' qtxtSite10. LoadSelectedSites relies on this same order.
    ''' </summary>
    Private Function GetSites() As String()
        Dim strData(9) As String

        strData(0) = qtxtSite01.Text
        strData(1) = qtxtSite02.Text
        strData(2) = qtxtSite03.Text
        strData(3) = qtxtSite04.Text
        strData(4) = qtxtSite05.Text
        strData(5) = qtxtSite06.Text
        strData(6) = qtxtSite07.Text
        strData(7) = qtxtSite08.Text
        strData(8) = qtxtSite09.Text
        strData(9) = qtxtSite10.Text

        Return strData
    End Function

    ''' <summary>
    ''' Unhooks itself before reading the result, so one popup delivers its data at most once. It
    ''' reads from whatever _SiteSelForm currently refers to.
    ''' </summary>
    Private Sub SiteSelFormReturn()
        Try
            RemoveHandler _SiteSelForm.DataReturned, AddressOf SiteSelFormReturn
        Catch ex As Exception

        End Try
        LoadSelectedSites(_SiteSelForm.GetReturnArray)
    End Sub

    ''' <summary>
    ''' Detaches both handlers when the popup closes, whether or not it returned data. Removing
    ''' DataReturned again is harmless if SiteSelFormReturn already did so.
    ''' </summary>
    Private Sub SiteSelFormClosed(sender As Object, e As FormClosedEventArgs)
        Try
            RemoveHandler _SiteSelForm.DataReturned, AddressOf SiteSelFormReturn
        Catch ex As Exception

        End Try
        Try
            RemoveHandler _SiteSelForm.FormClosed, AddressOf SiteSelFormClosed
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Expects at least ten elements. A shorter array throws partway through, leaving the earlier
    ''' boxes already overwritten.
    ''' </summary>
    Private Sub LoadSelectedSites(pstrData() As String)
        qtxtSite01.Text = pstrData(0)
        qtxtSite02.Text = pstrData(1)
        qtxtSite03.Text = pstrData(2)
        qtxtSite04.Text = pstrData(3)
        qtxtSite05.Text = pstrData(4)
        qtxtSite06.Text = pstrData(5)
        qtxtSite07.Text = pstrData(6)
        qtxtSite08.Text = pstrData(7)
        qtxtSite09.Text = pstrData(8)
        qtxtSite10.Text = pstrData(9)
    End Sub
#End Region

#Region " Bldg Selection "
    ''' <summary>
    ''' Same lifecycle as site selection: the old building popup must be closed before the field is
    ''' replaced, so its FormClosed handler unhooks from the old form, not the new one.
    ''' </summary>
    Private Sub qbtnBldgSel_Click(sender As Object, e As EventArgs) Handles qbtnBldgSel.Click
        If _BldgSelForm IsNot Nothing AndAlso Not _BldgSelForm.IsDisposed Then _BldgSelForm.Close()
        _BldgSelForm = New frmBldgSel()
        ' Seeded before Show so the popup opens with the building codes currently in the ten
        ' boxes.
        _BldgSelForm.Data = GetBldgs()
        AddHandler _BldgSelForm.DataReturned, AddressOf BldgSelFormReturn
        AddHandler _BldgSelForm.FormClosed, AddressOf BldgSelFormClosed
        _BldgSelForm.Show()
    End Sub

    ''' <summary>
    ''' Index n of the result is qtxtBldg(n+1). BldgSelFormReturn writes the returned array back in
    ''' the same order.
    ''' </summary>
    Private Function GetBldgs() As String()
        Dim strData(9) As String

        strData(0) = qtxtBldg01.Text
        strData(1) = qtxtBldg02.Text
        strData(2) = qtxtBldg03.Text
        strData(3) = qtxtBldg04.Text
        strData(4) = qtxtBldg05.Text
        strData(5) = qtxtBldg06.Text
        strData(6) = qtxtBldg07.Text
        strData(7) = qtxtBldg08.Text
        strData(8) = qtxtBldg09.Text
        strData(9) = qtxtBldg10.Text

        Return strData
    End Function

    ''' <summary>
    ''' Removing the handler first limits each building popup to one delivery of data. A later close
    ''' only needs to detach FormClosed.
    ''' </summary>
    Private Sub BldgSelFormReturn()
        Try
            RemoveHandler _BldgSelForm.DataReturned, AddressOf BldgSelFormReturn
        Catch ex As Exception

        End Try
        LoadSelectedBldgs(_BldgSelForm.GetReturnArray)
    End Sub

    ''' <summary>
    ''' Runs for every close path, including closing without a selection, so no handler outlives the
    ''' popup it was attached to.
    ''' </summary>
    Private Sub BldgSelFormClosed(sender As Object, e As FormClosedEventArgs)
        Try
            RemoveHandler _BldgSelForm.DataReturned, AddressOf BldgSelFormReturn
        Catch ex As Exception

        End Try
        Try
            RemoveHandler _BldgSelForm.FormClosed, AddressOf BldgSelFormClosed
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Positional copy of ten elements. Any element beyond index 9 is ignored, and fewer than ten
    ''' throws after the boxes before it are set.
    ''' </summary>
    Private Sub LoadSelectedBldgs(pstrData() As String)
        qtxtBldg01.Text = pstrData(0)
        qtxtBldg02.Text = pstrData(1)
        qtxtBldg03.Text = pstrData(2)
        qtxtBldg04.Text = pstrData(3)
        qtxtBldg05.Text = pstrData(4)
        qtxtBldg06.Text = pstrData(5)
        qtxtBldg07.Text = pstrData(6)
        qtxtBldg08.Text = pstrData(7)
        qtxtBldg09.Text = pstrData(8)
        qtxtBldg10.Text = pstrData(9)
    End Sub
#End Region

#Region "Room Selection "
    ''' <summary>
    ''' The room popup follows the same order: close the old instance, create, seed, wire, then
    ''' show. Reversing close and reassignment would leave the old form's handlers attached.
    ''' </summary>
    Private Sub qbtnRoomSel_Click(sender As Object, e As EventArgs) Handles qbtnRoomSel.Click
        If _RoomSelForm IsNot Nothing AndAlso Not _RoomSelForm.IsDisposed Then _RoomSelForm.Close()
        _RoomSelForm = New frmRoomSel()
        _RoomSelForm.Data = GetRooms()
        AddHandler _RoomSelForm.DataReturned, AddressOf RoomSelFormReturn
        AddHandler _RoomSelForm.FormClosed, AddressOf RoomSelFormClosed
        ' Modeless, so the user can keep working in this control while the room popup is open.
        ' Results arrive through RoomSelFormReturn.
        _RoomSelForm.Show()
    End Sub

    ''' <summary>
    ''' Packs qtxtRoom01 to qtxtRoom10 into slots 0 to 9 for the popup's Data.
    ''' </summary>
    Private Function GetRooms() As String()
        Dim strData(9) As String

        strData(0) = qtxtRoom01.Text
        strData(1) = qtxtRoom02.Text
        strData(2) = qtxtRoom03.Text
        strData(3) = qtxtRoom04.Text
        strData(4) = qtxtRoom05.Text
        strData(5) = qtxtRoom06.Text
        strData(6) = qtxtRoom07.Text
        strData(7) = qtxtRoom08.Text
        strData(8) = qtxtRoom09.Text
        strData(9) = qtxtRoom10.Text

        Return strData
    End Function

    ''' <summary>
    ''' Self-unhooking keeps a second DataReturned from the same room popup from overwriting the
    ''' boxes again.
    ''' </summary>
    Private Sub RoomSelFormReturn()
        Try
            RemoveHandler _RoomSelForm.DataReturned, AddressOf RoomSelFormReturn
        Catch ex As Exception

        End Try
        LoadSelectedRooms(_RoomSelForm.GetReturnArray)
    End Sub

    ''' <summary>
    ''' Also unhooks DataReturned, so closing the room popup without choosing leaves nothing
    ''' attached.
    ''' </summary>
    Private Sub RoomSelFormClosed(sender As Object, e As FormClosedEventArgs)
        Try
            RemoveHandler _RoomSelForm.DataReturned, AddressOf RoomSelFormReturn
        Catch ex As Exception

        End Try
        Try
            RemoveHandler _RoomSelForm.FormClosed, AddressOf RoomSelFormClosed
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Overwrites all ten room boxes from the returned array, including with empty or Nothing
    ''' entries.
    ''' </summary>
    Private Sub LoadSelectedRooms(pstrData() As String)
        qtxtRoom01.Text = pstrData(0)
        qtxtRoom02.Text = pstrData(1)
        qtxtRoom03.Text = pstrData(2)
        qtxtRoom04.Text = pstrData(3)
        qtxtRoom05.Text = pstrData(4)
        qtxtRoom06.Text = pstrData(5)
        qtxtRoom07.Text = pstrData(6)
        qtxtRoom08.Text = pstrData(7)
        qtxtRoom09.Text = pstrData(8)
        qtxtRoom10.Text = pstrData(9)
    End Sub
#End Region

#Region " Type Selection "
    ''' <summary>
    ''' _TypeSet is assigned after the old popup closes and before GetTypes, which reads it to pick
    ''' the group. Closing first means a pending popup for another group cannot return into the
    ''' newly chosen group's boxes.
    ''' </summary>
    Private Sub qbtnTypeSel1_Click(sender As Object, e As EventArgs) Handles qbtnTypeSel1.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        _TypeSet = "1"
        _TypeSelForm = New frmTypeSel()
        _TypeSelForm.Data = GetTypes()
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        _TypeSelForm.Show()
    End Sub

    ''' <summary>
    ''' Identical to qbtnTypeSel1_Click except that it targets group 2. All five type buttons share
    ''' the single _TypeSelForm.
    ''' </summary>
    Private Sub qbtnTypeSel2_Click(sender As Object, e As EventArgs) Handles qbtnTypeSel2.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        _TypeSet = "2"
        _TypeSelForm = New frmTypeSel()
        _TypeSelForm.Data = GetTypes()
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        _TypeSelForm.Show()
    End Sub

    ''' <summary>
    ''' Targets group 3. Opening it replaces any type popup already open for another group.
    ''' </summary>
    Private Sub qbtnTypeSel3_Click(sender As Object, e As EventArgs) Handles qbtnTypeSel3.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        _TypeSet = "3"
        _TypeSelForm = New frmTypeSel()
        _TypeSelForm.Data = GetTypes()
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        _TypeSelForm.Show()
    End Sub

    ''' <summary>
    ''' Targets group 4, using the same shared popup field and return path.
    ''' </summary>
    Private Sub qbtnTypeSel4_Click(sender As Object, e As EventArgs) Handles qbtnTypeSel4.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        _TypeSet = "4"
        _TypeSelForm = New frmTypeSel()
        _TypeSelForm.Data = GetTypes()
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        _TypeSelForm.Show()
    End Sub

    ''' <summary>
    ''' Targets group 5. The value of _TypeSet here also decides where TypeSelFormReturn writes
    ''' later.
    ''' </summary>
    Private Sub qbtnTypeSel5_Click(sender As Object, e As EventArgs) Handles qbtnTypeSel5.Click
        If _TypeSelForm IsNot Nothing AndAlso Not _TypeSelForm.IsDisposed Then _TypeSelForm.Close()
        _TypeSet = "5"
        _TypeSelForm = New frmTypeSel()
        _TypeSelForm.Data = GetTypes()
        AddHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        AddHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        _TypeSelForm.Show()
    End Sub

    ''' <summary>
    ''' Reads the ten boxes of the group named by _TypeSet. Any other value matches no case and
    ''' returns ten Nothing slots.
    ''' </summary>
    Private Function GetTypes() As String()
        Dim strData(9) As String

        Select Case _TypeSet
            Case "1"
                strData(0) = qtxtType1_01.Text
                strData(1) = qtxtType1_02.Text
                strData(2) = qtxtType1_03.Text
                strData(3) = qtxtType1_04.Text
                strData(4) = qtxtType1_05.Text
                strData(5) = qtxtType1_06.Text
                strData(6) = qtxtType1_07.Text
                strData(7) = qtxtType1_08.Text
                strData(8) = qtxtType1_09.Text
                strData(9) = qtxtType1_10.Text
            Case "2"
                strData(0) = qtxtType2_01.Text
                strData(1) = qtxtType2_02.Text
                strData(2) = qtxtType2_03.Text
                strData(3) = qtxtType2_04.Text
                strData(4) = qtxtType2_05.Text
                strData(5) = qtxtType2_06.Text
                strData(6) = qtxtType2_07.Text
                strData(7) = qtxtType2_08.Text
                strData(8) = qtxtType2_09.Text
                strData(9) = qtxtType2_10.Text
            Case "3"
                strData(0) = qtxtType3_01.Text
                strData(1) = qtxtType3_02.Text
                strData(2) = qtxtType3_03.Text
                strData(3) = qtxtType3_04.Text
                strData(4) = qtxtType3_05.Text
                strData(5) = qtxtType3_06.Text
                strData(6) = qtxtType3_07.Text
                strData(7) = qtxtType3_08.Text
                strData(8) = qtxtType3_09.Text
                strData(9) = qtxtType3_10.Text
            Case "4"
                strData(0) = qtxtType4_01.Text
                strData(1) = qtxtType4_02.Text
                strData(2) = qtxtType4_03.Text
                strData(3) = qtxtType4_04.Text
                strData(4) = qtxtType4_05.Text
                strData(5) = qtxtType4_06.Text
                strData(6) = qtxtType4_07.Text
                strData(7) = qtxtType4_08.Text
                strData(8) = qtxtType4_09.Text
                strData(9) = qtxtType4_10.Text
            Case "5"
                strData(0) = qtxtType5_01.Text
                strData(1) = qtxtType5_02.Text
                strData(2) = qtxtType5_03.Text
                strData(3) = qtxtType5_04.Text
                strData(4) = qtxtType5_05.Text
                strData(5) = qtxtType5_06.Text
                strData(6) = qtxtType5_07.Text
                strData(7) = qtxtType5_08.Text
                strData(8) = qtxtType5_09.Text
                strData(9) = qtxtType5_10.Text
        End Select

        Return strData
    End Function

    ''' <summary>
    ''' Routes results by _TypeSet at return time. Because the popup is modeless, this is still the
    ''' group whose button opened the current popup.
    ''' </summary>
    Private Sub TypeSelFormReturn()
        Try
            RemoveHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        Catch ex As Exception

        End Try
        LoadSelectedTypes(_TypeSelForm.GetReturnArray)
    End Sub

    ''' <summary>
    ''' Detaches both handlers from the current type popup. This also runs for the old popup when a
    ''' type button replaces it, since the Close comes before the reassignment.
    ''' </summary>
    Private Sub TypeSelFormClosed(sender As Object, e As FormClosedEventArgs)
        Try
            RemoveHandler _TypeSelForm.DataReturned, AddressOf TypeSelFormReturn
        Catch ex As Exception

        End Try
        Try
            RemoveHandler _TypeSelForm.FormClosed, AddressOf TypeSelFormClosed
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes into the group selected by _TypeSet. An unmatched value changes nothing, and an array
    ''' shorter than ten throws after partly updating the group.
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
#End Region

End Class
