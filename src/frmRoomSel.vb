' Lets the user pick up to ten rooms for ten fixed slots named qtxtData0 to qtxtData9, choosing
' from a list of room codes and names. On load the room dictionary is copied into _Rooms and shown
' in lstData. On first activation the caller's Data codes become "code - name" entries in the
' slots. Adding, removing and loading all finish through ReorderBoxes, which packs the filled
' slots at the front in sorted order. Return raises DataReturned so the caller can read
' GetReturnArray, while Close sets Canceled instead.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures

Friend Class frmRoomSel

    Private _SSManager As TELTANORStatusStripManager     'status strip manager object for all three status strips
    ''' <summary>
    ''' Room codes supplied by the caller, one per slot; LoadTextBoxesFromArray reads indexes 0 to
    ''' 9, so it must hold at least ten entries before the form is first activated.
    ''' </summary>
    Private _Data() As String
    Private _Canceled As Boolean
    ''' <summary>
    ''' Index of the slot that last had focus, used by DoRemove; Load and ClearBoxes set it back to
    ''' 0.
    ''' </summary>
    Private _CurrentTextBox As Integer = 0
    Private _GotRooms As Boolean = False
    ''' <summary>
    ''' Maps room code to room name, kept in key order so lstData lists the rooms sorted by code.
    ''' </summary>
    Private _Rooms As New SortedDictionary(Of String, String)
    ''' <summary>
    ''' Raised by DoReturn before the form closes, so handlers can still read the slots through
    ''' GetReturnArray.
    ''' </summary>
    Friend Event DataReturned()

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SetUpStatusStrips()
    End Sub

    Friend Property Data() As String()
        Get
            Return _Data
        End Get
        Set(ByVal value As String())
            _Data = value
        End Set
    End Property

    Friend Function GetReturnArray() As String()
        ' codes(9) gives ten elements, one per slot, in slot order.
        Dim codes(9) As String

        Dim qtxt As TELTANORTextBox
        For i As Integer = 0 To 9
            qtxt = CType(GetControlByName(Me, "qtxtData" & CStr(i)), TELTANORTextBox)
            If Len(qtxt.Text) > 0 Then
                ' Keeps only the leading eight characters of the slot text, the part where the
                ' room code sits; empty slots give empty strings.
                codes(i) = Strings.Left(qtxt.Text, 8)
            Else
                codes(i) = ""
            End If
        Next

        Return codes
    End Function

    Friend ReadOnly Property Canceled() As Boolean
        Get
            ' Stays False unless DoClose ran, so closing through Return leaves it False.
            Canceled = _Canceled
        End Get
    End Property

    ''' <summary>
    ''' Builds the status strip manager for this form; it runs from both the constructor and Load,
    ''' and each run replaces _SSManager.
    ''' </summary>
    Private Sub SetUpStatusStrips()
        _SSManager = New TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True,
                                     True, True, True, TELTANOREnumerations.TELTANORStatusStripMode.ModuleLoadedAndReady,
                                     TELTANOREnumerations.DATA_FORM_MODE.DM_ADD)
    End Sub

    ''' <summary>
    ''' Both display methods forward to _SSManager, which the constructor has already created.
    ''' </summary>
    Friend Sub DisplayMsg(ByVal msg As String)
        _SSManager.setStatusMessage(msg)
    End Sub
    Friend Sub DisplayUserSec(ByVal usersec As String)
        _SSManager.setUsersecString(usersec)
    End Sub

    Private Sub frmRoomSel_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Activated fires whenever the form regains focus, so the slots are filled from Data only
        ' the first time.
        Static slotsLoaded As Boolean
        If Not slotsLoaded Then
            LoadTextBoxesFromArray()
            slotsLoaded = True
        End If

        ' Focus moves to the room list on every activation, not only the first.
        lstData.Focus()
    End Sub

    Private Sub frmRoomSel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Rooms must be loaded before the first Activated event, because LoadTextBoxesFromArray
        ' looks up each Data code in _Rooms.
        LoadRooms()
        _CurrentTextBox = 0
        SetUpStatusStrips()
        LoadIcons()

    End Sub

    Private Sub LoadIcons()
        tlStrpBttnReturn.Image = TELTANORGlobal.GetTELTANORIcon("icoRETURN24").ToBitmap
        tlStrpBttnReturn.ToolTipText = "Save [F2"

        tlStrpBttnClose.Image = TELTANORGlobal.GetTELTANORIcon("icoCANCEL24").ToBitmap
        tlStrpBttnClose.ToolTipText = "Close /Cancel [F12]"

        tlStrpBttnClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap
        tlStrpBttnClear.ToolTipText = "Clear Screen [Shift+F2]"

        tlStrpBttnSortCode.Image = TELTANORGlobal.GetTELTANORIcon("icoFONTSML24").ToBitmap
        tlStrpBttnSortCode.ToolTipText = "Sort By Code [Ctrl+D]"

        tlStrpBttnSortName.Image = TELTANORGlobal.GetTELTANORIcon("icoORDERAS24").ToBitmap
        tlStrpBttnSortName.ToolTipText = "Sort By Name [Ctrl+N]"

        tlStrpBttnPrint.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tlStrpBttnPrint.ToolTipText = "Print Screen [F11]"
    End Sub
    Private Sub qbtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnAdd.Click
        DoAdd()
    End Sub
    ''' <summary>
    ''' Compares the trimmed text of a list entry with every slot; both use the "code - name" form,
    ''' so a room already placed is found and not added twice.
    ''' </summary>
    Private Function IsValueAlreadyLoaded(ByVal pstrData As String) As Boolean
        Dim val As String = pstrData
        Dim temp As TELTANORTextBox

        IsValueAlreadyLoaded = False
        For i As Integer = 0 To 9
            temp = CType(GetControlByName(Me, "qtxtData" & CStr(i)), TELTANORTextBox)
            If Trim(val) = Trim(temp.Text) Then
                IsValueAlreadyLoaded = True
                Exit For
            End If
        Next

    End Function

    Private Sub qbtnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnRemove.Click
        DoRemove()
    End Sub
    ''' <summary>
    ''' Gathers the non-empty slots, sorts them as strings, clears every slot, then refills from
    ''' slot 0 upward. For example, slots holding "B2 - Store", empty, "A1 - Hall" end up with "A1 -
    ''' Hall" in slot 0 and "B2 - Store" in slot 1, and the rest empty.
    ''' </summary>
    Private Sub ReorderBoxes()
        Dim qtxt As TELTANORTextBox
        Dim auData As New ArrayList
        'get list of data in array list
        For i As Integer = 0 To 9
            qtxt = CType(GetControlByName(Me, "qtxtData" & CStr(i)), TELTANORTextBox)
            If Len(qtxt.Text) > 0 Then
                auData.Add(qtxt.Text)
            End If
        Next
        'sort the list
        auData.Sort()
        'clear out all the boxes
        ClearBoxes()
        'put the sorted values back in 
        For Each aObj As Object In auData
            ' After ClearBoxes the first open slot is always the next unused index, so the values
            ' land in sorted order.
            qtxt = CType(GetControlByName(Me, "qtxtData" & CStr(FindFirstOpenTextBox)), TELTANORTextBox)
            qtxt.Text = aObj.ToString
        Next

    End Sub

    ''' <summary>
    ''' Empties every slot, restores the default background and sets _CurrentTextBox to 0, so a
    ''' later Remove without refocusing acts on slot 0.
    ''' </summary>
    Private Sub ClearBoxes()
        Dim qtxt As TELTANORTextBox
        For i As Integer = 0 To 9
            qtxt = CType(GetControlByName(Me, "qtxtData" & CStr(i)), TELTANORTextBox)
            qtxt.Text = ""
            qtxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Next
        _CurrentTextBox = 0
    End Sub

    ''' <summary>
    ''' Returns the lowest slot index whose text is blank after trimming, or -1 when all ten slots
    ''' are filled.
    ''' </summary>
    Private Function FindFirstOpenTextBox() As Integer
        FindFirstOpenTextBox = -1

        Dim txt As TELTANORTextBox

        For i As Integer = 0 To 9
            txt = CType(GetControlByName(Me, "qtxtData" & CStr(i)), TELTANORTextBox)
            If Len(Trim(txt.Text)) = 0 Then
                FindFirstOpenTextBox = i
                Exit For
            End If
        Next

    End Function

    Public Sub LoadTextBoxesFromArray()
        Dim qtxt As TELTANORTextBox
        For i As Integer = 0 To 9
            qtxt = CType(GetControlByName(Me, "qtxtData" & CStr(i)), TELTANORTextBox)
            ' A blank code leaves the slot empty; any other code must be a key in _Rooms, since
            ' GetRoom looks it up directly.
            If Len(Trim(_Data(i))) > 0 Then
                qtxt.Text = GetRoom(_Data(i))
            Else
                qtxt.Text = ""
            End If
        Next
        ' Sorting afterwards packs the filled slots to the front even when Data has gaps.
        ReorderBoxes()
    End Sub

    Private Sub LoadRooms()
        ' The dictionary is copied only once per form; after _GotRooms is set, later calls just
        ' rebuild lstData from _Rooms. Room codes must be unique, because SortedDictionary.Add
        ' throws on a duplicate key.
        If Not _GotRooms AndAlso _FASSETRoomDictionary IsNot Nothing Then
            Dim room As New TELTANORSystem.Databases.FASSET.M_ROOM
            For Each de As KeyValuePair(Of String, IMasterfileRetriever) In _FASSETRoomDictionary
                room = CType(de.Value, TELTANORSystem.Databases.FASSET.M_ROOM)
                _Rooms.Add(room.RmRoom, room.RmName)
            Next
        End If

        lstData.Items.Clear()
        For Each kvp As KeyValuePair(Of String, String) In _Rooms
            ' An item that fails to add is skipped so the rest of the list still loads.
            Try
                lstData.Items.Add(kvp.Key & " - " & kvp.Value)
            Catch ex As Exception
            End Try
        Next
        _GotRooms = True
    End Sub

    ''' <summary>
    ''' Builds the same "code - name" text that lstData shows; the indexer throws
    ''' KeyNotFoundException for a code missing from _Rooms.
    ''' </summary>
    Private Function GetRoom(ByVal RoomNum As String) As String
        Return RoomNum & " - " & _Rooms(RoomNum)
    End Function

    ''' <summary>
    ''' Searches only the direct children of the parent and returns Nothing when no name matches, so
    ''' the slot boxes must sit directly on the form for the callers' casts to work.
    ''' </summary>
    Private Function GetControlByName(ByVal pobjParent As Control, _
                                    ByVal pstrCtlName As String) As Control
        For Each ctlObj As Control In pobjParent.Controls
            If ctlObj.Name = pstrCtlName Then
                Return ctlObj
            End If
        Next
        Return Nothing
    End Function

    Private Sub BoxGotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtData0.GotFocus, qtxtData1.GotFocus, _
                                                                        qtxtData2.GotFocus, qtxtData3.GotFocus, _
                                                                        qtxtData4.GotFocus, qtxtData5.GotFocus, _
                                                                        qtxtData6.GotFocus, qtxtData7.GotFocus, _
                                                                        qtxtData8.GotFocus, qtxtData9.GotFocus

        Dim qtxt As TELTANORTextBox = CType(sender, TELTANORTextBox)
        ' The slot index is the last character of the control name, which is enough because slot
        ' numbers run only from 0 to 9.
        _CurrentTextBox = CType(Strings.Right(qtxt.Name.ToString, 1), Integer)
        ' Highlights the focused slot; ClearBoxes is where the default colour comes back.
        qtxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

    ''' <summary>
    ''' Does nothing when all slots are full; otherwise it places the selected list entry in the
    ''' first open slot unless that room is already present, and then re-sorts.
    ''' </summary>
    Private Sub DoAdd()
        Dim n As Integer
        n = FindFirstOpenTextBox()
        If n <> -1 Then
            Dim qtxt As TELTANORTextBox
            ' Only the selected index matches, so with no selection nothing is added, though the
            ' slots are still re-sorted.
            For i As Integer = 0 To (lstData.Items.Count - 1)
                If lstData.SelectedIndex = i Then
                    If Not IsValueAlreadyLoaded(lstData.Items(i).ToString) Then
                        qtxt = CType(GetControlByName(Me, "qtxtData" & CStr(FindFirstOpenTextBox)), TELTANORTextBox)
                        qtxt.Text = lstData.Items(i).ToString
                        Exit For
                    End If
                End If
            Next

            ReorderBoxes()
            lstData.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Empties the slot that last had focus and re-sorts, which closes the gap it leaves.
    ''' </summary>
    Private Sub DoRemove()
        Dim qtxt As TELTANORTextBox

        qtxt = CType(GetControlByName(Me, "qtxtData" & CStr(_CurrentTextBox)), TELTANORTextBox)
        qtxt.Text = ""
        'Reorder the remaining items to maintain sort order
        ReorderBoxes()
    End Sub

    Private Sub DoReturn()
        RaiseEvent DataReturned()
        ' Pending window messages are handled between the event and the close.
        System.Windows.Forms.Application.DoEvents()
        Me.Close()
    End Sub

    Private Sub DoPrint()
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    Private Sub DoClose()
        ' Marks the result as canceled before closing, so the caller can tell the slots were not
        ' accepted.
        _Canceled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' The toolbar and menu handlers below only route to the shared Do methods and ClearBoxes, so a
    ''' toolbar action and its menu action behave the same.
    ''' </summary>
    Private Sub tlStrpBttnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnReturn.Click
        DoReturn()
    End Sub

    Private Sub CancelCloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelCloseToolStripMenuItem.Click
        DoClose()
    End Sub

    Private Sub mnuAcceptData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAcceptData.Click
        DoReturn()
    End Sub

    Private Sub mnuClearScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearScreen.Click
        ClearBoxes()
    End Sub

    Private Sub mnuAddRoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAddRoom.Click
        DoAdd()
    End Sub

    Private Sub mnuRemoveRoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveRoom.Click
        DoRemove()
    End Sub

    Private Sub mnuPrintScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintScreen.Click
        DoPrint()
    End Sub

    Private Sub tlStrpBttnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpBttnClose.Click
        DoClose()
    End Sub

    Private Sub tlStrpBttnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpBttnClear.Click
        ClearBoxes()
    End Sub

    Private Sub tlStrpBttnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpBttnPrint.Click
        DoPrint()
    End Sub
End Class
